' Maps dbo.OPPORTUNITY_NOTE rows, each pairing an OPPORTUNITYID with a NOTEID, as a LINQ to SQL
' entity. Without a primary key or association, rows are query-only; joining NOTEID to NOTE.NOTEID
' and OPPORTUNITYID to OPPORTUNITY.OPPORTUNITYID links the two.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.OPPORTUNITY_NOTE")>
Public Class OPPORTUNITY_NOTE
    
    Dim _OPPORTUNITYID As Guid
    <Column(Storage := "_OPPORTUNITYID", DbType := "UniqueIdentifier NOT NULL")>  _
    Public Property OPPORTUNITYID() As Guid
        Get
            Return _OPPORTUNITYID
        End Get
        Set(value As Guid)
            If _OPPORTUNITYID <> value Then
                Me._OPPORTUNITYID = value
            End If
        End Set
    End Property
    
    Dim _NOTEID As Guid
    <Column(Storage := "_NOTEID", DbType := "UniqueIdentifier NOT NULL")>  _
    Public Property NOTEID() As Guid
        Get
            Return _NOTEID
        End Get
        Set(value As Guid)
            If _NOTEID <> value Then
                Me._NOTEID = value
            End If
        End Set
    End Property
    
End Class
