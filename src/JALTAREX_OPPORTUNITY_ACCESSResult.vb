''' <summary>
''' Row shape for the JALTAREX_OPPORTUNITY_ACCESS result: one access-level text beside one
''' opportunity id. It is built through the parameterless constructor below.
''' </summary>
Public Class JALTAREX_OPPORTUNITY_ACCESSResult

#Region "Fields"
    ''' <summary>
    ''' NVarChar(7) caps the column at seven characters. The setter neither checks nor trims length,
    ''' so a longer string assigned in code is kept whole.
    ''' </summary>
    Private _OPPORTUNITYACCESSAccessLevel As String

    Private _OPPORTUNITYACCESSOpportunityid As System.Nullable(Of Global.System.Guid)

#End Region

''' <summary>
''' Both fields begin as Nothing. A row that returns NULL for either column leaves that field
''' Nothing, so check HasValue before reading Value on the id.
''' </summary>
Public Sub New()
End Sub

#Region "Properties"
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY ACCESS Access Level", Storage:="_OPPORTUNITYACCESSAccessLevel", DbType:="NVarChar(7)")> _
    Public Property OPPORTUNITYACCESSAccessLevel() As String
        Get
            Return Me._OPPORTUNITYACCESSAccessLevel
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OPPORTUNITYACCESSAccessLevel, value) = False) Then
                Me._OPPORTUNITYACCESSAccessLevel = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY ACCESS Opportunityid", Storage:="_OPPORTUNITYACCESSOpportunityid", DbType:="UniqueIdentifier")> _
    Public Property OPPORTUNITYACCESSOpportunityid() As System.Nullable(Of Global.System.Guid)
        Get
            Return Me._OPPORTUNITYACCESSOpportunityid
        End Get
        Set(ByVal value As System.Nullable(Of Global.System.Guid))
            ' Guid equality is by value. Two Nothing values count as equal, while Nothing against
            ' any Guid does not, so a change to or from NULL is stored.
            If (Me._OPPORTUNITYACCESSOpportunityid.Equals(value) = False) Then
                Me._OPPORTUNITYACCESSOpportunityid = value
            End If
        End Set
    End Property
#End Region
End Class
