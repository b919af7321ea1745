' Holds a single nullable GUID from a result row, which LINQ to SQL maps to the column named PHONE
' PHONEID and keeps as Nothing when that column is NULL.
Imports System.Data.SqlClient
Imports Act.Framework.Common.DataAccess
Imports Act.Framework.Common
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient
Imports System.Data.Linq.Mapping
Public Class JALTAREX_PHONEResult

    Private _PHONEPHONEID As Nullable(Of System.Guid)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PHONE PHONEID", Storage:="_PHONEPHONEID", DbType:="UniqueIdentifier")> _
    Public Property PHONEPHONEID() As Nullable(Of System.Guid)
        Get
            Return Me._PHONEPHONEID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            ' Assigning the value already held leaves the field untouched.
            If (Me._PHONEPHONEID.Equals(value) = False) Then
                Me._PHONEPHONEID = value
            End If
        End Set
    End Property

End Class
