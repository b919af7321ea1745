' Holds one result row of two nullable GUIDs under the PERMISSION DEPEND column names, and LINQ to
' SQL fills each one through the field named in its ColumnAttribute Storage.
Imports System.Data.SqlClient
Imports Act.Framework.Common.DataAccess
Imports Act.Framework.Common
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient
Imports System.Data.Linq.Mapping
Public Class JALTAREX_PERMISSION_DEPENDResult

    ''' <summary>
    ''' This field is Nothing until it is set, and a NULL column value also leaves it Nothing.
    ''' </summary>
    Private _PERMISSIONDEPENDDEPENDID As Nullable(Of System.Guid)

    Private _PERMISSIONDEPENDPERMISSIONID As Nullable(Of System.Guid)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PERMISSION DEPEND DEPENDID", Storage:="_PERMISSIONDEPENDDEPENDID", DbType:="UniqueIdentifier")>
    Public Property PERMISSIONDEPENDDEPENDID() As Nullable(Of System.Guid)
        Get
            Return Me._PERMISSIONDEPENDDEPENDID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            ' The guard only skips writing an equal value, and no change event or flag is raised
            ' either way, so a caller sees the same result as with a plain assignment.
            If (Me._PERMISSIONDEPENDDEPENDID.Equals(value) = False) Then
                Me._PERMISSIONDEPENDDEPENDID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PERMISSION DEPEND PERMISSIONID", Storage:="_PERMISSIONDEPENDPERMISSIONID", DbType:="UniqueIdentifier")>
    Public Property PERMISSIONDEPENDPERMISSIONID() As Nullable(Of System.Guid)
        Get
            Return Me._PERMISSIONDEPENDPERMISSIONID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            If (Me._PERMISSIONDEPENDPERMISSIONID.Equals(value) = False) Then
                Me._PERMISSIONDEPENDPERMISSIONID = value
            End If
        End Set
    End Property

End Class
