' Holds a single nullable address GUID read from a query result. LINQ to SQL matches the column
' named ADDRESS ADDRESSID, writes the value straight into the backing field given by Storage, and
' leaves it Nothing when the column is NULL.
Option Strict On

Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Public Class JALTAREX_ADDRESSResult
    
    Private _ADDRESSADDRESSID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ADDRESS ADDRESSID", Storage:="_ADDRESSADDRESSID", DbType:="UniqueIdentifier")>  _
    Public Property ADDRESSADDRESSID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ADDRESSADDRESSID
        End Get
        Set
            If (Me._ADDRESSADDRESSID.Equals(value) = false) Then
                Me._ADDRESSADDRESSID = value
            End If
        End Set
    End Property
End Class
