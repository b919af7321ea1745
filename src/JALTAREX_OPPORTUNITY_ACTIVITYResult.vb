''' <summary>
''' Row shape for the JALTAREX_OPPORTUNITY_ACTIVITY result. Each row links one activity id to one
''' opportunity id, so several linked activities come back as several rows.
''' </summary>
Public Class JALTAREX_OPPORTUNITY_ACTIVITYResult

#Region "Fields"
    ''' <summary>
    ''' Nothing until a row fills it through Storage. A NULL activity id in the row leaves it
    ''' Nothing, so read it with HasValue first.
    ''' </summary>
    Private _OPPORTUNITYACTIVITYACTIVITYID As System.Nullable(Of Global.System.Guid)

    Private _OPPORTUNITYACTIVITYOPPORTUNITYID As System.Nullable(Of Global.System.Guid)

#End Region

''' <summary>
''' The parameterless constructor sets nothing, so both Guid properties read as Nothing until a row
''' or caller assigns them.
''' </summary>
Public Sub New()
End Sub

#Region "Properties"
    ''' <summary>
    ''' Name and Storage must stay in step with the result column and the backing field. Renaming
    ''' either string alone breaks reading rows.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY ACTIVITY ACTIVITYID", Storage:="_OPPORTUNITYACTIVITYACTIVITYID", DbType:="UniqueIdentifier")> _
    Public Property OPPORTUNITYACTIVITYACTIVITYID() As System.Nullable(Of Global.System.Guid)
        Get
            Return Me._OPPORTUNITYACTIVITYACTIVITYID
        End Get
        Set(ByVal value As System.Nullable(Of Global.System.Guid))
            ' Compares by Guid value. An assignment of the same id is skipped, and a switch
            ' between Nothing and a real id counts as a change.
            If (Me._OPPORTUNITYACTIVITYACTIVITYID.Equals(value) = False) Then
                Me._OPPORTUNITYACTIVITYACTIVITYID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY ACTIVITY OPPORTUNITYID", Storage:="_OPPORTUNITYACTIVITYOPPORTUNITYID", DbType:="UniqueIdentifier")> _
    Public Property OPPORTUNITYACTIVITYOPPORTUNITYID() As System.Nullable(Of Global.System.Guid)
        Get
            Return Me._OPPORTUNITYACTIVITYOPPORTUNITYID
        End Get
        Set(ByVal value As System.Nullable(Of Global.System.Guid))
            If (Me._OPPORTUNITYACTIVITYOPPORTUNITYID.Equals(value) = False) Then
                Me._OPPORTUNITYACTIVITYOPPORTUNITYID = value
            End If
        End Set
    End Property
#End Region
End Class
