' Maps one LINQ to SQL result row with FLS as a nullable Int and with EntityName and
' ColumnAliasName as text. The text columns share the NVarChar(4000) and NVarChar(64) sizes of the
' same-named columns in the PRC_dtSearch_FILTER_HITSResult3 row.
Imports System.Data.Linq.Mapping

Public Class PRC_dtSearch_FILTER_HITSResult4

    Private _FLS As System.Nullable(Of Integer)
    <Column(Storage:="_FLS", DbType:="Int")>
    Public Property FLS() As System.Nullable(Of Integer)
        Get
            Return Me._FLS
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' With FLS at Nothing, assigning 0 stores 0 because Nothing and 0 are not equal;
            ' assigning Nothing again leaves the field untouched.
            If Not Me._FLS.Equals(value) Then
                Me._FLS = value
            End If
        End Set
    End Property

    Private _EntityName As String
    <Column(Storage:="_EntityName", DbType:="NVarChar(4000)")>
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

    Private _ColumnAliasName As String
    <Column(Storage:="_ColumnAliasName", DbType:="NVarChar(64)")>
    Public Property ColumnAliasName() As String
        Get
            Return Me._ColumnAliasName
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._ColumnAliasName, value) Then
                Me._ColumnAliasName = value
            End If
        End Set
    End Property
End Class
