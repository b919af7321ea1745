''' <summary>
''' Row shape for the JALTAREX_OPPORTUNITY_ASSOCIATED_DATA result. Four text columns sit beside two
''' Guid ids, and only the ids are typed for joining.
''' </summary>
Public Class JALTAREX_OPPORTUNITY_ASSOCIATED_DATAResult

#Region "Fields"
    ''' <summary>
    ''' At NVarChar(2000), the widest text column in this row. The other three text columns are 450
    ''' wide.
    ''' </summary>
    Private _OPPORTUNITYASSOCIATEDDATAAssociatedWith As String

    ''' <summary>
    ''' Company, Contact and Product are plain text. Unlike Contact, whose id sits in the Contactid
    ''' column, Company and Product carry no Guid of their own, so they can be matched only by text.
    ''' </summary>
    Private _OPPORTUNITYASSOCIATEDDATACompany As String

    Private _OPPORTUNITYASSOCIATEDDATAContact As String

    ''' <summary>
    ''' The Guid paired with the Contact text. Nothing when the row has no contact id, even if the
    ''' Contact text is present.
    ''' </summary>
    Private _OPPORTUNITYASSOCIATEDDATAContactid As System.Nullable(Of Global.System.Guid)

    Private _OPPORTUNITYASSOCIATEDDATAOpportunityid As System.Nullable(Of Global.System.Guid)

    Private _OPPORTUNITYASSOCIATEDDATAProduct As String
#End Region

''' <summary>
''' Empty constructor: all six fields start as Nothing, so every property reads Nothing until a row
''' or caller sets it.
''' </summary>
Public Sub New()
End Sub

#Region "Properties"

    ''' <summary>
    ''' The Name keeps the spaced column text, including "Associated With" with a capital W. It must
    ''' match the result column exactly, while Storage must match the backing field's name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY ASSOCIATED DATA Associated With", Storage:="_OPPORTUNITYASSOCIATEDDATAAssociatedWith", DbType:="NVarChar(2000)")> _
    Public Property OPPORTUNITYASSOCIATEDDATAAssociatedWith() As String
        Get
            Return Me._OPPORTUNITYASSOCIATEDDATAAssociatedWith
        End Get
        Set(ByVal value As String)
            ' String.Equals here is ordinal and case-sensitive. "Acme" over "ACME" is written, and
            ' Nothing over an empty string is written, since the two are unequal.
            If (String.Equals(Me._OPPORTUNITYASSOCIATEDDATAAssociatedWith, value) = False) Then
                Me._OPPORTUNITYASSOCIATEDDATAAssociatedWith = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY ASSOCIATED DATA Company", Storage:="_OPPORTUNITYASSOCIATEDDATACompany", DbType:="NVarChar(450)")> _
    Public Property OPPORTUNITYASSOCIATEDDATACompany() As String
        Get
            Return Me._OPPORTUNITYASSOCIATEDDATACompany
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OPPORTUNITYASSOCIATEDDATACompany, value) = False) Then
                Me._OPPORTUNITYASSOCIATEDDATACompany = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY ASSOCIATED DATA Contact", Storage:="_OPPORTUNITYASSOCIATEDDATAContact", DbType:="NVarChar(450)")> _
    Public Property OPPORTUNITYASSOCIATEDDATAContact() As String
        Get
            Return Me._OPPORTUNITYASSOCIATEDDATAContact
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OPPORTUNITYASSOCIATEDDATAContact, value) = False) Then
                Me._OPPORTUNITYASSOCIATEDDATAContact = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' UniqueIdentifier maps onto System.Guid. The Nullable wrapper lets a NULL contact id come
    ''' back as Nothing rather than a default Guid.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY ASSOCIATED DATA Contactid", Storage:="_OPPORTUNITYASSOCIATEDDATAContactid", DbType:="UniqueIdentifier")> _
    Public Property OPPORTUNITYASSOCIATEDDATAContactid() As System.Nullable(Of Global.System.Guid)
        Get
            Return Me._OPPORTUNITYASSOCIATEDDATAContactid
        End Get
        Set(ByVal value As System.Nullable(Of Global.System.Guid))
            ' Two Nothing values are equal and are skipped. Nothing against any Guid is unequal
            ' and is stored.
            If (Me._OPPORTUNITYASSOCIATEDDATAContactid.Equals(value) = False) Then
                Me._OPPORTUNITYASSOCIATEDDATAContactid = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The opportunity id, typed like the id in the other opportunity result classes, so rows from
    ''' them can be matched by equal Guid values.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY ASSOCIATED DATA Opportunityid", Storage:="_OPPORTUNITYASSOCIATEDDATAOpportunityid", DbType:="UniqueIdentifier")> _
    Public Property OPPORTUNITYASSOCIATEDDATAOpportunityid() As System.Nullable(Of Global.System.Guid)
        Get
            Return Me._OPPORTUNITYASSOCIATEDDATAOpportunityid
        End Get
        Set(ByVal value As System.Nullable(Of Global.System.Guid))
            If (Me._OPPORTUNITYASSOCIATEDDATAOpportunityid.Equals(value) = False) Then
                Me._OPPORTUNITYASSOCIATEDDATAOpportunityid = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(450) is the declared width only. This property neither checks nor trims length, so
    ''' longer text set in code is kept as is.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY ASSOCIATED DATA Product", Storage:="_OPPORTUNITYASSOCIATEDDATAProduct", DbType:="NVarChar(450)")> _
    Public Property OPPORTUNITYASSOCIATEDDATAProduct() As String
        Get
            Return Me._OPPORTUNITYASSOCIATEDDATAProduct
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OPPORTUNITYASSOCIATEDDATAProduct, value) = False) Then
                Me._OPPORTUNITYASSOCIATEDDATAProduct = value
            End If
        End Set
    End Property
#End Region
End Class
