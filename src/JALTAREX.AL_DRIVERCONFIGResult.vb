' Carries one nullable driver configuration GUID from a query row, filled by LINQ to SQL through
' the ColumnAttribute on its only property.
Option Strict On

Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Public Class JALTAREX_AL_DRIVERCONFIGResult
    
    Private _ALDRIVERCONFIGLINKDRIVERCLSID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' DbType UniqueIdentifier pairs with Nullable(Of Guid), so a NULL column yields Nothing rather
    ''' than an empty Guid.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="AL DRIVERCONFIG LINKDRIVERCLSID", Storage:="_ALDRIVERCONFIGLINKDRIVERCLSID", DbType:="UniqueIdentifier")>  _
    Public Property ALDRIVERCONFIGLINKDRIVERCLSID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ALDRIVERCONFIGLINKDRIVERCLSID
        End Get
        Set
            If (Me._ALDRIVERCONFIGLINKDRIVERCLSID.Equals(value) = false) Then
                Me._ALDRIVERCONFIGLINKDRIVERCLSID = value
            End If
        End Set
    End Property
End Class
