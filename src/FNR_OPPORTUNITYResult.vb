' Holds one LINQ to SQL result row with thirty-five nullable columns of GUID, date, decimal, byte,
' boolean and string types. Every property pairs a private field with a ColumnAttribute whose
' Storage names that field, so rows can be filled field by field without running any setter. Every
' setter compares the incoming value with the stored one and assigns only when they differ; the
' class does no validation, conversion or change notification. Three string properties map to
' database column names containing spaces through the Name argument, and the DbType arguments
' describe the database side only.
Imports System.Data.Linq

Public Class FNR_OPPORTUNITYResult

	
	''' <summary>
	''' Value-type columns are wrapped in Nullable so a database NULL can be held as Nothing instead
	''' of failing to convert into Guid, Date or Decimal.
	''' </summary>
	Private _OPPORTUNITYID As Nullable(Of System.Guid)
	
	Private _ACTUAL_CLOSE_DATE As Nullable(Of Date)
	
	Private _Budget As String
	
	Private _COMPETITOR As String
	
	Private _CREATE_DATE As Nullable(Of Date)
	
	Private _CurrentlyUsing As String
	
	Private _DAYS_OPEN As Nullable(Of Integer)
	
	Private _DecisionBasedOn As String
	
	Private _EDIT_DATE As Nullable(Of Date)
	
	Private _ESTIMATED_CLOSE_DATE As Nullable(Of Date)
	
	Private _GROSS_MARGIN As Nullable(Of Decimal)
	
	Private _IMPORT_DATE As Nullable(Of Date)
	
	Private _LAST_EDITED_BY As String
	
	Private _MajorObstacle As String
	
	Private _OPEN_DATE As Nullable(Of Date)
	
	Private _OPPORTUNITY_FIELD_1 As String
	
	Private _OPPORTUNITY_FIELD_2 As Nullable(Of Date)
	
	Private _OPPORTUNITY_FIELD_3 As String
	
	Private _OPPORTUNITY_FIELD_4 As String
	
	Private _OPPORTUNITY_FIELD_5 As String
	
	Private _OPPORTUNITY_FIELD_6 As String
	
	Private _OPPORTUNITY_FIELD_7 As String
	
	Private _OPPORTUNITY_FIELD_8 As String
	
	Private _OPPORTUNITY_NAME As String
	
	Private _IS_PRIVATE As Nullable(Of Boolean)
	
	Private _PROBABILITY_OF_CLOSE As Nullable(Of Byte)
	
	Private _REASON As String
	
	Private _RECORD_CREATOR As String
	
	Private _RECORD_MANAGER As String
	
	Private _REFERRED_BY As String
	
	Private _STAGEID As Nullable(Of System.Guid)
	
	Private _STATUSNUM As Nullable(Of Byte)
	
	Private _TOTAL As Nullable(Of Decimal)
	
	Private _WEIGHTED_TOTAL As Nullable(Of Decimal)
	
	Private _WhatIsTheirPain As String
	
	''' <summary>
	''' The constructor sets nothing, so until the row is filled every Nullable field has no value
	''' and every string field is Nothing.
	''' </summary>
	Public Sub New()
	End Sub
	
	''' <summary>
	''' Storage points at the private field, so LINQ to SQL can write the key directly and bypass
	''' the comparison in the setter below.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPORTUNITYID", DbType:="UniqueIdentifier")>  _
	Public Property OPPORTUNITYID() As Nullable(Of System.Guid)
		Get
			Return Me._OPPORTUNITYID
		End Get
		Set
			' Nullable Equals returns True only when both sides are empty or both hold equal
			' GUIDs, so assigning the same GUID twice leaves the field untouched.
			If (Me._OPPORTUNITYID.Equals(Value) = false) Then
				Me._OPPORTUNITYID = Value
			End If
		End Set
	End Property
	
	''' <summary>
	''' The DateTime database type maps to Nullable(Of Date), and a NULL close date comes back as
	''' Nothing rather than as a default date.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTUAL_CLOSE_DATE", DbType:="DateTime")>  _
	Public Property ACTUAL_CLOSE_DATE() As Nullable(Of Date)
		Get
			Return Me._ACTUAL_CLOSE_DATE
		End Get
		Set
			If (Me._ACTUAL_CLOSE_DATE.Equals(Value) = false) Then
				Me._ACTUAL_CLOSE_DATE = Value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Budget", DbType:="NVarChar(50)")>  _
	Public Property Budget() As String
		Get
			Return Me._Budget
		End Get
		Set
			' String.Equals compares ordinally and is case-sensitive, so changing "abc" to "ABC"
			' counts as different and is assigned, and Nothing to Nothing is skipped.
			If (String.Equals(Me._Budget, Value) = false) Then
				Me._Budget = Value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPETITOR", DbType:="NVarChar(128)")>  _
	Public Property COMPETITOR() As String
		Get
			Return Me._COMPETITOR
		End Get
		Set
			If (String.Equals(Me._COMPETITOR, Value) = false) Then
				Me._COMPETITOR = Value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime")>  _
	Public Property CREATE_DATE() As Nullable(Of Date)
		Get
			Return Me._CREATE_DATE
		End Get
		Set
			If (Me._CREATE_DATE.Equals(Value) = false) Then
				Me._CREATE_DATE = Value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Name gives the real column name "Currently Using", which contains spaces, while the property
	''' name drops them; renaming this property does not affect the mapping.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CurrentlyUsing", Name:="Currently Using", DbType:="NVarChar(50)")>  _
	Public Property CurrentlyUsing() As String
		Get
			Return Me._CurrentlyUsing
		End Get
		Set
			If (String.Equals(Me._CurrentlyUsing, Value) = false) Then
				Me._CurrentlyUsing = Value
			End If
		End Set
	End Property
	
	''' <summary>
	''' DAYS_OPEN is read as a stored Int column; the class does not work it out from OPEN_DATE or
	''' any other date.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DAYS_OPEN", DbType:="Int")>  _
	Public Property DAYS_OPEN() As Nullable(Of Integer)
		Get
			Return Me._DAYS_OPEN
		End Get
		Set
			If (Me._DAYS_OPEN.Equals(Value) = false) Then
				Me._DAYS_OPEN = Value
			End If
		End Set
	End Property
	
	''' <summary>
	''' The Name argument maps to the spaced column "Decision Based on", and NVarChar(70) is a
	''' database limit the setter does not check.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DecisionBasedOn", Name:="Decision Based on", DbType:="NVarChar(70)")>  _
	Public Property DecisionBasedOn() As String
		Get
			Return Me._DecisionBasedOn
		End Get
		Set
			If (String.Equals(Me._DecisionBasedOn, Value) = false) Then
				Me._DecisionBasedOn = Value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDIT_DATE", DbType:="DateTime")>  _
	Public Property EDIT_DATE() As Nullable(Of Date)
		Get
			Return Me._EDIT_DATE
		End Get
		Set
			If (Me._EDIT_DATE.Equals(Value) = false) Then
				Me._EDIT_DATE = Value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ESTIMATED_CLOSE_DATE", DbType:="DateTime")>  _
	Public Property ESTIMATED_CLOSE_DATE() As Nullable(Of Date)
		Get
			Return Me._ESTIMATED_CLOSE_DATE
		End Get
		Set
			If (Me._ESTIMATED_CLOSE_DATE.Equals(Value) = false) Then
				Me._ESTIMATED_CLOSE_DATE = Value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Decimal(17,2) allows 15 digits before the point and 2 after on the database side; the
	''' property keeps whatever Decimal it is given, so 1234.567 stays 1234.567 in memory.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROSS_MARGIN", DbType:="Decimal(17,2)")>  _
	Public Property GROSS_MARGIN() As Nullable(Of Decimal)
		Get
			Return Me._GROSS_MARGIN
		End Get
		Set
			If (Me._GROSS_MARGIN.Equals(Value) = false) Then
				Me._GROSS_MARGIN = Value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IMPORT_DATE", DbType:="DateTime")>  _
	Public Property IMPORT_DATE() As Nullable(Of Date)
		Get
			Return Me._IMPORT_DATE
		End Get
		Set
			If (Me._IMPORT_DATE.Equals(Value) = false) Then
				Me._IMPORT_DATE = Value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_EDITED_BY", DbType:="NVarChar(128)")>  _
	Public Property LAST_EDITED_BY() As String
		Get
			Return Me._LAST_EDITED_BY
		End Get
		Set
			If (String.Equals(Me._LAST_EDITED_BY, Value) = false) Then
				Me._LAST_EDITED_BY = Value
			End If
		End Set
	End Property
	
	''' <summary>
	''' NVarChar(MAX) has no fixed length, and the spaced column name "Major Obstacle" comes from
	''' the Name argument.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MajorObstacle", Name:="Major Obstacle", DbType:="NVarChar(MAX)")>  _
	Public Property MajorObstacle() As String
		Get
			Return Me._MajorObstacle
		End Get
		Set
			If (String.Equals(Me._MajorObstacle, Value) = false) Then
				Me._MajorObstacle = Value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPEN_DATE", DbType:="DateTime")>  _
	Public Property OPEN_DATE() As Nullable(Of Date)
		Get
			Return Me._OPEN_DATE
		End Get
		Set
			If (Me._OPEN_DATE.Equals(Value) = false) Then
				Me._OPEN_DATE = Value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Unlike the other numbered fields, this column is declared NVarChar(10), the shortest string
	''' column in the row.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPORTUNITY_FIELD_1", DbType:="NVarChar(10)")>  _
	Public Property OPPORTUNITY_FIELD_1() As String
		Get
			Return Me._OPPORTUNITY_FIELD_1
		End Get
		Set
			If (String.Equals(Me._OPPORTUNITY_FIELD_1, Value) = false) Then
				Me._OPPORTUNITY_FIELD_1 = Value
			End If
		End Set
	End Property
	
	''' <summary>
	''' OPPORTUNITY_FIELD_2 is a date column, unlike the other numbered fields, so it needs
	''' Nullable(Of Date) and not String.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPORTUNITY_FIELD_2", DbType:="DateTime")>  _
	Public Property OPPORTUNITY_FIELD_2() As Nullable(Of Date)
		Get
			Return Me._OPPORTUNITY_FIELD_2
		End Get
		Set
			If (Me._OPPORTUNITY_FIELD_2.Equals(Value) = false) Then
				Me._OPPORTUNITY_FIELD_2 = Value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPORTUNITY_FIELD_3", DbType:="NVarChar(64)")>  _
	Public Property OPPORTUNITY_FIELD_3() As String
		Get
			Return Me._OPPORTUNITY_FIELD_3
		End Get
		Set
			If (String.Equals(Me._OPPORTUNITY_FIELD_3, Value) = false) Then
				Me._OPPORTUNITY_FIELD_3 = Value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPORTUNITY_FIELD_4", DbType:="NVarChar(64)")>  _
	Public Property OPPORTUNITY_FIELD_4() As String
		Get
			Return Me._OPPORTUNITY_FIELD_4
		End Get
		Set
			If (String.Equals(Me._OPPORTUNITY_FIELD_4, Value) = false) Then
				Me._OPPORTUNITY_FIELD_4 = Value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPORTUNITY_FIELD_5", DbType:="NVarChar(64)")>  _
	Public Property OPPORTUNITY_FIELD_5() As String
		Get
			Return Me._OPPORTUNITY_FIELD_5
		End Get
		Set
			If (String.Equals(Me._OPPORTUNITY_FIELD_5, Value) = false) Then
				Me._OPPORTUNITY_FIELD_5 = Value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPORTUNITY_FIELD_6", DbType:="NVarChar(64)")>  _
	Public Property OPPORTUNITY_FIELD_6() As String
		Get
			Return Me._OPPORTUNITY_FIELD_6
		End Get
		Set
			If (String.Equals(Me._OPPORTUNITY_FIELD_6, Value) = false) Then
				Me._OPPORTUNITY_FIELD_6 = Value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPORTUNITY_FIELD_7", DbType:="NVarChar(64)")>  _
	Public Property OPPORTUNITY_FIELD_7() As String
		Get
			Return Me._OPPORTUNITY_FIELD_7
		End Get
		Set
			If (String.Equals(Me._OPPORTUNITY_FIELD_7, Value) = false) Then
				Me._OPPORTUNITY_FIELD_7 = Value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPORTUNITY_FIELD_8", DbType:="NVarChar(64)")>  _
	Public Property OPPORTUNITY_FIELD_8() As String
		Get
			Return Me._OPPORTUNITY_FIELD_8
		End Get
		Set
			If (String.Equals(Me._OPPORTUNITY_FIELD_8, Value) = false) Then
				Me._OPPORTUNITY_FIELD_8 = Value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPORTUNITY_NAME", DbType:="NVarChar(64)")>  _
	Public Property OPPORTUNITY_NAME() As String
		Get
			Return Me._OPPORTUNITY_NAME
		End Get
		Set
			If (String.Equals(Me._OPPORTUNITY_NAME, Value) = false) Then
				Me._OPPORTUNITY_NAME = Value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Nullable(Of Boolean) carries three states from the Bit column: True, False, and Nothing for
	''' NULL.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_PRIVATE", DbType:="Bit")>  _
	Public Property IS_PRIVATE() As Nullable(Of Boolean)
		Get
			Return Me._IS_PRIVATE
		End Get
		Set
			If (Me._IS_PRIVATE.Equals(Value) = false) Then
				Me._IS_PRIVATE = Value
			End If
		End Set
	End Property
	
	''' <summary>
	''' TinyInt maps to Byte, so values range from 0 to 255, and a NULL comes back as Nothing.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PROBABILITY_OF_CLOSE", DbType:="TinyInt")>  _
	Public Property PROBABILITY_OF_CLOSE() As Nullable(Of Byte)
		Get
			Return Me._PROBABILITY_OF_CLOSE
		End Get
		Set
			If (Me._PROBABILITY_OF_CLOSE.Equals(Value) = false) Then
				Me._PROBABILITY_OF_CLOSE = Value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REASON", DbType:="NVarChar(128)")>  _
	Public Property REASON() As String
		Get
			Return Me._REASON
		End Get
		Set
			If (String.Equals(Me._REASON, Value) = false) Then
				Me._REASON = Value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORD_CREATOR", DbType:="NVarChar(128)")>  _
	Public Property RECORD_CREATOR() As String
		Get
			Return Me._RECORD_CREATOR
		End Get
		Set
			If (String.Equals(Me._RECORD_CREATOR, Value) = false) Then
				Me._RECORD_CREATOR = Value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORD_MANAGER", DbType:="NVarChar(128)")>  _
	Public Property RECORD_MANAGER() As String
		Get
			Return Me._RECORD_MANAGER
		End Get
		Set
			If (String.Equals(Me._RECORD_MANAGER, Value) = false) Then
				Me._RECORD_MANAGER = Value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REFERRED_BY", DbType:="NVarChar(64)")>  _
	Public Property REFERRED_BY() As String
		Get
			Return Me._REFERRED_BY
		End Get
		Set
			If (String.Equals(Me._REFERRED_BY, Value) = false) Then
				Me._REFERRED_BY = Value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STAGEID", DbType:="UniqueIdentifier")>  _
	Public Property STAGEID() As Nullable(Of System.Guid)
		Get
			Return Me._STAGEID
		End Get
		Set
			If (Me._STAGEID.Equals(Value) = false) Then
				Me._STAGEID = Value
			End If
		End Set
	End Property
	
	''' <summary>
	''' STATUSNUM is a TinyInt held as a Nullable Byte; the class gives no meaning to particular
	''' numbers.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUSNUM", DbType:="TinyInt")>  _
	Public Property STATUSNUM() As Nullable(Of Byte)
		Get
			Return Me._STATUSNUM
		End Get
		Set
			If (Me._STATUSNUM.Equals(Value) = false) Then
				Me._STATUSNUM = Value
			End If
		End Set
	End Property
	
	''' <summary>
	''' TOTAL uses the same Decimal(17,2) type as GROSS_MARGIN, and the class computes nothing
	''' between them or WEIGHTED_TOTAL.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TOTAL", DbType:="Decimal(17,2)")>  _
	Public Property TOTAL() As Nullable(Of Decimal)
		Get
			Return Me._TOTAL
		End Get
		Set
			If (Me._TOTAL.Equals(Value) = false) Then
				Me._TOTAL = Value
			End If
		End Set
	End Property
	
	''' <summary>
	''' WEIGHTED_TOTAL is read from its own column; the class does not combine TOTAL and
	''' PROBABILITY_OF_CLOSE to produce it.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_WEIGHTED_TOTAL", DbType:="Decimal(17,2)")>  _
	Public Property WEIGHTED_TOTAL() As Nullable(Of Decimal)
		Get
			Return Me._WEIGHTED_TOTAL
		End Get
		Set
			If (Me._WEIGHTED_TOTAL.Equals(Value) = false) Then
				Me._WEIGHTED_TOTAL = Value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Name maps this property to the spaced column "What is their pain", an NVarChar(MAX) string
	''' with no fixed length.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_WhatIsTheirPain", Name:="What is their pain", DbType:="NVarChar(MAX)")>  _
	Public Property WhatIsTheirPain() As String
		Get
			Return Me._WhatIsTheirPain
		End Get
		Set
			If (String.Equals(Me._WhatIsTheirPain, Value) = false) Then
				Me._WhatIsTheirPain = Value
			End If
		End Set
	End Property
End Class
