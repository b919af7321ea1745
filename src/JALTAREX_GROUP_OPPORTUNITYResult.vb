' Records one group and opportunity Guid pair plus a membership flag from a LINQ to SQL result.
' Column Storage lets LINQ to SQL write the three private fields directly, and setters called by
' other code assign only on a change.
Imports System.Data.Linq.Mapping

Public Class JALTAREX_GROUP_OPPORTUNITYResult
    Private _GROUPOPPORTUNITYGROUPID As System.Nullable(Of System.Guid)
    ''' <summary>
    ''' ISMEMBER comes from a Bit column, so it holds True, False or Nothing; Nothing is not the
    ''' same as False.
    ''' </summary>
    Private _GROUPOPPORTUNITYISMEMBER As System.Nullable(Of Boolean)
    Private _GROUPOPPORTUNITYOPPORTUNITYID As System.Nullable(Of System.Guid)

    '''<summary>
    '''Maps to GROUP OPPORTUNITY GROUPID
    '''</summary>
    <Column(Name:="GROUP OPPORTUNITY GROUPID", Storage:="_GROUPOPPORTUNITYGROUPID", DbType:="UniqueIdentifier")> _
    Public Property GROUPOPPORTUNITYGROUPID() As System.Nullable(Of System.Guid)
        Get
            Return Me._GROUPOPPORTUNITYGROUPID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._GROUPOPPORTUNITYGROUPID.Equals(value) = False) Then
                Me._GROUPOPPORTUNITYGROUPID = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to GROUP OPPORTUNITY ISMEMBER
    '''</summary>
    <Column(Name:="GROUP OPPORTUNITY ISMEMBER", Storage:="_GROUPOPPORTUNITYISMEMBER", DbType:="Bit")> _
    Public Property GROUPOPPORTUNITYISMEMBER() As System.Nullable(Of Boolean)
        Get
            Return Me._GROUPOPPORTUNITYISMEMBER
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            ' Boolean? equality: True over True skips, False over Nothing assigns, Nothing over
            ' False assigns; callers that test membership must handle the Nothing case apart from
            ' False.
            If (Me._GROUPOPPORTUNITYISMEMBER.Equals(value) = False) Then
                Me._GROUPOPPORTUNITYISMEMBER = value
            End If
        End Set
    End Property

    '''<summary>
    '''Maps to GROUP OPPORTUNITY OPPORTUNITYID
    '''</summary>
    <Column(Name:="GROUP OPPORTUNITY OPPORTUNITYID", Storage:="_GROUPOPPORTUNITYOPPORTUNITYID", DbType:="UniqueIdentifier")> _
    Public Property GROUPOPPORTUNITYOPPORTUNITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._GROUPOPPORTUNITYOPPORTUNITYID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._GROUPOPPORTUNITYOPPORTUNITYID.Equals(value) = False) Then
                Me._GROUPOPPORTUNITYOPPORTUNITYID = value
            End If
        End Set
    End Property
End Class
