' Maps each row of dbo.VRP_OPPORTUNITY onto one object through LINQ to SQL attributes, with every
' column bound to a private field by the Storage name and to a database column by the spaced Name
' text. When LINQ to SQL builds objects from query results, it writes those fields directly, so
' the setters are not called during loading. Each setter compares the incoming value with the
' stored one and assigns only on a difference. No setter raises a change event, so the check saves
' only a redundant assignment. No Column attribute sets IsPrimaryKey, and LINQ to SQL refuses
' inserts, updates and deletes for a type without one, so this type is usable for reading.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' The Table name and every Column Name must match the database spelling exactly, spaces included.
''' VB property names can be renamed freely, but the Name strings and the Storage field names cannot
''' change independently.
''' </summary>
<Table(Name:="dbo.VRP_OPPORTUNITY")> _
Public Class VRP_OPPORTUNITY
	#Region "OPPORTUNITYActualCloseDate"
	''' <summary>
	''' Nullable because the DbType lacks NOT NULL; Nothing here stands for a database NULL.
	''' </summary>
	Private _OPPORTUNITYActualCloseDate As System.Nullable(Of DateTime)
	
	<Column(Storage:="_OPPORTUNITYActualCloseDate", Name:="OPPORTUNITY Actual Close Date", DbType:="DateTime")> _
	Public Property OPPORTUNITYActualCloseDate() As System.Nullable(Of DateTime)
		Get
			Return Me._OPPORTUNITYActualCloseDate
		End Get
		Set
			' Nullable.Equals treats two Nothing values as equal and Nothing versus any date as
			' unequal, so clearing a set date to Nothing does assign.
			If (Me._OPPORTUNITYActualCloseDate.Equals(value) = False) Then
				Me._OPPORTUNITYActualCloseDate = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYBudget"
	''' <summary>
	''' NVarChar(50) is not enforced here; a longer string is stored in the field unchanged.
	''' </summary>
	Private _OPPORTUNITYBudget As String
	
	<Column(Storage:="_OPPORTUNITYBudget", Name:="OPPORTUNITY Budget", DbType:="NVarChar(50)")> _
	Public Property OPPORTUNITYBudget() As String
		Get
			Return Me._OPPORTUNITYBudget
		End Get
		Set
			' The shared String.Equals is ordinal, case-sensitive and accepts Nothing on either
			' side. For example, "Abc" over "abc" assigns, and Nothing over Nothing skips. Unlike
			' VB's = operator, it treats Nothing and "" as different, so "" replacing Nothing is
			' stored.
			If (String.Equals(Me._OPPORTUNITYBudget, value) = False) Then
				Me._OPPORTUNITYBudget = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYCompetitor"
	Private _OPPORTUNITYCompetitor As String
	
	<Column(Storage:="_OPPORTUNITYCompetitor", Name:="OPPORTUNITY Competitor", DbType:="NVarChar(128)")> _
	Public Property OPPORTUNITYCompetitor() As String
		Get
			Return Me._OPPORTUNITYCompetitor
		End Get
		Set
			If (String.Equals(Me._OPPORTUNITYCompetitor, value) = False) Then
				Me._OPPORTUNITYCompetitor = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYCreateDate"
	''' <summary>
	''' Non-nullable to match DateTime NOT NULL. An object created in code starts at
	''' DateTime.MinValue, which lies below the lowest value SQL Server's DateTime type accepts.
	''' </summary>
	Private _OPPORTUNITYCreateDate As DateTime
	
	<Column(Storage:="_OPPORTUNITYCreateDate", Name:="OPPORTUNITY Create Date", DbType:="DateTime NOT NULL")> _
	Public Property OPPORTUNITYCreateDate() As DateTime
		Get
			Return Me._OPPORTUNITYCreateDate
		End Get
		Set
			' DateTime equality compares ticks only and ignores Kind, so a Utc value with the same
			' ticks as the stored Local value is treated as unchanged and not assigned.
			If (Me._OPPORTUNITYCreateDate = value) = False Then
				Me._OPPORTUNITYCreateDate = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYCurrentlyUsing"
	Private _OPPORTUNITYCurrentlyUsing As String
	
	<Column(Storage:="_OPPORTUNITYCurrentlyUsing", Name:="OPPORTUNITY Currently Using", DbType:="NVarChar(50)")> _
	Public Property OPPORTUNITYCurrentlyUsing() As String
		Get
			Return Me._OPPORTUNITYCurrentlyUsing
		End Get
		Set
			If (String.Equals(Me._OPPORTUNITYCurrentlyUsing, value) = False) Then
				Me._OPPORTUNITYCurrentlyUsing = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYDaysOpen"
	''' <summary>
	''' Nothing means the column is NULL; zero is a real stored count, distinct from Nothing.
	''' </summary>
	Private _OPPORTUNITYDaysOpen As System.Nullable(Of Integer)
	
	<Column(Storage:="_OPPORTUNITYDaysOpen", Name:="OPPORTUNITY Days Open", DbType:="Int")> _
	Public Property OPPORTUNITYDaysOpen() As System.Nullable(Of Integer)
		Get
			Return Me._OPPORTUNITYDaysOpen
		End Get
		Set
			' Nothing over 0 assigns, because Nullable.Equals sees no value versus a value of zero
			' as different.
			If (Me._OPPORTUNITYDaysOpen.Equals(value) = False) Then
				Me._OPPORTUNITYDaysOpen = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYDecisionBasedOn"
	Private _OPPORTUNITYDecisionBasedOn As String
	
	<Column(Storage:="_OPPORTUNITYDecisionBasedOn", Name:="OPPORTUNITY Decision Based on", DbType:="NVarChar(70)")> _
	Public Property OPPORTUNITYDecisionBasedOn() As String
		Get
			Return Me._OPPORTUNITYDecisionBasedOn
		End Get
		Set
			If (String.Equals(Me._OPPORTUNITYDecisionBasedOn, value) = False) Then
				Me._OPPORTUNITYDecisionBasedOn = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYEditDate"
	Private _OPPORTUNITYEditDate As System.Nullable(Of DateTime)
	
	<Column(Storage:="_OPPORTUNITYEditDate", Name:="OPPORTUNITY Edit Date", DbType:="DateTime")> _
	Public Property OPPORTUNITYEditDate() As System.Nullable(Of DateTime)
		Get
			Return Me._OPPORTUNITYEditDate
		End Get
		Set
			If (Me._OPPORTUNITYEditDate.Equals(value) = False) Then
				Me._OPPORTUNITYEditDate = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYEstimatedCloseDate"
	''' <summary>
	''' Same non-nullable mapping as the create date, with the same DateTime.MinValue starting value
	''' for objects not loaded from the database.
	''' </summary>
	Private _OPPORTUNITYEstimatedCloseDate As DateTime
	
	<Column(Storage:="_OPPORTUNITYEstimatedCloseDate", Name:="OPPORTUNITY Estimated Close Date", DbType:="DateTime NOT NULL")> _
	Public Property OPPORTUNITYEstimatedCloseDate() As DateTime
		Get
			Return Me._OPPORTUNITYEstimatedCloseDate
		End Get
		Set
			If (Me._OPPORTUNITYEstimatedCloseDate = value) = False Then
				Me._OPPORTUNITYEstimatedCloseDate = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYGrossMargin"
	''' <summary>
	''' Decimal(17,2) keeps two fractional digits in the database, but the field holds whatever
	''' scale it is given. For example, 12.345 stays 12.345 in memory.
	''' </summary>
	Private _OPPORTUNITYGrossMargin As System.Nullable(Of Decimal)
	
	<Column(Storage:="_OPPORTUNITYGrossMargin", Name:="OPPORTUNITY Gross Margin", DbType:="Decimal(17,2)")> _
	Public Property OPPORTUNITYGrossMargin() As System.Nullable(Of Decimal)
		Get
			Return Me._OPPORTUNITYGrossMargin
		End Get
		Set
			' Decimal equality ignores trailing zeros. For example, assigning 1.50 over a stored
			' 1.5 counts as equal, so the original representation is kept.
			If (Me._OPPORTUNITYGrossMargin.Equals(value) = False) Then
				Me._OPPORTUNITYGrossMargin = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYImportDate"
	Private _OPPORTUNITYImportDate As System.Nullable(Of DateTime)
	
	<Column(Storage:="_OPPORTUNITYImportDate", Name:="OPPORTUNITY Import Date", DbType:="DateTime")> _
	Public Property OPPORTUNITYImportDate() As System.Nullable(Of DateTime)
		Get
			Return Me._OPPORTUNITYImportDate
		End Get
		Set
			If (Me._OPPORTUNITYImportDate.Equals(value) = False) Then
				Me._OPPORTUNITYImportDate = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYLastEditedBy"
	Private _OPPORTUNITYLastEditedBy As String
	
	''' <summary>
	''' A free-text column of 128 characters; nothing in this class links it to EditDate or checks
	''' either value.
	''' </summary>
	<Column(Storage:="_OPPORTUNITYLastEditedBy", Name:="OPPORTUNITY Last Edited By", DbType:="NVarChar(128)")> _
	Public Property OPPORTUNITYLastEditedBy() As String
		Get
			Return Me._OPPORTUNITYLastEditedBy
		End Get
		Set
			If (String.Equals(Me._OPPORTUNITYLastEditedBy, value) = False) Then
				Me._OPPORTUNITYLastEditedBy = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYMajorObstacle"
	Private _OPPORTUNITYMajorObstacle As String
	
	''' <summary>
	''' UpdateCheck.Never keeps this NVarChar(MAX) column out of the optimistic-concurrency
	''' comparison that LINQ to SQL would otherwise build from every column's original value.
	''' </summary>
	<Column(Storage:="_OPPORTUNITYMajorObstacle", Name:="OPPORTUNITY Major Obstacle", UpdateCheck:=UpdateCheck.Never, DbType:="NVarChar(MAX)")> _
	Public Property OPPORTUNITYMajorObstacle() As String
		Get
			Return Me._OPPORTUNITYMajorObstacle
		End Get
		Set
			If (String.Equals(Me._OPPORTUNITYMajorObstacle, value) = False) Then
				Me._OPPORTUNITYMajorObstacle = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYOpenDate"
	Private _OPPORTUNITYOpenDate As DateTime
	
	<Column(Storage:="_OPPORTUNITYOpenDate", Name:="OPPORTUNITY Open Date", DbType:="DateTime NOT NULL")> _
	Public Property OPPORTUNITYOpenDate() As DateTime
		Get
			Return Me._OPPORTUNITYOpenDate
		End Get
		Set
			If (Me._OPPORTUNITYOpenDate = value) = False Then
				Me._OPPORTUNITYOpenDate = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYOpportunityField1"
	''' <summary>
	''' The numbered Opportunity Field columns differ in type and length: field 1 is NVarChar(10),
	''' field 2 a nullable DateTime, and fields 3 to 8 NVarChar(64). A change to one cannot be
	''' copied blindly to the others.
	''' </summary>
	Private _OPPORTUNITYOpportunityField1 As String
	
	<Column(Storage:="_OPPORTUNITYOpportunityField1", Name:="OPPORTUNITY Opportunity Field 1", DbType:="NVarChar(10)")> _
	Public Property OPPORTUNITYOpportunityField1() As String
		Get
			Return Me._OPPORTUNITYOpportunityField1
		End Get
		Set
			If (String.Equals(Me._OPPORTUNITYOpportunityField1, value) = False) Then
				Me._OPPORTUNITYOpportunityField1 = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYOpportunityField2"
	''' <summary>
	''' The only DateTime among the numbered fields, so its setter uses Nullable.Equals rather than
	''' String.Equals.
	''' </summary>
	Private _OPPORTUNITYOpportunityField2 As System.Nullable(Of DateTime)
	
	<Column(Storage:="_OPPORTUNITYOpportunityField2", Name:="OPPORTUNITY Opportunity Field 2", DbType:="DateTime")> _
	Public Property OPPORTUNITYOpportunityField2() As System.Nullable(Of DateTime)
		Get
			Return Me._OPPORTUNITYOpportunityField2
		End Get
		Set
			If (Me._OPPORTUNITYOpportunityField2.Equals(value) = False) Then
				Me._OPPORTUNITYOpportunityField2 = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYOpportunityField3"
	Private _OPPORTUNITYOpportunityField3 As String
	
	<Column(Storage:="_OPPORTUNITYOpportunityField3", Name:="OPPORTUNITY Opportunity Field 3", DbType:="NVarChar(64)")> _
	Public Property OPPORTUNITYOpportunityField3() As String
		Get
			Return Me._OPPORTUNITYOpportunityField3
		End Get
		Set
			If (String.Equals(Me._OPPORTUNITYOpportunityField3, value) = False) Then
				Me._OPPORTUNITYOpportunityField3 = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYOpportunityField4"
	Private _OPPORTUNITYOpportunityField4 As String
	
	<Column(Storage:="_OPPORTUNITYOpportunityField4", Name:="OPPORTUNITY Opportunity Field 4", DbType:="NVarChar(64)")> _
	Public Property OPPORTUNITYOpportunityField4() As String
		Get
			Return Me._OPPORTUNITYOpportunityField4
		End Get
		Set
			If (String.Equals(Me._OPPORTUNITYOpportunityField4, value) = False) Then
				Me._OPPORTUNITYOpportunityField4 = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYOpportunityField5"
	Private _OPPORTUNITYOpportunityField5 As String
	
	<Column(Storage:="_OPPORTUNITYOpportunityField5", Name:="OPPORTUNITY Opportunity Field 5", DbType:="NVarChar(64)")> _
	Public Property OPPORTUNITYOpportunityField5() As String
		Get
			Return Me._OPPORTUNITYOpportunityField5
		End Get
		Set
			If (String.Equals(Me._OPPORTUNITYOpportunityField5, value) = False) Then
				Me._OPPORTUNITYOpportunityField5 = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYOpportunityField6"
	Private _OPPORTUNITYOpportunityField6 As String
	
	<Column(Storage:="_OPPORTUNITYOpportunityField6", Name:="OPPORTUNITY Opportunity Field 6", DbType:="NVarChar(64)")> _
	Public Property OPPORTUNITYOpportunityField6() As String
		Get
			Return Me._OPPORTUNITYOpportunityField6
		End Get
		Set
			If (String.Equals(Me._OPPORTUNITYOpportunityField6, value) = False) Then
				Me._OPPORTUNITYOpportunityField6 = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYOpportunityField7"
	Private _OPPORTUNITYOpportunityField7 As String
	
	<Column(Storage:="_OPPORTUNITYOpportunityField7", Name:="OPPORTUNITY Opportunity Field 7", DbType:="NVarChar(64)")> _
	Public Property OPPORTUNITYOpportunityField7() As String
		Get
			Return Me._OPPORTUNITYOpportunityField7
		End Get
		Set
			If (String.Equals(Me._OPPORTUNITYOpportunityField7, value) = False) Then
				Me._OPPORTUNITYOpportunityField7 = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYOpportunityField8"
	Private _OPPORTUNITYOpportunityField8 As String
	
	<Column(Storage:="_OPPORTUNITYOpportunityField8", Name:="OPPORTUNITY Opportunity Field 8", DbType:="NVarChar(64)")> _
	Public Property OPPORTUNITYOpportunityField8() As String
		Get
			Return Me._OPPORTUNITYOpportunityField8
		End Get
		Set
			If (String.Equals(Me._OPPORTUNITYOpportunityField8, value) = False) Then
				Me._OPPORTUNITYOpportunityField8 = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYOpportunityName"
	Private _OPPORTUNITYOpportunityName As String
	
	<Column(Storage:="_OPPORTUNITYOpportunityName", Name:="OPPORTUNITY Opportunity Name", DbType:="NVarChar(64)")> _
	Public Property OPPORTUNITYOpportunityName() As String
		Get
			Return Me._OPPORTUNITYOpportunityName
		End Get
		Set
			If (String.Equals(Me._OPPORTUNITYOpportunityName, value) = False) Then
				Me._OPPORTUNITYOpportunityName = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYOPPORTUNITYID"
	''' <summary>
	''' Guid is a value type mapped to UniqueIdentifier NOT NULL. An unloaded object starts with the
	''' default Guid rather than Nothing.
	''' </summary>
	Private _OPPORTUNITYOPPORTUNITYID As System.Guid
	
	<Column(Storage:="_OPPORTUNITYOPPORTUNITYID", Name:="OPPORTUNITY OPPORTUNITYID", DbType:="UniqueIdentifier NOT NULL")> _
	Public Property OPPORTUNITYOPPORTUNITYID() As System.Guid
		Get
			Return Me._OPPORTUNITYOPPORTUNITYID
		End Get
		Set
			' Guid equality compares all sixteen bytes, so only an identical identifier skips the
			' assignment.
			If ((Me._OPPORTUNITYOPPORTUNITYID = value)  _
						= False) Then
				Me._OPPORTUNITYOPPORTUNITYID = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYPrivateOpportunity"
	''' <summary>
	''' Bit NOT NULL maps to a plain Boolean, which starts as False for objects created in code.
	''' </summary>
	Private _OPPORTUNITYPrivateOpportunity As Boolean
	
	<Column(Storage:="_OPPORTUNITYPrivateOpportunity", Name:="OPPORTUNITY Private Opportunity", DbType:="Bit NOT NULL")> _
	Public Property OPPORTUNITYPrivateOpportunity() As Boolean
		Get
			Return Me._OPPORTUNITYPrivateOpportunity
		End Get
		Set
			If ((Me._OPPORTUNITYPrivateOpportunity = value) = False) Then
				Me._OPPORTUNITYPrivateOpportunity = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYProbabilityOfClose"
	''' <summary>
	''' Byte matches TinyInt's 0 to 255 range, and the setter imposes no narrower limit. A value
	''' outside 0 to 255 fails when converted to Byte, before the setter runs.
	''' </summary>
	Private _OPPORTUNITYProbabilityOfClose As Byte
	
	<Column(Storage:="_OPPORTUNITYProbabilityOfClose", Name:="OPPORTUNITY Probability of Close", DbType:="TinyInt NOT NULL")> _
	Public Property OPPORTUNITYProbabilityOfClose() As Byte
		Get
			Return Me._OPPORTUNITYProbabilityOfClose
		End Get
		Set
			If ((Me._OPPORTUNITYProbabilityOfClose = value) = False) Then
				Me._OPPORTUNITYProbabilityOfClose = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYReason"
	Private _OPPORTUNITYReason As String
	
	<Column(Storage:="_OPPORTUNITYReason", Name:="OPPORTUNITY Reason", DbType:="NVarChar(128)")> _
	Public Property OPPORTUNITYReason() As String
		Get
			Return Me._OPPORTUNITYReason
		End Get
		Set
			If (String.Equals(Me._OPPORTUNITYReason, value) = False) Then
				Me._OPPORTUNITYReason = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYRecordCreator"
	Private _OPPORTUNITYRecordCreator As String
	
	''' <summary>
	''' CanBeNull:=False tells LINQ to SQL the column is NOT NULL. The setter still accepts Nothing,
	''' so the field can hold Nothing in memory.
	''' </summary>
	<Column(Storage:="_OPPORTUNITYRecordCreator", Name:="OPPORTUNITY Record Creator", CanBeNull:=False, DbType:="NVarChar(128) NOT NULL")> _
	Public Property OPPORTUNITYRecordCreator() As String
		Get
			Return Me._OPPORTUNITYRecordCreator
		End Get
		Set
			If (String.Equals(Me._OPPORTUNITYRecordCreator, value) = False) Then
				Me._OPPORTUNITYRecordCreator = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYRecordManager"
	Private _OPPORTUNITYRecordManager As String
	
	''' <summary>
	''' Same mapping and the same in-memory Nothing behaviour as RecordCreator: the attribute marks
	''' the column non-null, but the setter performs no check.
	''' </summary>
	<Column(Storage:="_OPPORTUNITYRecordManager", Name:="OPPORTUNITY Record Manager", CanBeNull:=False, DbType:="NVarChar(128) NOT NULL")> _
	Public Property OPPORTUNITYRecordManager() As String
		Get
			Return Me._OPPORTUNITYRecordManager
		End Get
		Set
			If (String.Equals(Me._OPPORTUNITYRecordManager, value) = False) Then
				Me._OPPORTUNITYRecordManager = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYReferredBy"
	Private _OPPORTUNITYReferredBy As String
	
	<Column(Storage:="_OPPORTUNITYReferredBy", Name:="OPPORTUNITY Referred By", DbType:="NVarChar(64)")> _
	Public Property OPPORTUNITYReferredBy() As String
		Get
			Return Me._OPPORTUNITYReferredBy
		End Get
		Set
			If (String.Equals(Me._OPPORTUNITYReferredBy, value) = False) Then
				Me._OPPORTUNITYReferredBy = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYSTAGEID"
	''' <summary>
	''' Same non-nullable Guid mapping as the opportunity identifier. This class holds only the
	''' identifier value and declares no association to another entity.
	''' </summary>
	Private _OPPORTUNITYSTAGEID As System.Guid
	
	<Column(Storage:="_OPPORTUNITYSTAGEID", Name:="OPPORTUNITY STAGEID", DbType:="UniqueIdentifier NOT NULL")> _
	Public Property OPPORTUNITYSTAGEID() As System.Guid
		Get
			Return Me._OPPORTUNITYSTAGEID
		End Get
		Set
			If ((Me._OPPORTUNITYSTAGEID = value)  _
						= False) Then
				Me._OPPORTUNITYSTAGEID = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYStatus"
	''' <summary>
	''' A TinyInt stored as Byte. No meaning for particular values is defined in this class, so any
	''' of 0 to 255 is kept.
	''' </summary>
	Private _OPPORTUNITYStatus As Byte
	
	<Column(Storage:="_OPPORTUNITYStatus", Name:="OPPORTUNITY Status", DbType:="TinyInt NOT NULL")> _
	Public Property OPPORTUNITYStatus() As Byte
		Get
			Return Me._OPPORTUNITYStatus
		End Get
		Set
			If ((Me._OPPORTUNITYStatus = value) = False) Then
				Me._OPPORTUNITYStatus = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYProductSubtotal"
	''' <summary>
	''' Non-nullable Decimal(17,2), starting at zero for objects created in code. Like the gross
	''' margin, it is not rounded to two places on assignment.
	''' </summary>
	Private _OPPORTUNITYProductSubtotal As Decimal
	
	<Column(Storage:="_OPPORTUNITYProductSubtotal", Name:="OPPORTUNITY Product Subtotal", DbType:="Decimal(17,2) NOT NULL")> _
	Public Property OPPORTUNITYProductSubtotal() As Decimal
		Get
			Return Me._OPPORTUNITYProductSubtotal
		End Get
		Set
			If (Me._OPPORTUNITYProductSubtotal = value) = False Then
				Me._OPPORTUNITYProductSubtotal = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYWeightedTotal"
	''' <summary>
	''' Stored independently. Nothing here derives it from ProductSubtotal or ProbabilityOfClose, so
	''' changing either of those leaves this value as it was.
	''' </summary>
	Private _OPPORTUNITYWeightedTotal As Decimal
	
	<Column(Storage:="_OPPORTUNITYWeightedTotal", Name:="OPPORTUNITY Weighted Total", DbType:="Decimal(17,2) NOT NULL")> _
	Public Property OPPORTUNITYWeightedTotal() As Decimal
		Get
			Return Me._OPPORTUNITYWeightedTotal
		End Get
		Set
			' Decimal comparison as in the gross margin: 250 and 250.00 are equal, so the setter
			' keeps the existing value.
			If (Me._OPPORTUNITYWeightedTotal = value) = False Then
				Me._OPPORTUNITYWeightedTotal = value
			End If
		End Set
	End Property
	
	#End Region
	
	#Region "OPPORTUNITYWhatIsTheirPain"
	Private _OPPORTUNITYWhatIsTheirPain As String
	
	''' <summary>
	''' Also excluded from the concurrency comparison, like the major obstacle column, since both
	''' are NVarChar(MAX).
	''' </summary>
	<Column(Storage:="_OPPORTUNITYWhatIsTheirPain", Name:="OPPORTUNITY What is their pain", UpdateCheck:=UpdateCheck.Never, DbType:="NVarChar(MAX)")> _
	Public Property OPPORTUNITYWhatIsTheirPain() As String
		Get
			Return Me._OPPORTUNITYWhatIsTheirPain
		End Get
		Set
			' Ordinal, null-tolerant comparison as in the other string setters. Whitespace or case
			' changes alone still count as a difference and are assigned.
			If (String.Equals(Me._OPPORTUNITYWhatIsTheirPain, value) = False) Then
				Me._OPPORTUNITYWhatIsTheirPain = value
			End If
		End Set
	End Property
	
	#End Region
End Class
