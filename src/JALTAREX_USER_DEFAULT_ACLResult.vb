' Holds one query row of three nullable Guid columns, mapped by their spaced names through
' ColumnAttribute. Storage names the field LINQ to SQL writes when it reads the row. The class
' enforces no relation among the three identifiers and does not require any of them. Each value is
' set and compared on its own.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class JALTAREX_USER_DEFAULT_ACLResult
    
    Private _USERDEFAULTACLACCESSORID As System.Nullable(Of System.Guid)
    
    Private _USERDEFAULTACLENTITYID As System.Nullable(Of System.Guid)
    
    Private _USERDEFAULTACLUSERID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER DEFAULT ACL ACCESSORID", Storage:="_USERDEFAULTACLACCESSORID", DbType:="UniqueIdentifier")>  _
    Public Property USERDEFAULTACLACCESSORID() As System.Nullable(Of System.Guid)
        Get
            Return Me._USERDEFAULTACLACCESSORID
        End Get
        Set
            If (Me._USERDEFAULTACLACCESSORID.Equals(value) = false) Then
                Me._USERDEFAULTACLACCESSORID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER DEFAULT ACL ENTITYID", Storage:="_USERDEFAULTACLENTITYID", DbType:="UniqueIdentifier")>  _
    Public Property USERDEFAULTACLENTITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._USERDEFAULTACLENTITYID
        End Get
        Set
            If (Me._USERDEFAULTACLENTITYID.Equals(value) = false) Then
                Me._USERDEFAULTACLENTITYID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USER DEFAULT ACL USERID", Storage:="_USERDEFAULTACLUSERID", DbType:="UniqueIdentifier")>  _
    Public Property USERDEFAULTACLUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._USERDEFAULTACLUSERID
        End Get
        Set
            ' Each setter compares before writing and changes only the field, with no event or
            ' return value. Callers therefore cannot tell from this class whether an assignment
            ' altered anything.
            If (Me._USERDEFAULTACLUSERID.Equals(value) = false) Then
                Me._USERDEFAULTACLUSERID = value
            End If
        End Set
    End Property
End Class
