Imports System.Data.Linq.Mapping

<Table(Name:="dbo.VRP_COMPANY_OPPORTUNITY")> _
Public Class VRP_COMPANY_OPPORTUNITY
    
    Private _COMPANYOPPORTUNITYCOMPANYID As System.Guid
    
    Private _COMPANYOPPORTUNITYISMEMBER As Boolean
    
    Private _COMPANYOPPORTUNITYOPPORTUNITYID As System.Guid
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYOPPORTUNITYCOMPANYID", DbType:="UniqueIdentifier NOT NULL", Name:="COMPANY OPPORTUNITY COMPANYID")>  _
    Public Property COMPANYOPPORTUNITYCOMPANYID() As System.Guid
        Get
            Return Me._COMPANYOPPORTUNITYCOMPANYID
        End Get
        Set
            If ((Me._COMPANYOPPORTUNITYCOMPANYID = value)  _
                        = false) Then
                Me._COMPANYOPPORTUNITYCOMPANYID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYOPPORTUNITYISMEMBER", DbType:="Bit NOT NULL", Name:="COMPANY OPPORTUNITY ISMEMBER")>  _
    Public Property COMPANYOPPORTUNITYISMEMBER() As Boolean
        Get
            Return Me._COMPANYOPPORTUNITYISMEMBER
        End Get
        Set
            If ((Me._COMPANYOPPORTUNITYISMEMBER = value)  _
                        = false) Then
                Me._COMPANYOPPORTUNITYISMEMBER = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYOPPORTUNITYOPPORTUNITYID", DbType:="UniqueIdentifier NOT NULL", Name:="COMPANY OPPORTUNITY OPPORTUNITYID")>  _
    Public Property COMPANYOPPORTUNITYOPPORTUNITYID() As System.Guid
        Get
            Return Me._COMPANYOPPORTUNITYOPPORTUNITYID
        End Get
        Set
            If ((Me._COMPANYOPPORTUNITYOPPORTUNITYID = value)  _
                        = false) Then
                Me._COMPANYOPPORTUNITYOPPORTUNITYID = value
            End If
        End Set
    End Property
    
End Class
