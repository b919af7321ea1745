' Maps rows of dbo.COMPANY_OPPORTUNITY, each joining a company key to an opportunity key, for LINQ
' to SQL. Both Guid fields are written through Storage when rows load, and the setters assign only
' on a change.
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.COMPANY_OPPORTUNITY")> _
Public Class COMPANY_OPPORTUNITY
    
    Private _COMPANYID As System.Guid
    
    Private _OPPORTUNITYID As System.Guid
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' With no column marked IsPrimaryKey, LINQ to SQL treats this mapping as read-only and rejects
    ''' inserts, updates and deletes made through it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property COMPANYID() As System.Guid
        Get
            Return Me._COMPANYID
        End Get
        Set
            If ((Me._COMPANYID = value)  _
                        = false) Then
                Me._COMPANYID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPORTUNITYID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property OPPORTUNITYID() As System.Guid
        Get
            Return Me._OPPORTUNITYID
        End Get
        Set
            If ((Me._OPPORTUNITYID = value)  _
                        = false) Then
                Me._OPPORTUNITYID = value
            End If
        End Set
    End Property
    
End Class
