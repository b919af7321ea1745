''' <summary>
''' Row shape for the JALTAREX_OPPORTUNITY result, one instance per returned row. Every value type is
''' Nullable because any column may come back NULL. Test HasValue before reading Value, or Value
''' throws InvalidOperationException.
''' </summary>
Public Class JALTAREX_OPPORTUNITYResult

#Region "Fields"
    ''' <summary>
    ''' Like every field here, it starts as Nothing and is filled through the Storage name in its
    ''' column attribute when a row is read.
    ''' </summary>
    Private _OPPORTUNITYActualCloseDate As System.Nullable(Of Date)

    ''' <summary>
    ''' Budget is held as text (NVarChar(50)), not as a number. A caller doing arithmetic must parse
    ''' it first, and a parse can fail on text that is not numeric.
    ''' </summary>
    Private _OPPORTUNITYBudget As String

    Private _OPPORTUNITYCompetitor As String

    Private _OPPORTUNITYCreateDate As System.Nullable(Of Date)

    Private _OPPORTUNITYCurrentlyUsing As String

    ''' <summary>
    ''' Days Open arrives as a whole-number Int. Nothing means the column was NULL, which is not the
    ''' same as zero days.
    ''' </summary>
    Private _OPPORTUNITYDaysOpen As System.Nullable(Of Integer)

    Private _OPPORTUNITYDecisionBasedOn As String

    Private _OPPORTUNITYEditDate As System.Nullable(Of Date)

    Private _OPPORTUNITYEstimatedCloseDate As System.Nullable(Of Date)

    ''' <summary>
    ''' Gross Margin is a money-style Decimal with two places after the point. The Decimal type
    ''' keeps it exact, with no binary rounding.
    ''' </summary>
    Private _OPPORTUNITYGrossMargin As System.Nullable(Of Decimal)

    Private _OPPORTUNITYImportDate As System.Nullable(Of Date)

    Private _OPPORTUNITYLastEditedBy As String

    Private _OPPORTUNITYMajorObstacle As String

    Private _OPPORTUNITYOpenDate As System.Nullable(Of Date)

    Private _OPPORTUNITYOpportunityField1 As String

    ''' <summary>
    ''' Unlike Field 1 and Fields 3 to 8, which are text, Field 2 is typed as a date and mapped to
    ''' DateTime.
    ''' </summary>
    Private _OPPORTUNITYOpportunityField2 As System.Nullable(Of Date)

    Private _OPPORTUNITYOpportunityField3 As String

    Private _OPPORTUNITYOpportunityField4 As String

    Private _OPPORTUNITYOpportunityField5 As String

    Private _OPPORTUNITYOpportunityField6 As String

    Private _OPPORTUNITYOpportunityField7 As String

    Private _OPPORTUNITYOpportunityField8 As String

    Private _OPPORTUNITYOpportunityName As String

    ''' <summary>
    ''' The opportunity's Guid. Other result classes in this set carry Guid opportunity ids too, so
    ''' rows from them can be matched to this one by comparing those values.
    ''' </summary>
    Private _OPPORTUNITYOPPORTUNITYID As System.Nullable(Of Global.System.Guid)

    Private _OPPORTUNITYPrivateOpportunity As System.Nullable(Of Boolean)

    ''' <summary>
    ''' Held as a Byte, so only whole numbers 0 to 255 fit. A fraction cannot be represented.
    ''' </summary>
    Private _OPPORTUNITYProbabilityOfClose As System.Nullable(Of Byte)

    Private _OPPORTUNITYReason As String

    Private _OPPORTUNITYRecordCreator As String

    Private _OPPORTUNITYRecordManager As String

    Private _OPPORTUNITYReferredBy As String

    Private _OPPORTUNITYSTAGEID As System.Nullable(Of Global.System.Guid)

    ''' <summary>
    ''' Status is a raw Byte code. No meaning for its values is defined in this class.
    ''' </summary>
    Private _OPPORTUNITYStatus As System.Nullable(Of Byte)

    Private _OPPORTUNITYProductSubtotal As System.Nullable(Of Decimal)

    Private _OPPORTUNITYWeightedTotal As System.Nullable(Of Decimal)

    Private _OPPORTUNITYWhatIsTheirPain As String

#End Region

''' <summary>
''' The empty constructor leaves every String and Nullable field at Nothing. A row whose columns are
''' all NULL therefore reads back as Nothing in every property.
''' </summary>
Public Sub New()
End Sub

#Region "Properties"

    ''' <summary>
    ''' Name is copied from the result's column text, spaces and casing included, while the property
    ''' name drops the spaces. Edit one without the other and the column no longer maps.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY Actual Close Date", Storage:="_OPPORTUNITYActualCloseDate", DbType:="DateTime")> _
    Public Property OPPORTUNITYActualCloseDate() As System.Nullable(Of Date)
        Get
            Return Me._OPPORTUNITYActualCloseDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Date equality compares ticks and ignores Kind. A Utc and a Local value with the same
            ' ticks count as equal, so the setter keeps the old value and its Kind.
            If (Me._OPPORTUNITYActualCloseDate.Equals(value) = False) Then
                Me._OPPORTUNITYActualCloseDate = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(50) is the declared width only. This property stores a 60-character string
    ''' unchanged; any length limit is met only when the value reaches the database.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY Budget", Storage:="_OPPORTUNITYBudget", DbType:="NVarChar(50)")> _
    Public Property OPPORTUNITYBudget() As String
        Get
            Return Me._OPPORTUNITYBudget
        End Get
        Set(ByVal value As String)
            ' Ordinal and case-sensitive: "Cash" over "cash" is written, and so is Nothing over an
            ' empty string, since the two are unequal.
            If (String.Equals(Me._OPPORTUNITYBudget, value) = False) Then
                Me._OPPORTUNITYBudget = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Competitor, Last Edited By, Reason, Record Creator and Record Manager all share the
    ''' NVarChar(128) width.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY Competitor", Storage:="_OPPORTUNITYCompetitor", DbType:="NVarChar(128)")> _
    Public Property OPPORTUNITYCompetitor() As String
        Get
            Return Me._OPPORTUNITYCompetitor
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OPPORTUNITYCompetitor, value) = False) Then
                Me._OPPORTUNITYCompetitor = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY Create Date", Storage:="_OPPORTUNITYCreateDate", DbType:="DateTime")> _
    Public Property OPPORTUNITYCreateDate() As System.Nullable(Of Date)
        Get
            Return Me._OPPORTUNITYCreateDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._OPPORTUNITYCreateDate.Equals(value) = False) Then
                Me._OPPORTUNITYCreateDate = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY Currently Using", Storage:="_OPPORTUNITYCurrentlyUsing", DbType:="NVarChar(50)")> _
    Public Property OPPORTUNITYCurrentlyUsing() As String
        Get
            Return Me._OPPORTUNITYCurrentlyUsing
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OPPORTUNITYCurrentlyUsing, value) = False) Then
                Me._OPPORTUNITYCurrentlyUsing = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int maps onto Integer, range about minus 2.1 billion to plus 2.1 billion. The value is
    ''' copied as delivered, without any check here that it is non-negative.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY Days Open", Storage:="_OPPORTUNITYDaysOpen", DbType:="Int")> _
    Public Property OPPORTUNITYDaysOpen() As System.Nullable(Of Integer)
        Get
            Return Me._OPPORTUNITYDaysOpen
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nothing against 0 is unequal, so clearing a zero to Nothing, or the reverse, is
            ' stored.
            If (Me._OPPORTUNITYDaysOpen.Equals(value) = False) Then
                Me._OPPORTUNITYDaysOpen = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Name keeps the lower-case "on" of the column text ("Decision Based on"). Leave it as is
    ''' when tidying names, because it must match the result column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY Decision Based on", Storage:="_OPPORTUNITYDecisionBasedOn", DbType:="NVarChar(70)")> _
    Public Property OPPORTUNITYDecisionBasedOn() As String
        Get
            Return Me._OPPORTUNITYDecisionBasedOn
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OPPORTUNITYDecisionBasedOn, value) = False) Then
                Me._OPPORTUNITYDecisionBasedOn = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY Edit Date", Storage:="_OPPORTUNITYEditDate", DbType:="DateTime")> _
    Public Property OPPORTUNITYEditDate() As System.Nullable(Of Date)
        Get
            Return Me._OPPORTUNITYEditDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._OPPORTUNITYEditDate.Equals(value) = False) Then
                Me._OPPORTUNITYEditDate = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY Estimated Close Date", Storage:="_OPPORTUNITYEstimatedCloseDate", DbType:="DateTime")> _
    Public Property OPPORTUNITYEstimatedCloseDate() As System.Nullable(Of Date)
        Get
            Return Me._OPPORTUNITYEstimatedCloseDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._OPPORTUNITYEstimatedCloseDate.Equals(value) = False) Then
                Me._OPPORTUNITYEstimatedCloseDate = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(17,2) allows 17 digits with 2 after the point, so at most 15 before it. For example,
    ''' 123456789012345.67 fits.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY Gross Margin", Storage:="_OPPORTUNITYGrossMargin", DbType:="Decimal(17,2)")> _
    Public Property OPPORTUNITYGrossMargin() As System.Nullable(Of Decimal)
        Get
            Return Me._OPPORTUNITYGrossMargin
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Decimal equality ignores trailing zeros. With 12.5 stored, setting 12.50 counts as
            ' equal and is skipped, so the stored value keeps its original scale of one place.
            If (Me._OPPORTUNITYGrossMargin.Equals(value) = False) Then
                Me._OPPORTUNITYGrossMargin = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY Import Date", Storage:="_OPPORTUNITYImportDate", DbType:="DateTime")> _
    Public Property OPPORTUNITYImportDate() As System.Nullable(Of Date)
        Get
            Return Me._OPPORTUNITYImportDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._OPPORTUNITYImportDate.Equals(value) = False) Then
                Me._OPPORTUNITYImportDate = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY Last Edited By", Storage:="_OPPORTUNITYLastEditedBy", DbType:="NVarChar(128)")> _
    Public Property OPPORTUNITYLastEditedBy() As String
        Get
            Return Me._OPPORTUNITYLastEditedBy
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OPPORTUNITYLastEditedBy, value) = False) Then
                Me._OPPORTUNITYLastEditedBy = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(MAX) puts no fixed width on this text. The string can be very long, and callers
    ''' should not assume it fits a short field.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY Major Obstacle", Storage:="_OPPORTUNITYMajorObstacle", DbType:="NVarChar(MAX)")> _
    Public Property OPPORTUNITYMajorObstacle() As String
        Get
            Return Me._OPPORTUNITYMajorObstacle
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OPPORTUNITYMajorObstacle, value) = False) Then
                Me._OPPORTUNITYMajorObstacle = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY Open Date", Storage:="_OPPORTUNITYOpenDate", DbType:="DateTime")> _
    Public Property OPPORTUNITYOpenDate() As System.Nullable(Of Date)
        Get
            Return Me._OPPORTUNITYOpenDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._OPPORTUNITYOpenDate.Equals(value) = False) Then
                Me._OPPORTUNITYOpenDate = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Field 1 is the narrowest text column at NVarChar(10), unlike Fields 3 to 8 at 64.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY Opportunity Field 1", Storage:="_OPPORTUNITYOpportunityField1", DbType:="NVarChar(10)")> _
    Public Property OPPORTUNITYOpportunityField1() As String
        Get
            Return Me._OPPORTUNITYOpportunityField1
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OPPORTUNITYOpportunityField1, value) = False) Then
                Me._OPPORTUNITYOpportunityField1 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The only numbered custom field typed as a date. Reading it as text needs a format chosen by
    ''' the caller.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY Opportunity Field 2", Storage:="_OPPORTUNITYOpportunityField2", DbType:="DateTime")> _
    Public Property OPPORTUNITYOpportunityField2() As System.Nullable(Of Date)
        Get
            Return Me._OPPORTUNITYOpportunityField2
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Compares the dates by ticks. Two Nothing values are equal, so a NULL re-read over a
            ' NULL writes nothing.
            If (Me._OPPORTUNITYOpportunityField2.Equals(value) = False) Then
                Me._OPPORTUNITYOpportunityField2 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Fields 3 to 8 repeat one pattern: NVarChar(64) text, Nothing when NULL, and the same ordinal
    ''' change check in the setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY Opportunity Field 3", Storage:="_OPPORTUNITYOpportunityField3", DbType:="NVarChar(64)")> _
    Public Property OPPORTUNITYOpportunityField3() As String
        Get
            Return Me._OPPORTUNITYOpportunityField3
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OPPORTUNITYOpportunityField3, value) = False) Then
                Me._OPPORTUNITYOpportunityField3 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY Opportunity Field 4", Storage:="_OPPORTUNITYOpportunityField4", DbType:="NVarChar(64)")> _
    Public Property OPPORTUNITYOpportunityField4() As String
        Get
            Return Me._OPPORTUNITYOpportunityField4
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OPPORTUNITYOpportunityField4, value) = False) Then
                Me._OPPORTUNITYOpportunityField4 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY Opportunity Field 5", Storage:="_OPPORTUNITYOpportunityField5", DbType:="NVarChar(64)")> _
    Public Property OPPORTUNITYOpportunityField5() As String
        Get
            Return Me._OPPORTUNITYOpportunityField5
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OPPORTUNITYOpportunityField5, value) = False) Then
                Me._OPPORTUNITYOpportunityField5 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY Opportunity Field 6", Storage:="_OPPORTUNITYOpportunityField6", DbType:="NVarChar(64)")> _
    Public Property OPPORTUNITYOpportunityField6() As String
        Get
            Return Me._OPPORTUNITYOpportunityField6
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OPPORTUNITYOpportunityField6, value) = False) Then
                Me._OPPORTUNITYOpportunityField6 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY Opportunity Field 7", Storage:="_OPPORTUNITYOpportunityField7", DbType:="NVarChar(64)")> _
    Public Property OPPORTUNITYOpportunityField7() As String
        Get
            Return Me._OPPORTUNITYOpportunityField7
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OPPORTUNITYOpportunityField7, value) = False) Then
                Me._OPPORTUNITYOpportunityField7 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY Opportunity Field 8", Storage:="_OPPORTUNITYOpportunityField8", DbType:="NVarChar(64)")> _
    Public Property OPPORTUNITYOpportunityField8() As String
        Get
            Return Me._OPPORTUNITYOpportunityField8
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OPPORTUNITYOpportunityField8, value) = False) Then
                Me._OPPORTUNITYOpportunityField8 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The name is plain text up to 64 characters and is not a key. The Guid in
    ''' OPPORTUNITYOPPORTUNITYID is the value to match rows on.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY Opportunity Name", Storage:="_OPPORTUNITYOpportunityName", DbType:="NVarChar(64)")> _
    Public Property OPPORTUNITYOpportunityName() As String
        Get
            Return Me._OPPORTUNITYOpportunityName
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OPPORTUNITYOpportunityName, value) = False) Then
                Me._OPPORTUNITYOpportunityName = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' UniqueIdentifier maps onto System.Guid, wrapped in Nullable so that a NULL id reads as
    ''' Nothing rather than as a default Guid.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY OPPORTUNITYID", Storage:="_OPPORTUNITYOPPORTUNITYID", DbType:="UniqueIdentifier")> _
    Public Property OPPORTUNITYOPPORTUNITYID() As System.Nullable(Of Global.System.Guid)
        Get
            Return Me._OPPORTUNITYOPPORTUNITYID
        End Get
        Set(ByVal value As System.Nullable(Of Global.System.Guid))
            ' Guid equality is by value, comparing all 16 bytes. Nothing against any Guid is
            ' unequal.
            If (Me._OPPORTUNITYOPPORTUNITYID.Equals(value) = False) Then
                Me._OPPORTUNITYOPPORTUNITYID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit maps onto Boolean. With Nullable there are three states: True, False and Nothing for
    ''' NULL. Nothing must not be read as False without a HasValue check.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY Private Opportunity", Storage:="_OPPORTUNITYPrivateOpportunity", DbType:="Bit")> _
    Public Property OPPORTUNITYPrivateOpportunity() As System.Nullable(Of Boolean)
        Get
            Return Me._OPPORTUNITYPrivateOpportunity
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._OPPORTUNITYPrivateOpportunity.Equals(value) = False) Then
                Me._OPPORTUNITYPrivateOpportunity = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt maps onto Byte, range 0 to 255. The class applies no upper limit of its own.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY Probability of Close", Storage:="_OPPORTUNITYProbabilityOfClose", DbType:="TinyInt")> _
    Public Property OPPORTUNITYProbabilityOfClose() As System.Nullable(Of Byte)
        Get
            Return Me._OPPORTUNITYProbabilityOfClose
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            ' Nullable(Of Byte).Equals: 0 against Nothing is unequal, so a change between zero and
            ' NULL is kept.
            If (Me._OPPORTUNITYProbabilityOfClose.Equals(value) = False) Then
                Me._OPPORTUNITYProbabilityOfClose = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY Reason", Storage:="_OPPORTUNITYReason", DbType:="NVarChar(128)")> _
    Public Property OPPORTUNITYReason() As String
        Get
            Return Me._OPPORTUNITYReason
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OPPORTUNITYReason, value) = False) Then
                Me._OPPORTUNITYReason = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY Record Creator", Storage:="_OPPORTUNITYRecordCreator", DbType:="NVarChar(128)")> _
    Public Property OPPORTUNITYRecordCreator() As String
        Get
            Return Me._OPPORTUNITYRecordCreator
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OPPORTUNITYRecordCreator, value) = False) Then
                Me._OPPORTUNITYRecordCreator = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY Record Manager", Storage:="_OPPORTUNITYRecordManager", DbType:="NVarChar(128)")> _
    Public Property OPPORTUNITYRecordManager() As String
        Get
            Return Me._OPPORTUNITYRecordManager
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OPPORTUNITYRecordManager, value) = False) Then
                Me._OPPORTUNITYRecordManager = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY Referred By", Storage:="_OPPORTUNITYReferredBy", DbType:="NVarChar(64)")> _
    Public Property OPPORTUNITYReferredBy() As String
        Get
            Return Me._OPPORTUNITYReferredBy
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OPPORTUNITYReferredBy, value) = False) Then
                Me._OPPORTUNITYReferredBy = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A second Guid column besides the opportunity id. It is compared by value in the setter, the
    ''' same way.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY STAGEID", Storage:="_OPPORTUNITYSTAGEID", DbType:="UniqueIdentifier")> _
    Public Property OPPORTUNITYSTAGEID() As System.Nullable(Of Global.System.Guid)
        Get
            Return Me._OPPORTUNITYSTAGEID
        End Get
        Set(ByVal value As System.Nullable(Of Global.System.Guid))
            If (Me._OPPORTUNITYSTAGEID.Equals(value) = False) Then
                Me._OPPORTUNITYSTAGEID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt code held as a Byte. The set of valid codes is not enforced here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY Status", Storage:="_OPPORTUNITYStatus", DbType:="TinyInt")> _
    Public Property OPPORTUNITYStatus() As System.Nullable(Of Byte)
        Get
            Return Me._OPPORTUNITYStatus
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            If (Me._OPPORTUNITYStatus.Equals(value) = False) Then
                Me._OPPORTUNITYStatus = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same Decimal(17,2) shape as Gross Margin and Weighted Total: exact, two decimal places, up
    ''' to 15 digits before the point.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY Product Subtotal", Storage:="_OPPORTUNITYProductSubtotal", DbType:="Decimal(17,2)")> _
    Public Property OPPORTUNITYProductSubtotal() As System.Nullable(Of Decimal)
        Get
            Return Me._OPPORTUNITYProductSubtotal
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._OPPORTUNITYProductSubtotal.Equals(value) = False) Then
                Me._OPPORTUNITYProductSubtotal = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The value is taken as delivered in the row. No arithmetic over the other columns happens in
    ''' this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY Weighted Total", Storage:="_OPPORTUNITYWeightedTotal", DbType:="Decimal(17,2)")> _
    Public Property OPPORTUNITYWeightedTotal() As System.Nullable(Of Decimal)
        Get
            Return Me._OPPORTUNITYWeightedTotal
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._OPPORTUNITYWeightedTotal.Equals(value) = False) Then
                Me._OPPORTUNITYWeightedTotal = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Name keeps the column's lower-case words ("What is their pain"), unlike the property
    ''' name, and must stay that way to match the result column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY What is their pain", Storage:="_OPPORTUNITYWhatIsTheirPain", DbType:="NVarChar(MAX)")> _
    Public Property OPPORTUNITYWhatIsTheirPain() As String
        Get
            Return Me._OPPORTUNITYWhatIsTheirPain
        End Get
        Set(ByVal value As String)
            ' Nothing and an empty string are unequal here, so replacing one with the other is
            ' written.
            If (String.Equals(Me._OPPORTUNITYWhatIsTheirPain, value) = False) Then
                Me._OPPORTUNITYWhatIsTheirPain = value
            End If
        End Set
    End Property
#End Region
End Class
