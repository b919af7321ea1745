' Holds one row that links an accessor identifier to a company identifier. Both are nullable GUIDs
' that the mapper writes straight into the backing fields named by Storage.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


Public Class JALTAREX_COMPANY_ACLResult
    
    Private _COMPANYACLACCESSORID As System.Nullable(Of Global.System.Guid)
    
    Private _COMPANYACLCOMPANYID As System.Nullable(Of Global.System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The two properties are never checked against each other. Either may be Nothing, so a row can
    ''' hold an accessor with no company, or the reverse.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY ACL ACCESSORID", Storage:="_COMPANYACLACCESSORID", DbType:="UniqueIdentifier")>  _
    Public Property COMPANYACLACCESSORID() As System.Nullable(Of Global.System.Guid)
        Get
            Return Me._COMPANYACLACCESSORID
        End Get
        Set
            If (Me._COMPANYACLACCESSORID.Equals(value) = false) Then
                Me._COMPANYACLACCESSORID = value
                
            End If
            
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY ACL COMPANYID", Storage:="_COMPANYACLCOMPANYID", DbType:="UniqueIdentifier")>  _
    Public Property COMPANYACLCOMPANYID() As System.Nullable(Of Global.System.Guid)
        Get
            Return Me._COMPANYACLCOMPANYID
        End Get
        Set
            If (Me._COMPANYACLCOMPANYID.Equals(value) = false) Then
                Me._COMPANYACLCOMPANYID = value
                
            End If
            
        End Set
    End Property
End Class
