' Maps one LINQ to SQL result row of three columns: RLS as a nullable Int, EntityName as
' NVarChar(128) text, and ID as NVarChar(255) text, each filled through its Storage field.
Imports System.Data.Linq.Mapping

Public Class PRC_dtSearch_FILTER_HITSResult2

    Private _RLS As System.Nullable(Of Integer)
    <Column(Storage:="_RLS", DbType:="Int")>
    Public Property RLS() As System.Nullable(Of Integer)
        Get
            Return Me._RLS
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._RLS.Equals(value) Then
                Me._RLS = value
            End If
        End Set
    End Property

    Private _EntityName As String
    <Column(Storage:="_EntityName", DbType:="NVarChar(128)")>
    Public Property EntityName() As String
        Get
            Return Me._EntityName
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._EntityName, value) Then
                Me._EntityName = value
            End If
        End Set
    End Property

    Private _ID As String
    ''' <summary>
    ''' ID is a String rather than a Guid or number, so the setter compares its values ordinally as
    ''' text and never parses them.
    ''' </summary>
    <Column(Storage:="_ID", DbType:="NVarChar(255)")>
    Public Property ID() As String
        Get
            Return Me._ID
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._ID, value) Then
                Me._ID = value
            End If
        End Set
    End Property
End Class
