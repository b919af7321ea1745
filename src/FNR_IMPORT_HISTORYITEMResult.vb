' Holds one LINQ to SQL result row with two nullable Guid columns and a text column, each filled
' through the private field named as its Storage. The setters compare against the current value
' and assign only on a change, and a null column leaves the property empty.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq

Partial Public Class FNR_IMPORT_HISTORYITEMResult

    Private _ACT_RECORDID As Global.System.Nullable(Of Global.System.Guid)

    Private _ENTITYID As Global.System.Nullable(Of Global.System.Guid)

    Private _DETAILS As String

    ''' <summary>
    ''' The parameterless constructor is what LINQ to SQL calls before it writes the fields of a
    ''' row.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACT_RECORDID", DbType:="UniqueIdentifier")> _
    Public Property ACT_RECORDID() As Global.System.Nullable(Of Global.System.Guid)
        Get
            Return Me._ACT_RECORDID
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Guid))
            ' Nullable.Equals counts two empty values as equal, so only a real change of
            ' ACT_RECORDID is stored.
            If (Me._ACT_RECORDID.Equals(value) = False) Then
                Me._ACT_RECORDID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITYID", DbType:="UniqueIdentifier")> _
    Public Property ENTITYID() As Global.System.Nullable(Of Global.System.Guid)
        Get
            Return Me._ENTITYID
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Guid))
            If (Me._ENTITYID.Equals(value) = False) Then
                Me._ENTITYID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' DETAILS here is NVarChar(1024), much shorter than the NVarChar(MAX) DETAILS of
    ''' FNR_IMPORT_HISTORYResult, so text copied from there can exceed this column's limit.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DETAILS", DbType:="NVarChar(1024)")> _
    Public Property DETAILS() As String
        Get
            Return Me._DETAILS
        End Get
        Set(value As String)
            If (String.Equals(Me._DETAILS, value) = False) Then
                Me._DETAILS = value
            End If
        End Set
    End Property
End Class
