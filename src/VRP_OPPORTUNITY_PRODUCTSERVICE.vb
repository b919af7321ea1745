' Maps rows of dbo.VRP_OPPORTUNITY_PRODUCTSERVICE to objects for LINQ to SQL, with one property
' per column. LINQ to SQL builds each object with the empty constructor and fills the private
' fields directly through each column's Storage setting. Code that sets properties afterwards goes
' through setters that assign only when the new value differs from the stored one. Nothing here
' computes a value: every price, cost, discount, quantity and subtotal is exactly what the row
' held. No state is shared between instances, and no call order is required.
Imports System.Data.Linq.Mapping
''' <summary>
''' No column carries IsPrimaryKey, so LINQ to SQL can query this table through the class but
''' refuses to insert, update or delete through it.
''' </summary>
<Table(Name:="dbo.VRP_OPPORTUNITY_PRODUCTSERVICE")> _
Public Class VRP_OPPORTUNITY_PRODUCTSERVICE
	''' <summary>
	''' Each private field is named by a Storage setting below. LINQ to SQL writes these fields
	''' directly when loading a row, so logic added to a setter would not run during loading.
	''' </summary>
	Private _OPPORTUNITYPRODUCTSERVICEOPPORTUNITYID As Guid

	Private _PRODUCTSERVICEAdjustedPrice As Decimal

	Private _PRODUCTSERVICECost As Decimal

	''' <summary>
	''' Until a row fills it, this holds DateTime.MinValue, which lies before the earliest value SQL
	''' Server's datetime type accepts.
	''' </summary>
	Private _PRODUCTSERVICECreateDate As DateTime

	Private _PRODUCTSERVICEDiscount As Decimal

	Private _PRODUCTSERVICEDiscountType As String

	Private _PRODUCTSERVICEEditDate As Nullable(Of DateTime)

	Private _PRODUCTSERVICEItem_ As String

	Private _PRODUCTSERVICELastEditedBy As String

	Private _PRODUCTSERVICEName As String

	Private _PRODUCTSERVICEPrice As Decimal

	Private _PRODUCTSERVICEPRODUCTID As Nullable(Of Guid)

	Private _PRODUCTSERVICEPRODUCTSERVICEID As Guid

	Private _PRODUCTSERVICEQuantity As Decimal

	Private _PRODUCTSERVICERecordCreator As String

	Private _PRODUCTSERVICESubtotal As Decimal

	Private _PRODUCTSERVICEType As String

	''' <summary>
	''' LINQ to SQL needs a public parameterless constructor to materialize rows, so this must stay
	''' even though it is empty.
	''' </summary>
	Public Sub New()
	End Sub
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY PRODUCTSERVICE OPPORTUNITYID", Storage:="_OPPORTUNITYPRODUCTSERVICEOPPORTUNITYID", DbType:="UniqueIdentifier NOT NULL")> _
	Public Property OPPORTUNITYPRODUCTSERVICEOPPORTUNITYID() As Guid
		Get
			Return Me._OPPORTUNITYPRODUCTSERVICEOPPORTUNITYID
		End Get
		Set(value As Guid)
			' The Guid = operator compares all 16 bytes. An equal value leaves the field
			' untouched, so assigning the same identifier twice does nothing.
			If ((Me._OPPORTUNITYPRODUCTSERVICEOPPORTUNITYID = value) = False) Then
				Me._OPPORTUNITYPRODUCTSERVICEOPPORTUNITYID = value
			End If
		End Set
	End Property

	''' <summary>
	''' Decimal(23,8) leaves 15 digits before the point and 8 after, so 1234567.12345678 fits. A
	''' .NET Decimal can carry more places than the column keeps.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT SERVICE Adjusted Price", Storage:="_PRODUCTSERVICEAdjustedPrice", DbType:="Decimal(23,8) NOT NULL")> _
	Public Property PRODUCTSERVICEAdjustedPrice() As Decimal
		Get
			Return Me._PRODUCTSERVICEAdjustedPrice
		End Get
		Set(value As Decimal)
			If (Me._PRODUCTSERVICEAdjustedPrice = value) = False Then
				Me._PRODUCTSERVICEAdjustedPrice = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT SERVICE Cost", Storage:="_PRODUCTSERVICECost", DbType:="Decimal(23,8) NOT NULL")> _
	Public Property PRODUCTSERVICECost() As Decimal
		Get
			Return Me._PRODUCTSERVICECost
		End Get
		Set(value As Decimal)
			If (Me._PRODUCTSERVICECost = value) = False Then
				Me._PRODUCTSERVICECost = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT SERVICE Create Date", Storage:="_PRODUCTSERVICECreateDate", DbType:="DateTime NOT NULL")> _
	Public Property PRODUCTSERVICECreateDate() As DateTime
		Get
			Return Me._PRODUCTSERVICECreateDate
		End Get
		Set(value As DateTime)
			If (Me._PRODUCTSERVICECreateDate = value) = False Then
				Me._PRODUCTSERVICECreateDate = value
			End If
		End Set
	End Property

	''' <summary>
	''' Decimal(19,10) allows only 9 digits before the point and 10 after, so 0.15 fits but
	''' 1000000000 does not.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT SERVICE Discount", Storage:="_PRODUCTSERVICEDiscount", DbType:="Decimal(19,10) NOT NULL")> _
	Public Property PRODUCTSERVICEDiscount() As Decimal
		Get
			Return Me._PRODUCTSERVICEDiscount
		End Get
		Set(value As Decimal)
			If (Me._PRODUCTSERVICEDiscount = value) = False Then
				Me._PRODUCTSERVICEDiscount = value
			End If
		End Set
	End Property

	''' <summary>
	''' Strings default to nullable in LINQ to SQL, so CanBeNull:=False is what marks this NOT NULL
	''' column as non-nullable to the mapper.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT SERVICE Discount Type", Storage:="_PRODUCTSERVICEDiscountType", DbType:="NVarChar(10) NOT NULL", CanBeNull:=False)> _
	Public Property PRODUCTSERVICEDiscountType() As String
		Get
			Return Me._PRODUCTSERVICEDiscountType
		End Get
		Set(value As String)
			' The shared String.Equals treats two Nothing values as equal and compares ordinally,
			' so "Pct" replacing "pct" counts as a change and is stored.
			If (String.Equals(Me._PRODUCTSERVICEDiscountType, value) = False) Then
				Me._PRODUCTSERVICEDiscountType = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT SERVICE Edit Date", Storage:="_PRODUCTSERVICEEditDate", DbType:="DateTime")> _
	Public Property PRODUCTSERVICEEditDate() As Nullable(Of DateTime)
		Get
			Return Me._PRODUCTSERVICEEditDate
		End Get
		Set(value As Nullable(Of DateTime))
			' Nullable.Equals returns True when both sides lack a value. Setting Nothing over
			' Nothing is skipped, while Nothing over any date is stored.
			If (Me._PRODUCTSERVICEEditDate.Equals(value) = False) Then
				Me._PRODUCTSERVICEEditDate = value
			End If
		End Set
	End Property

	''' <summary>
	''' The column name contains a space and "#", so the Name setting supplies the exact text the
	''' SQL must use.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT SERVICE Item #", Storage:="_PRODUCTSERVICEItem_", DbType:="NVarChar(64)")> _
	Public Property PRODUCTSERVICEItem_() As String
		Get
			Return Me._PRODUCTSERVICEItem_
		End Get
		Set(value As String)
			If (String.Equals(Me._PRODUCTSERVICEItem_, value) = False) Then
				Me._PRODUCTSERVICEItem_ = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT SERVICE Last Edited By", Storage:="_PRODUCTSERVICELastEditedBy", DbType:="NVarChar(128)")> _
	Public Property PRODUCTSERVICELastEditedBy() As String
		Get
			Return Me._PRODUCTSERVICELastEditedBy
		End Get
		Set(value As String)
			If (String.Equals(Me._PRODUCTSERVICELastEditedBy, value) = False) Then
				Me._PRODUCTSERVICELastEditedBy = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT SERVICE Name", Storage:="_PRODUCTSERVICEName", DbType:="NVarChar(256)")> _
	Public Property PRODUCTSERVICEName() As String
		Get
			Return Me._PRODUCTSERVICEName
		End Get
		Set(value As String)
			If (String.Equals(Me._PRODUCTSERVICEName, value) = False) Then
				Me._PRODUCTSERVICEName = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT SERVICE Price", Storage:="_PRODUCTSERVICEPrice", DbType:="Decimal(23,8) NOT NULL")> _
	Public Property PRODUCTSERVICEPrice() As Decimal
		Get
			Return Me._PRODUCTSERVICEPrice
		End Get
		Set(value As Decimal)
			If (Me._PRODUCTSERVICEPrice = value) = False Then
				Me._PRODUCTSERVICEPrice = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCTSERVICE PRODUCTID", Storage:="_PRODUCTSERVICEPRODUCTID", DbType:="UniqueIdentifier")> _
	Public Property PRODUCTSERVICEPRODUCTID() As Nullable(Of Guid)
		Get
			Return Me._PRODUCTSERVICEPRODUCTID
		End Get
		Set(value As Nullable(Of Guid))
			If (Me._PRODUCTSERVICEPRODUCTID.Equals(value) = False) Then
				Me._PRODUCTSERVICEPRODUCTID = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCTSERVICE PRODUCTSERVICEID", Storage:="_PRODUCTSERVICEPRODUCTSERVICEID", DbType:="UniqueIdentifier NOT NULL")> _
	Public Property PRODUCTSERVICEPRODUCTSERVICEID() As Guid
		Get
			Return Me._PRODUCTSERVICEPRODUCTSERVICEID
		End Get
		Set(value As Guid)
			If ((Me._PRODUCTSERVICEPRODUCTSERVICEID = value) = False) Then
				Me._PRODUCTSERVICEPRODUCTSERVICEID = value
			End If
		End Set
	End Property

	''' <summary>
	''' Decimal(16,2) keeps only two places after the point, so 2.5 fits but 2.125 has more places
	''' than the column stores.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT SERVICE Quantity", Storage:="_PRODUCTSERVICEQuantity", DbType:="Decimal(16,2) NOT NULL")> _
	Public Property PRODUCTSERVICEQuantity() As Decimal
		Get
			Return Me._PRODUCTSERVICEQuantity
		End Get
		Set(value As Decimal)
			If (Me._PRODUCTSERVICEQuantity = value) = False Then
				Me._PRODUCTSERVICEQuantity = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT SERVICE Record Creator", Storage:="_PRODUCTSERVICERecordCreator", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)> _
	Public Property PRODUCTSERVICERecordCreator() As String
		Get
			Return Me._PRODUCTSERVICERecordCreator
		End Get
		Set(value As String)
			If (String.Equals(Me._PRODUCTSERVICERecordCreator, value) = False) Then
				Me._PRODUCTSERVICERecordCreator = value
			End If
		End Set
	End Property

	''' <summary>
	''' Subtotal is read as stored, not derived from Price, Quantity or Discount here. Changing
	''' Quantity on an object leaves this value as it was.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT SERVICE Subtotal", Storage:="_PRODUCTSERVICESubtotal", DbType:="Decimal(23,8) NOT NULL")> _
	Public Property PRODUCTSERVICESubtotal() As Decimal
		Get
			Return Me._PRODUCTSERVICESubtotal
		End Get
		Set(value As Decimal)
			If (Me._PRODUCTSERVICESubtotal = value) = False Then
				Me._PRODUCTSERVICESubtotal = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT SERVICE Type", Storage:="_PRODUCTSERVICEType", DbType:="NVarChar(128)")> _
	Public Property PRODUCTSERVICEType() As String
		Get
			Return Me._PRODUCTSERVICEType
		End Get
		Set(value As String)
			If (String.Equals(Me._PRODUCTSERVICEType, value) = False) Then
				Me._PRODUCTSERVICEType = value
			End If
		End Set
	End Property

End Class
