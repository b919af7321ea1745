' Holds one query row linking two nullable Guid columns, each mapped by ColumnAttribute to its
' spaced column name and backing field. A NULL in either column stays Nothing. Setters store a
' value only when it differs from the current one under Nullable.Equals.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class JALTAREX_USER_PERMISSIONResult
    
    Private _USERPERMISSIONPERMISSIONID As System.Nullable(Of System.Guid)
    
    Private _USERPERMISSIONUSERID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER PERMISSION PERMISSIONID", Storage:="_USERPERMISSIONPERMISSIONID", DbType:="UniqueIdentifier")>  _
    Public Property USERPERMISSIONPERMISSIONID() As System.Nullable(Of System.Guid)
        Get
            Return Me._USERPERMISSIONPERMISSIONID
        End Get
        Set
            ' Two empty values compare equal, so assigning Nothing to an unset field does nothing.
            ' A set Guid replaced by a different Guid is stored.
            If (Me._USERPERMISSIONPERMISSIONID.Equals(value) = false) Then
                Me._USERPERMISSIONPERMISSIONID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER PERMISSION USERID", Storage:="_USERPERMISSIONUSERID", DbType:="UniqueIdentifier")>  _
    Public Property USERPERMISSIONUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._USERPERMISSIONUSERID
        End Get
        Set
            If (Me._USERPERMISSIONUSERID.Equals(value) = false) Then
                Me._USERPERMISSIONUSERID = value
            End If
        End Set
    End Property
End Class
