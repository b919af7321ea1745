' Carries one query row with two nullable Guid columns. Each is bound by ColumnAttribute to its
' spaced database name and to the private field that LINQ to SQL fills directly. Setters assign
' only when Nullable.Equals reports a change, so repeating the current value leaves the object
' untouched.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class JALTAREX_USER_COLUMNACCESSResult
    
    Private _USERCOLUMNACCESSCOLUMNID As System.Nullable(Of System.Guid)
    
    Private _USERCOLUMNACCESSUSERID As System.Nullable(Of System.Guid)
    
    ''' <summary>
    ''' LINQ to SQL uses this parameterless constructor to create one instance per returned row.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER COLUMNACCESS COLUMNID", Storage:="_USERCOLUMNACCESSCOLUMNID", DbType:="UniqueIdentifier")>  _
    Public Property USERCOLUMNACCESSCOLUMNID() As System.Nullable(Of System.Guid)
        Get
            Return Me._USERCOLUMNACCESSCOLUMNID
        End Get
        Set
            If (Me._USERCOLUMNACCESSCOLUMNID.Equals(value) = false) Then
                Me._USERCOLUMNACCESSCOLUMNID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER COLUMNACCESS USERID", Storage:="_USERCOLUMNACCESSUSERID", DbType:="UniqueIdentifier")>  _
    Public Property USERCOLUMNACCESSUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._USERCOLUMNACCESSUSERID
        End Get
        Set
            If (Me._USERCOLUMNACCESSUSERID.Equals(value) = false) Then
                Me._USERCOLUMNACCESSUSERID = value
            End If
        End Set
    End Property
End Class
