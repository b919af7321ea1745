' Wraps a single nullable Guid column of a query result, mapped by its spaced name through
' ColumnAttribute. The setter writes only when the new value differs from the stored one, and a
' NULL column stays Nothing.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class JALTAREX_USERSESSIONResult
    
    Private _USERSESSIONUSERSESSIONID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="USERSESSION USERSESSIONID", Storage:="_USERSESSIONUSERSESSIONID", DbType:="UniqueIdentifier")>  _
    Public Property USERSESSIONUSERSESSIONID() As System.Nullable(Of System.Guid)
        Get
            Return Me._USERSESSIONUSERSESSIONID
        End Get
        Set
            If (Me._USERSESSIONUSERSESSIONID.Equals(value) = false) Then
                Me._USERSESSIONUSERSESSIONID = value
            End If
        End Set
    End Property
End Class
