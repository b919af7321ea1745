''' <summary>
''' Row shape for the JALTAREX_OPPORTUNITY_ACL result. Each row pairs one accessor id with one
''' opportunity id, so an opportunity with several accessors appears in several rows.
''' </summary>
Public Class JALTAREX_OPPORTUNITY_ACLResult

#Region "Fields"
    ''' <summary>
    ''' Starts as Nothing. When rows are read it is filled through the Storage name in its attribute
    ''' rather than through the setter.
    ''' </summary>
    Private _OPPORTUNITYACLACCESSORID As System.Nullable(Of Global.System.Guid)

    Private _OPPORTUNITYACLOPPORTUNITYID As System.Nullable(Of Global.System.Guid)

#End Region

Public Sub New()
End Sub

#Region "Properties"
    ''' <summary>
    ''' The Name with spaces is what ties this property to the result column. Storage must keep
    ''' naming the backing field exactly, or the mapping breaks when rows are read.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY ACL ACCESSORID", Storage:="_OPPORTUNITYACLACCESSORID", DbType:="UniqueIdentifier")> _
    Public Property OPPORTUNITYACLACCESSORID() As System.Nullable(Of Global.System.Guid)
        Get
            Return Me._OPPORTUNITYACLACCESSORID
        End Get
        Set(ByVal value As System.Nullable(Of Global.System.Guid))
            ' Nullable Guid equality compares by value: two Nothing values are equal and Nothing
            ' against any Guid is unequal. Only a differing value is written.
            If (Me._OPPORTUNITYACLACCESSORID.Equals(value) = False) Then
                Me._OPPORTUNITYACLACCESSORID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY ACL OPPORTUNITYID", Storage:="_OPPORTUNITYACLOPPORTUNITYID", DbType:="UniqueIdentifier")> _
    Public Property OPPORTUNITYACLOPPORTUNITYID() As System.Nullable(Of Global.System.Guid)
        Get
            Return Me._OPPORTUNITYACLOPPORTUNITYID
        End Get
        Set(ByVal value As System.Nullable(Of Global.System.Guid))
            If (Me._OPPORTUNITYACLOPPORTUNITYID.Equals(value) = False) Then
                Me._OPPORTUNITYACLOPPORTUNITYID = value
            End If
        End Set
    End Property
#End Region
End Class
