' Maps each row of dbo.VRP_CONTACT_OPPORTUNITY onto an object holding two non-null Guid columns
' that pair a contact id with an opportunity id. LINQ to SQL fills the fields directly, and the
' setters store only changed values.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.VRP_CONTACT_OPPORTUNITY")> Public Class VRP_CONTACT_OPPORTUNITY
    Private _CONTACTOPPORTUNITYCONTACTID As System.Guid
    Private _CONTACTOPPORTUNITYOPPORTUNITYID As System.Guid
    Public Sub New()
        MyBase.New()
    End Sub
    <Column(Name:="CONTACT OPPORTUNITY CONTACTID", Storage:="_CONTACTOPPORTUNITYCONTACTID", DbType:="UniqueIdentifier NOT NULL")> Public Property CONTACTOPPORTUNITYCONTACTID() As System.Guid
        Get
            Return Me._CONTACTOPPORTUNITYCONTACTID
        End Get
        Set(ByVal value As System.Guid)
            ' No column is a primary key, so the pair is read-only to LINQ to SQL, and this setter
            ' only updates the object in memory.
            If ((Me._CONTACTOPPORTUNITYCONTACTID = value) = False) Then
                Me._CONTACTOPPORTUNITYCONTACTID = value
            End If
        End Set
    End Property
    <Column(Name:="CONTACT OPPORTUNITY OPPORTUNITYID", Storage:="_CONTACTOPPORTUNITYOPPORTUNITYID", DbType:="UniqueIdentifier NOT NULL")> Public Property CONTACTOPPORTUNITYOPPORTUNITYID() As System.Guid
        Get
            Return Me._CONTACTOPPORTUNITYOPPORTUNITYID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._CONTACTOPPORTUNITYOPPORTUNITYID = value) = False) Then
                Me._CONTACTOPPORTUNITYOPPORTUNITYID = value
            End If
        End Set
    End Property
End Class
