' Maps one LINQ to SQL result row that holds a MetaData integer, an entity name and display name,
' a column alias and display name, and a physical data type name. Every text field is a String
' whose NVarChar length describes only the database side. LINQ to SQL writes each private field
' through its Storage name, and the setters store only values that differ from the current one.
Imports System.Data.Linq.Mapping

Public Class PRC_dtSearch_FILTER_HITSResult3

    Private _MetaData As System.Nullable(Of Integer)
    <Column(Storage:="_MetaData", DbType:="Int")>
    Public Property MetaData() As System.Nullable(Of Integer)
        Get
            Return Me._MetaData
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._MetaData.Equals(value) Then
                Me._MetaData = value
            End If
        End Set
    End Property

    Private _EntityName As String
    ''' <summary>
    ''' EntityName here is NVarChar(4000), unlike the NVarChar(128) column of the same name in the
    ''' PRC_dtSearch_FILTER_HITSResult2 row, so the two classes are not interchangeable.
    ''' </summary>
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

    Private _EntityDisplayName As String
    <Column(Storage:="_EntityDisplayName", DbType:="NVarChar(3000)")>
    Public Property EntityDisplayName() As String
        Get
            Return Me._EntityDisplayName
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._EntityDisplayName, value) Then
                Me._EntityDisplayName = value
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

    Private _ColumnDisplayName As String
    <Column(Storage:="_ColumnDisplayName", DbType:="NVarChar(192)")>
    Public Property ColumnDisplayName() As String
        Get
            Return Me._ColumnDisplayName
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._ColumnDisplayName, value) Then
                Me._ColumnDisplayName = value
            End If
        End Set
    End Property

    Private _PhysicalDataType As String
    ''' <summary>
    ''' PhysicalDataType is kept as plain text; the class does not interpret it or map it to a .NET
    ''' type.
    ''' </summary>
    <Column(Storage:="_PhysicalDataType", DbType:="NVarChar(32)")>
    Public Property PhysicalDataType() As String
        Get
            Return Me._PhysicalDataType
        End Get
        Set(ByVal value As String)
            ' Ordinal comparison makes "Int" and "int" different values, so a change of casing is
            ' stored.
            If Not String.Equals(Me._PhysicalDataType, value) Then
                Me._PhysicalDataType = value
            End If
        End Set
    End Property
End Class
