' Holds a single nullable GUID from a result row, which LINQ to SQL maps to the PREFERENCE
' PREFERENCEID column and leaves as Nothing when that column is NULL.
Imports System.Data.SqlClient
Imports Act.Framework.Common.DataAccess
Imports Act.Framework.Common
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient
Imports System.Data.Linq.Mapping
Public Class JALTAREX_PREFERENCEResult

    Private _PREFERENCEPREFERENCEID As Nullable(Of System.Guid)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PREFERENCE PREFERENCEID", Storage:="_PREFERENCEPREFERENCEID", DbType:="UniqueIdentifier")>
    Public Property PREFERENCEPREFERENCEID() As Nullable(Of System.Guid)
        Get
            Return Me._PREFERENCEPREFERENCEID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            ' The field is rewritten only when the incoming GUID differs, with Nothing over
            ' Nothing counting as equal.
            If (Me._PREFERENCEPREFERENCEID.Equals(value) = False) Then
                Me._PREFERENCEPREFERENCEID = value
            End If
        End Set
    End Property

End Class
