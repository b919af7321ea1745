' Maps dbo.OPPORTUNITY_PRODUCTSERVICE rows, each pairing an OPPORTUNITYID with a PRODUCTSERVICEID,
' as a LINQ to SQL entity. With no primary key or association attribute, rows are read through
' queries only, and OPPORTUNITY is reached by matching OPPORTUNITYID in a join.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.OPPORTUNITY_PRODUCTSERVICE")>
Public Class OPPORTUNITY_PRODUCTSERVICE
    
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
    
    Dim _PRODUCTSERVICEID As Guid
    <Column(Storage := "_PRODUCTSERVICEID", DbType := "UniqueIdentifier NOT NULL")>  _
    Public Property PRODUCTSERVICEID() As Guid
        Get
            Return _PRODUCTSERVICEID
        End Get
        Set(value As Guid)
            If _PRODUCTSERVICEID <> value Then
                Me._PRODUCTSERVICEID = value
            End If
        End Set
    End Property
    
End Class
