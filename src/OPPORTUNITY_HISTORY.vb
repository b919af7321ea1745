' Maps dbo.OPPORTUNITY_HISTORY rows, each pairing an OPPORTUNITYID with a HISTORYID, as a LINQ to
' SQL entity. No column is a primary key and no association is declared, so rows are query-only
' and joins to OPPORTUNITY are written by matching OPPORTUNITYID.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.OPPORTUNITY_HISTORY")>
Public Class OPPORTUNITY_HISTORY
    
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
    
    Dim _HISTORYID As Guid
    <Column(Storage := "_HISTORYID", DbType := "UniqueIdentifier NOT NULL")>  _
    Public Property HISTORYID() As Guid
        Get
            Return _HISTORYID
        End Get
        Set(value As Guid)
            If _HISTORYID <> value Then
                Me._HISTORYID = value
            End If
        End Set
    End Property
    
End Class
