' Carries one nullable user setting GUID from a query row, written by LINQ to SQL into the backing
' field named by Storage.
Option Strict On

Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Public Class JALTAREX_AL_USERSETTINGResult
    
    Private _ALUSERSETTINGUSERSETTINGID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="AL USERSETTING USERSETTINGID", Storage:="_ALUSERSETTINGUSERSETTINGID", DbType:="UniqueIdentifier")>  _
    Public Property ALUSERSETTINGUSERSETTINGID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ALUSERSETTINGUSERSETTINGID
        End Get
        Set
            ' Skips the assignment when the new Guid equals the stored one.
            If (Me._ALUSERSETTINGUSERSETTINGID.Equals(value) = false) Then
                Me._ALUSERSETTINGUSERSETTINGID = value
            End If
        End Set
    End Property
End Class
