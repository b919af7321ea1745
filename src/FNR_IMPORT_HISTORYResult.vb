' Holds one import-history row from a LINQ to SQL result. It has two nullable Guid columns, a
' DateTime and an unbounded text column, each mapped by ColumnAttribute to a private Storage field
' that LINQ to SQL fills directly. Property names double as column names because no attribute sets
' Name. Each setter skips the assignment when the new value equals the current one.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq

Partial Public Class FNR_IMPORT_HISTORYResult

    Private _IMPORT_HISTORYID As Global.System.Nullable(Of Global.System.Guid)

    Private _CREATE_DATE As Global.System.Nullable(Of Global.System.DateTime)

    Private _CREATEUSERID As Global.System.Nullable(Of Global.System.Guid)

    Private _DETAILS As String

    ''' <summary>
    ''' LINQ to SQL needs a public parameterless constructor to create rows of this type.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' UniqueIdentifier maps to Nullable(Of Guid). A null column leaves IMPORT_HISTORYID with
    ''' HasValue False.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IMPORT_HISTORYID", DbType:="UniqueIdentifier")> _
    Public Property IMPORT_HISTORYID() As Global.System.Nullable(Of Global.System.Guid)
        Get
            Return Me._IMPORT_HISTORYID
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Guid))
            If (Me._IMPORT_HISTORYID.Equals(value) = False) Then
                Me._IMPORT_HISTORYID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CREATE_DATE uses the full datetime type, so seconds and fractions are kept when read.
    ''' </summary>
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier")> _
    Public Property CREATEUSERID() As Global.System.Nullable(Of Global.System.Guid)
        Get
            Return Me._CREATEUSERID
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Guid))
            If (Me._CREATEUSERID.Equals(value) = False) Then
                Me._CREATEUSERID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(MAX) lets DETAILS hold text far longer than the 1024-character DETAILS of
    ''' FNR_IMPORT_HISTORYITEMResult.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DETAILS", DbType:="NVarChar(MAX)")> _
    Public Property DETAILS() As String
        Get
            Return Me._DETAILS
        End Get
        Set(value As String)
            ' The comparison is ordinal and case-sensitive and accepts Nothing on either side.
            If (String.Equals(Me._DETAILS, value) = False) Then
                Me._DETAILS = value
            End If
        End Set
    End Property
End Class
