' Holds one row of history-type data from a LINQ to SQL result. Each property maps by
' ColumnAttribute to a private Storage field that LINQ to SQL writes directly, and each column's
' name is the property's own name because no attribute sets Name. The row holds a Guid, three
' SmallInt columns, four Bit flags and two DateTime columns, all nullable, plus two text columns.
' Each setter stores a value only when it differs from the current one.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq

Partial Public Class FNR_HISTORYTYPEResult

    ''' <summary>
    ''' The Storage string on HISTORYTYPEGUID's attribute must match this field name exactly, or the
    ''' mapping no longer finds it.
    ''' </summary>
    Private _HISTORYTYPEGUID As Global.System.Nullable(Of Global.System.Guid)

    Private _ACTIVITYTYPEID As Global.System.Nullable(Of Short)

    Private _CREATE_DATE As Global.System.Nullable(Of Global.System.DateTime)

    Private _DESCRIPTION As String

    Private _EDIT_DATE As Global.System.Nullable(Of Global.System.DateTime)

    Private _HISTORY_TYPE As String

    Private _HISTORYTYPEGROUPID As Global.System.Nullable(Of Short)

    Private _HISTORYTYPEID As Global.System.Nullable(Of Short)

    Private _IS_ACTIVE As Global.System.Nullable(Of Boolean)

    Private _IS_CUSTOM As Global.System.Nullable(Of Boolean)

    Private _IS_DEFAULT As Global.System.Nullable(Of Boolean)

    Private _IS_USER_RECORDABLE As Global.System.Nullable(Of Boolean)

    ''' <summary>
    ''' LINQ to SQL needs this parameterless constructor to create the instance it then fills from a
    ''' row.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' UniqueIdentifier maps to Nullable(Of Guid). A null column leaves HasValue False.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPEGUID", DbType:="UniqueIdentifier")> _
    Public Property HISTORYTYPEGUID() As Global.System.Nullable(Of Global.System.Guid)
        Get
            Return Me._HISTORYTYPEGUID
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Guid))
            If (Me._HISTORYTYPEGUID.Equals(value) = False) Then
                Me._HISTORYTYPEGUID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallInt maps to Short. A null column leaves ACTIVITYTYPEID empty rather than zero.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYTYPEID", DbType:="SmallInt")> _
    Public Property ACTIVITYTYPEID() As Global.System.Nullable(Of Short)
        Get
            Return Me._ACTIVITYTYPEID
        End Get
        Set(value As Global.System.Nullable(Of Short))
            If (Me._ACTIVITYTYPEID.Equals(value) = False) Then
                Me._ACTIVITYTYPEID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime")> _
    Public Property CREATE_DATE() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._CREATE_DATE
        End Get
        Set(value As Global.System.Nullable(Of Global.System.DateTime))
            If (Me._CREATE_DATE.Equals(value) = False) Then
                Me._CREATE_DATE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The database allows 128 characters in DESCRIPTION and 64 in HISTORY_TYPE. Neither setter
    ''' enforces those limits.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(128)")> _
    Public Property DESCRIPTION() As String
        Get
            Return Me._DESCRIPTION
        End Get
        Set(value As String)
            ' String.Equals is ordinal and case-sensitive and accepts Nothing, so only an exact
            ' repeat of the current text skips the store.
            If (String.Equals(Me._DESCRIPTION, value) = False) Then
                Me._DESCRIPTION = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDIT_DATE", DbType:="DateTime")> _
    Public Property EDIT_DATE() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._EDIT_DATE
        End Get
        Set(value As Global.System.Nullable(Of Global.System.DateTime))
            If (Me._EDIT_DATE.Equals(value) = False) Then
                Me._EDIT_DATE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORY_TYPE", DbType:="NVarChar(64)")> _
    Public Property HISTORY_TYPE() As String
        Get
            Return Me._HISTORY_TYPE
        End Get
        Set(value As String)
            If (String.Equals(Me._HISTORY_TYPE, value) = False) Then
                Me._HISTORY_TYPE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPEGROUPID", DbType:="SmallInt")> _
    Public Property HISTORYTYPEGROUPID() As Global.System.Nullable(Of Short)
        Get
            Return Me._HISTORYTYPEGROUPID
        End Get
        Set(value As Global.System.Nullable(Of Short))
            If (Me._HISTORYTYPEGROUPID.Equals(value) = False) Then
                Me._HISTORYTYPEGROUPID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' HISTORYTYPEID has the same SmallInt type as the HISTORYTYPEID column of FNR_HISTORYResult,
    ''' so values from the two classes compare without conversion.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPEID", DbType:="SmallInt")> _
    Public Property HISTORYTYPEID() As Global.System.Nullable(Of Short)
        Get
            Return Me._HISTORYTYPEID
        End Get
        Set(value As Global.System.Nullable(Of Short))
            If (Me._HISTORYTYPEID.Equals(value) = False) Then
                Me._HISTORYTYPEID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit maps to Nullable(Of Boolean), which gives three states: True, False and empty. In Visual
    ''' Basic, a test such as If IS_ACTIVE Then treats empty as False.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_ACTIVE", DbType:="Bit")> _
    Public Property IS_ACTIVE() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._IS_ACTIVE
        End Get
        Set(value As Global.System.Nullable(Of Boolean))
            ' Because of Nullable.Equals, setting a flag to the value it already holds skips the
            ' store, and this includes empty over empty.
            If (Me._IS_ACTIVE.Equals(value) = False) Then
                Me._IS_ACTIVE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_CUSTOM", DbType:="Bit")> _
    Public Property IS_CUSTOM() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._IS_CUSTOM
        End Get
        Set(value As Global.System.Nullable(Of Boolean))
            If (Me._IS_CUSTOM.Equals(value) = False) Then
                Me._IS_CUSTOM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_DEFAULT", DbType:="Bit")> _
    Public Property IS_DEFAULT() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._IS_DEFAULT
        End Get
        Set(value As Global.System.Nullable(Of Boolean))
            If (Me._IS_DEFAULT.Equals(value) = False) Then
                Me._IS_DEFAULT = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' IS_USER_RECORDABLE is one of four Bit flags here. None of them gets a default, so a new
    ''' instance starts with all four empty.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_USER_RECORDABLE", DbType:="Bit")> _
    Public Property IS_USER_RECORDABLE() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._IS_USER_RECORDABLE
        End Get
        Set(value As Global.System.Nullable(Of Boolean))
            If (Me._IS_USER_RECORDABLE.Equals(value) = False) Then
                Me._IS_USER_RECORDABLE = value
            End If
        End Set
    End Property
End Class
