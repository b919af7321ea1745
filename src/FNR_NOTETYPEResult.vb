' Holds one note-type row from a LINQ to SQL result. Its columns are a Guid, create and edit
' dates, two Bit flags, a description, a type name and a SmallInt, all nullable or Nothing-able.
' Each property is filled through the private field named as its Storage, and its column name is
' the property name. The setters compare and assign only on a change.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq

Partial Public Class FNR_NOTETYPEResult

    Private _NOTETYPEGUID As Global.System.Nullable(Of Global.System.Guid)

    Private _CREATE_DATE As Global.System.Nullable(Of Global.System.DateTime)

    Private _DESCRIPTION As String

    Private _EDIT_DATE As Global.System.Nullable(Of Global.System.DateTime)

    Private _IS_ACTIVE As Global.System.Nullable(Of Boolean)

    Private _IS_CUSTOM As Global.System.Nullable(Of Boolean)

    Private _NOTE_TYPE As String

    Private _NOTETYPEID As Global.System.Nullable(Of Short)

    ''' <summary>
    ''' The parameterless constructor lets LINQ to SQL create the instance for each row.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTETYPEGUID", DbType:="UniqueIdentifier")> _
    Public Property NOTETYPEGUID() As Global.System.Nullable(Of Global.System.Guid)
        Get
            Return Me._NOTETYPEGUID
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Guid))
            ' Nullable.Equals counts empty over empty as unchanged.
            If (Me._NOTETYPEGUID.Equals(value) = False) Then
                Me._NOTETYPEGUID = value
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
    ''' The database allows 128 characters in DESCRIPTION and 64 in NOTE_TYPE. Neither setter checks
    ''' the length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(128)")> _
    Public Property DESCRIPTION() As String
        Get
            Return Me._DESCRIPTION
        End Get
        Set(value As String)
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

    ''' <summary>
    ''' Bit maps to Nullable(Of Boolean), so IS_ACTIVE and IS_CUSTOM each have three states. A
    ''' Visual Basic If on an empty value takes the False branch.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_ACTIVE", DbType:="Bit")> _
    Public Property IS_ACTIVE() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._IS_ACTIVE
        End Get
        Set(value As Global.System.Nullable(Of Boolean))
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTE_TYPE", DbType:="NVarChar(64)")> _
    Public Property NOTE_TYPE() As String
        Get
            Return Me._NOTE_TYPE
        End Get
        Set(value As String)
            ' String.Equals accepts Nothing and compares case-sensitively, so only an exact repeat
            ' skips the store.
            If (String.Equals(Me._NOTE_TYPE, value) = False) Then
                Me._NOTE_TYPE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NOTETYPEID uses the same SmallInt Short type as FNR_NOTEResult.NOTETYPEID, so values match
    ''' without conversion.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTETYPEID", DbType:="SmallInt")> _
    Public Property NOTETYPEID() As Global.System.Nullable(Of Short)
        Get
            Return Me._NOTETYPEID
        End Get
        Set(value As Global.System.Nullable(Of Short))
            If (Me._NOTETYPEID.Equals(value) = False) Then
                Me._NOTETYPEID = value
            End If
        End Set
    End Property
End Class
