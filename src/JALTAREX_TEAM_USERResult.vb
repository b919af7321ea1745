' Carries one row of a query that returns four nullable columns: a creation timestamp and three
' Guid identifiers, each mapped to its spaced column name by ColumnAttribute. Storage names the
' private field, so LINQ to SQL fills the field directly when it reads a row. The setters only run
' when code assigns a value afterwards. Each setter assigns only when Nullable.Equals reports a
' difference, and it raises no notification.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class JALTAREX_TEAM_USERResult
    
    Private _TEAMUSERCREATEDATE As System.Nullable(Of System.DateTime)
    
    Private _TEAMUSERCREATEUSERID As System.Nullable(Of System.Guid)
    
    Private _TEAMUSERTEAMID As System.Nullable(Of System.Guid)
    
    Private _TEAMUSERUSERID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' DbType DateTime maps to Nullable(Of DateTime). A NULL creation date therefore reads back as
    ''' Nothing, with HasValue False, not as DateTime.MinValue.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="TEAM USER CREATEDATE", Storage:="_TEAMUSERCREATEDATE", DbType:="DateTime")>  _
    Public Property TEAMUSERCREATEDATE() As System.Nullable(Of System.DateTime)
        Get
            Return Me._TEAMUSERCREATEDATE
        End Get
        Set
            ' Nullable.Equals treats two empty values as equal, and an empty value against any
            ' date as unequal. Setting Nothing over a stored date therefore clears it.
            If (Me._TEAMUSERCREATEDATE.Equals(value) = false) Then
                Me._TEAMUSERCREATEDATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="TEAM USER CREATEUSERID", Storage:="_TEAMUSERCREATEUSERID", DbType:="UniqueIdentifier")>  _
    Public Property TEAMUSERCREATEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._TEAMUSERCREATEUSERID
        End Get
        Set
            If (Me._TEAMUSERCREATEUSERID.Equals(value) = false) Then
                Me._TEAMUSERCREATEUSERID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="TEAM USER TEAMID", Storage:="_TEAMUSERTEAMID", DbType:="UniqueIdentifier")>  _
    Public Property TEAMUSERTEAMID() As System.Nullable(Of System.Guid)
        Get
            Return Me._TEAMUSERTEAMID
        End Get
        Set
            If (Me._TEAMUSERTEAMID.Equals(value) = false) Then
                Me._TEAMUSERTEAMID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="TEAM USER USERID", Storage:="_TEAMUSERUSERID", DbType:="UniqueIdentifier")>  _
    Public Property TEAMUSERUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._TEAMUSERUSERID
        End Get
        Set
            If (Me._TEAMUSERUSERID.Equals(value) = false) Then
                Me._TEAMUSERUSERID = value
            End If
        End Set
    End Property
End Class
