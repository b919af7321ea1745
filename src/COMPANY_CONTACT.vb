' Maps rows of dbo.COMPANY_CONTACT, each linking a company key to a contact key, for LINQ to SQL.
' Both Guid fields are filled through Storage on load, and the setters write only when the value
' changes.
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.COMPANY_CONTACT")> _
Public Class COMPANY_CONTACT
    
    Private _COMPANYID As System.Guid
    
    Private _CONTACTID As System.Guid
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' No column here is a primary key, so this mapping supports queries only; LINQ to SQL rejects
    ''' inserts, updates and deletes through it.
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property CONTACTID() As System.Guid
        Get
            Return Me._CONTACTID
        End Get
        Set
            If ((Me._CONTACTID = value)  _
                        = false) Then
                Me._CONTACTID = value
            End If
        End Set
    End Property
    
End Class
