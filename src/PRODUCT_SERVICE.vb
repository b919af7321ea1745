''' <summary>
''' Maps rows of dbo.PRODUCT_SERVICE to LINQ to SQL objects, each a priced line with a name, item
''' code and type, quantity, unit cost, unit price, discount figures and an extended amount, plus
''' creation and edit stamps. PRODUCTID is a nullable Guid, so a row may carry no product link. The
''' properties only hold values: none computes EXTENDED_AMT, DISCOUNT_PRICE or UNIT_DISCOUNT from
''' the others, so callers must keep those figures consistent. A DataContext fills the Storage
''' fields directly when loading.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.PRODUCT_SERVICE")>  _
Public Class PRODUCT_SERVICE
	
	Private _PRODUCTSERVICEID As System.Guid
	
	Private _DISCOUNT_PRICE As Decimal
	
	Private _UNIT_COST As Decimal
	
	Private _CREATE_DATE As Date
	
	Private _UNIT_DISCOUNT As Decimal
	
	Private _DISCOUNT_TYPE As String
	
	Private _EDIT_DATE As System.Nullable(Of Date)
	
	Private _ITEM_CODE As String
	
	Private _LAST_EDITED_BY As String
	
	Private _NAME As String
	
	Private _UNIT_PRICE As Decimal
	
	Private _PRODUCTID As System.Nullable(Of System.Guid)
	
	Private _QUANTITY As Decimal
	
	Private _RECORD_CREATOR As String
	
	Private _EXTENDED_AMT As Decimal
	
	Private _ITEM_TYPE As String
	
	''' <summary>
	''' Fields start at their type defaults: strings and Nullable fields are Nothing and the Decimal
	''' fields are zero.
	''' </summary>
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRODUCTSERVICEID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property PRODUCTSERVICEID() As System.Guid
		Get
			Return Me._PRODUCTSERVICEID
		End Get
		Set
			If ((Me._PRODUCTSERVICEID = value)  _
						= false) Then
				Me._PRODUCTSERVICEID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Decimal(23,8) gives 15 integer digits and 8 decimal places, wider than the (19,4) money
	''' columns of PRODUCT; values are not rounded to that scale here.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DISCOUNT_PRICE", DbType:="Decimal(23,8) NOT NULL")>  _
	Public Property DISCOUNT_PRICE() As Decimal
		Get
			Return Me._DISCOUNT_PRICE
		End Get
		Set
			If ((Me._DISCOUNT_PRICE = value)  _
						= false) Then
				Me._DISCOUNT_PRICE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UNIT_COST", DbType:="Decimal(23,8) NOT NULL")>  _
	Public Property UNIT_COST() As Decimal
		Get
			Return Me._UNIT_COST
		End Get
		Set
			If ((Me._UNIT_COST = value)  _
						= false) Then
				Me._UNIT_COST = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime NOT NULL")>  _
	Public Property CREATE_DATE() As Date
		Get
			Return Me._CREATE_DATE
		End Get
		Set
			If ((Me._CREATE_DATE = value)  _
						= false) Then
				Me._CREATE_DATE = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Decimal(19,10) leaves 9 integer digits and 10 decimal places, so a discount such as
	''' 0.0833333333 fits the column without rounding.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UNIT_DISCOUNT", DbType:="Decimal(19,10) NOT NULL")>  _
	Public Property UNIT_DISCOUNT() As Decimal
		Get
			Return Me._UNIT_DISCOUNT
		End Get
		Set
			If ((Me._UNIT_DISCOUNT = value)  _
						= false) Then
				Me._UNIT_DISCOUNT = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' NVarChar(10) with CanBeNull:=false; the setter limits neither which strings are accepted nor
	''' their length.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DISCOUNT_TYPE", DbType:="NVarChar(10) NOT NULL", CanBeNull:=false)>  _
	Public Property DISCOUNT_TYPE() As String
		Get
			Return Me._DISCOUNT_TYPE
		End Get
		Set
			If (String.Equals(Me._DISCOUNT_TYPE, value) = false) Then
				Me._DISCOUNT_TYPE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDIT_DATE", DbType:="DateTime")>  _
	Public Property EDIT_DATE() As System.Nullable(Of Date)
		Get
			Return Me._EDIT_DATE
		End Get
		Set
			If (_EDIT_DATE.Equals(value) = false) Then
				Me._EDIT_DATE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ITEM_CODE", DbType:="NVarChar(64)")>  _
	Public Property ITEM_CODE() As String
		Get
			Return Me._ITEM_CODE
		End Get
		Set
			If (String.Equals(Me._ITEM_CODE, value) = false) Then
				Me._ITEM_CODE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_EDITED_BY", DbType:="NVarChar(128)")>  _
	Public Property LAST_EDITED_BY() As String
		Get
			Return Me._LAST_EDITED_BY
		End Get
		Set
			If (String.Equals(Me._LAST_EDITED_BY, value) = false) Then
				Me._LAST_EDITED_BY = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(256)")>  _
	Public Property NAME() As String
		Get
			Return Me._NAME
		End Get
		Set
			If (String.Equals(Me._NAME, value) = false) Then
				Me._NAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UNIT_PRICE", DbType:="Decimal(23,8) NOT NULL")>  _
	Public Property UNIT_PRICE() As Decimal
		Get
			Return Me._UNIT_PRICE
		End Get
		Set
			If ((Me._UNIT_PRICE = value)  _
						= false) Then
				Me._UNIT_PRICE = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Nothing here means the column is NULL. The Nullable Equals compares HasValue first, so
	''' moving from Nothing to a Guid or back is stored, and two Nothing values are skipped.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRODUCTID", DbType:="UniqueIdentifier")>  _
	Public Property PRODUCTID() As System.Nullable(Of System.Guid)
		Get
			Return Me._PRODUCTID
		End Get
		Set
			If (_PRODUCTID.Equals(value) = false) Then
				Me._PRODUCTID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Decimal(16,2) keeps two decimal places and 14 integer digits, so a quantity of 2.5 is valid.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_QUANTITY", DbType:="Decimal(16,2) NOT NULL")>  _
	Public Property QUANTITY() As Decimal
		Get
			Return Me._QUANTITY
		End Get
		Set
			' Scale is ignored by Decimal equality: assigning 3 after 3.00 is skipped and the
			' field keeps 3.00.
			If ((Me._QUANTITY = value)  _
						= false) Then
				Me._QUANTITY = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORD_CREATOR", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)>  _
	Public Property RECORD_CREATOR() As String
		Get
			Return Me._RECORD_CREATOR
		End Get
		Set
			If (String.Equals(Me._RECORD_CREATOR, value) = false) Then
				Me._RECORD_CREATOR = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Stored as given: with QUANTITY 2 and UNIT_PRICE 10, nothing here sets this to 20, so whoever
	''' assigns the prices must assign this too.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EXTENDED_AMT", DbType:="Decimal(23,8) NOT NULL")>  _
	Public Property EXTENDED_AMT() As Decimal
		Get
			Return Me._EXTENDED_AMT
		End Get
		Set
			If ((Me._EXTENDED_AMT = value)  _
						= false) Then
				Me._EXTENDED_AMT = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ITEM_TYPE", DbType:="NVarChar(128)")>  _
	Public Property ITEM_TYPE() As String
		Get
			Return Me._ITEM_TYPE
		End Get
		Set
			If (String.Equals(Me._ITEM_TYPE, value) = false) Then
				Me._ITEM_TYPE = value
			End If
		End Set
	End Property
End Class
