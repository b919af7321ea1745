' Carries one nullable link GUID from a query row. LINQ to SQL binds it to the column AL LINK
' LINKID and writes it into the private field named by Storage, without going through the setter.
Option Strict On

Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Public Class JALTAREX_AL_LINKResult
    
    Private _ALLINKLINKID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="AL LINK LINKID", Storage:="_ALLINKLINKID", DbType:="UniqueIdentifier")>  _
    Public Property ALLINKLINKID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ALLINKLINKID
        End Get
        Set
            If (Me._ALLINKLINKID.Equals(value) = false) Then
                Me._ALLINKLINKID = value
            End If
        End Set
    End Property
End Class
