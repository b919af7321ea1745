' Maps dbo.OPPORTUNITY_ACTIVITY rows, each pairing an OPPORTUNITYID with an ACTIVITYID, as a LINQ
' to SQL entity. With no primary key or association attribute, rows are only read through queries,
' and reaching OPPORTUNITY means matching OPPORTUNITYID in a join.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.OPPORTUNITY_ACTIVITY")>
Public Class OPPORTUNITY_ACTIVITY
    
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
    
    Dim _ACTIVITYID As Guid
    <Column(Storage := "_ACTIVITYID", DbType := "UniqueIdentifier NOT NULL")>  _
    Public Property ACTIVITYID() As Guid
        Get
            Return _ACTIVITYID
        End Get
        Set(value As Guid)
            If _ACTIVITYID <> value Then
                Me._ACTIVITYID = value
            End If
        End Set
    End Property
    
End Class
