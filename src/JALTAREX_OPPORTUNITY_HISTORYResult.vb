''' <summary>
''' Row shape for the JALTAREX_OPPORTUNITY_HISTORY result. Each row links one history id to one
''' opportunity id, so an opportunity with several history entries appears in several rows.
''' </summary>
Public Class JALTAREX_OPPORTUNITY_HISTORYResult

#Region "Fields"
    ''' <summary>
    ''' Starts as Nothing and is filled through the Storage name in the attribute when a row is
    ''' read, not through the setter.
    ''' </summary>
    Private _OPPORTUNITYHISTORYHISTORYID As System.Nullable(Of Global.System.Guid)

    Private _OPPORTUNITYHISTORYOPPORTUNITYID As System.Nullable(Of Global.System.Guid)

#End Region

''' <summary>
''' Sets nothing, so both ids read as Nothing until a row or caller gives them values. Check
''' HasValue before Value.
''' </summary>
Public Sub New()
End Sub

#Region "Properties"
    ''' <summary>
    ''' Storage must name the backing field exactly and Name must match the spaced result column.
    ''' Changing one side alone breaks reading rows.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY HISTORY HISTORYID", Storage:="_OPPORTUNITYHISTORYHISTORYID", DbType:="UniqueIdentifier")> _
    Public Property OPPORTUNITYHISTORYHISTORYID() As System.Nullable(Of Global.System.Guid)
        Get
            Return Me._OPPORTUNITYHISTORYHISTORYID
        End Get
        Set(ByVal value As System.Nullable(Of Global.System.Guid))
            ' Guid equality by value: the same id is skipped. A change between Nothing and a real
            ' id, or between two different ids, is written.
            If (Me._OPPORTUNITYHISTORYHISTORYID.Equals(value) = False) Then
                Me._OPPORTUNITYHISTORYHISTORYID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY HISTORY OPPORTUNITYID", Storage:="_OPPORTUNITYHISTORYOPPORTUNITYID", DbType:="UniqueIdentifier")> _
    Public Property OPPORTUNITYHISTORYOPPORTUNITYID() As System.Nullable(Of Global.System.Guid)
        Get
            Return Me._OPPORTUNITYHISTORYOPPORTUNITYID
        End Get
        Set(ByVal value As System.Nullable(Of Global.System.Guid))
            If (Me._OPPORTUNITYHISTORYOPPORTUNITYID.Equals(value) = False) Then
                Me._OPPORTUNITYHISTORYOPPORTUNITYID = value
            End If
        End Set
    End Property
#End Region
End Class
