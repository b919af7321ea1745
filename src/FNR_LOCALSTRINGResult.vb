' Holds one row of keyed text from a LINQ to SQL result: a key string, a nullable Guid and a value
' string, each filled through the private field named as its Storage. Each setter assigns only
' when the new value differs from the current one.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq

Partial Public Class FNR_LOCALSTRINGResult

    Private _STRINGKEY As String

    Private _LOCALSTRINGID As Global.System.Nullable(Of Global.System.Guid)

    Private _STRINGVALUE As String

    ''' <summary>
    ''' The parameterless constructor lets LINQ to SQL create the object before it fills its fields.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' VarChar(50) is a non-Unicode column, unlike the NVarChar STRINGVALUE, so characters outside
    ''' the database code page may not round-trip. The key is also limited to 50 characters.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STRINGKEY", DbType:="VarChar(50)")> _
    Public Property STRINGKEY() As String
        Get
            Return Me._STRINGKEY
        End Get
        Set(value As String)
            ' String.Equals compares ordinally, so keys that differ only in case count as
            ' different and the new one is stored.
            If (String.Equals(Me._STRINGKEY, value) = False) Then
                Me._STRINGKEY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LOCALSTRINGID", DbType:="UniqueIdentifier")> _
    Public Property LOCALSTRINGID() As Global.System.Nullable(Of Global.System.Guid)
        Get
            Return Me._LOCALSTRINGID
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Guid))
            If (Me._LOCALSTRINGID.Equals(value) = False) Then
                Me._LOCALSTRINGID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' STRINGVALUE can hold up to 3000 Unicode characters in the database. The setter does not
    ''' check the length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STRINGVALUE", DbType:="NVarChar(3000)")> _
    Public Property STRINGVALUE() As String
        Get
            Return Me._STRINGVALUE
        End Get
        Set(value As String)
            If (String.Equals(Me._STRINGVALUE, value) = False) Then
                Me._STRINGVALUE = value
            End If
        End Set
    End Property
End Class
