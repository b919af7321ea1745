' Maps rows of dbo.VRP_PRODUCT to objects for LINQ to SQL, with one property per column. Instances
' come from the empty constructor, and loaded values are written straight into the Storage fields.
' Each setter keeps the current value when the new one is equal. Cost and price are stored values
' only; nothing here derives one from the other.
Imports System.Data.Linq.Mapping

''' <summary>
''' No column is flagged IsPrimaryKey, so LINQ to SQL will read this table but will not insert,
''' update or delete rows through the class.
''' </summary>
<Table(Name:="dbo.VRP_PRODUCT")> _
Public Class VRP_PRODUCT
	Private _PRODUCTCreatedOn As DateTime

	Private _PRODUCTEditedOn As Nullable(Of DateTime)

	Private _PRODUCTProduct As String

	Private _PRODUCTProductCode As String

	Private _PRODUCTProductCost As Decimal

	Private _PRODUCTProductDescription As String

	Private _PRODUCTProductPrice As Decimal

	Private _PRODUCTProductType As String

	Private _PRODUCTPRODUCTID As Guid

	Private _PRODUCTUnitOfIssue As String

	''' <summary>
	''' Required by LINQ to SQL, which creates each entity without arguments before assigning
	''' fields.
	''' </summary>
	Public Sub New()
	End Sub
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT Created On", Storage:="_PRODUCTCreatedOn", DbType:="DateTime NOT NULL")> _
	Public Property PRODUCTCreatedOn() As DateTime
		Get
			Return Me._PRODUCTCreatedOn
		End Get
		Set(value As DateTime)
			If (Me._PRODUCTCreatedOn = value) = False Then
				Me._PRODUCTCreatedOn = value
			End If
		End Set
	End Property

	''' <summary>
	''' The nullable type lets an unedited product load as Nothing. Equals treats two empty values
	''' as equal, so clearing an empty value does nothing.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT Edited On", Storage:="_PRODUCTEditedOn", DbType:="DateTime")> _
	Public Property PRODUCTEditedOn() As Nullable(Of DateTime)
		Get
			Return Me._PRODUCTEditedOn
		End Get
		Set(value As Nullable(Of DateTime))
			If (Me._PRODUCTEditedOn.Equals(value) = False) Then
				Me._PRODUCTEditedOn = value
			End If
		End Set
	End Property

	''' <summary>
	''' CanBeNull:=False tells LINQ to SQL this string column is NOT NULL, since strings are
	''' otherwise taken as nullable.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT Product", Storage:="_PRODUCTProduct", DbType:="NVarChar(256) NOT NULL", CanBeNull:=False)> _
	Public Property PRODUCTProduct() As String
		Get
			Return Me._PRODUCTProduct
		End Get
		Set(value As String)
			If (String.Equals(Me._PRODUCTProduct, value) = False) Then
				Me._PRODUCTProduct = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT Product Code", Storage:="_PRODUCTProductCode", DbType:="NVarChar(64)")> _
	Public Property PRODUCTProductCode() As String
		Get
			Return Me._PRODUCTProductCode
		End Get
		Set(value As String)
			If (String.Equals(Me._PRODUCTProductCode, value) = False) Then
				Me._PRODUCTProductCode = value
			End If
		End Set
	End Property

	''' <summary>
	''' Decimal(19,4) allows 15 digits before the point and 4 after, so 19.99 fits but 0.12345 has
	''' more places than the column keeps. Price uses the same precision.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT Product Cost", Storage:="_PRODUCTProductCost", DbType:="Decimal(19,4) NOT NULL")> _
	Public Property PRODUCTProductCost() As Decimal
		Get
			Return Me._PRODUCTProductCost
		End Get
		Set(value As Decimal)
			If (Me._PRODUCTProductCost = value) = False Then
				Me._PRODUCTProductCost = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT Product Description", Storage:="_PRODUCTProductDescription", DbType:="NVarChar(256)")> _
	Public Property PRODUCTProductDescription() As String
		Get
			Return Me._PRODUCTProductDescription
		End Get
		Set(value As String)
			If (String.Equals(Me._PRODUCTProductDescription, value) = False) Then
				Me._PRODUCTProductDescription = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT Product Price", Storage:="_PRODUCTProductPrice", DbType:="Decimal(19,4) NOT NULL")> _
	Public Property PRODUCTProductPrice() As Decimal
		Get
			Return Me._PRODUCTProductPrice
		End Get
		Set(value As Decimal)
			If (Me._PRODUCTProductPrice = value) = False Then
				Me._PRODUCTProductPrice = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT Product Type", Storage:="_PRODUCTProductType", DbType:="NVarChar(128)")> _
	Public Property PRODUCTProductType() As String
		Get
			Return Me._PRODUCTProductType
		End Get
		Set(value As String)
			If (String.Equals(Me._PRODUCTProductType, value) = False) Then
				Me._PRODUCTProductType = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT PRODUCTID", Storage:="_PRODUCTPRODUCTID", DbType:="UniqueIdentifier NOT NULL")> _
	Public Property PRODUCTPRODUCTID() As Guid
		Get
			Return Me._PRODUCTPRODUCTID
		End Get
		Set(value As Guid)
			If ((Me._PRODUCTPRODUCTID = value) = False) Then
				Me._PRODUCTPRODUCTID = value
			End If
		End Set
	End Property

	''' <summary>
	''' Unit of Issue is the shortest text column here at 32 characters, and it may be Nothing.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT Unit of Issue", Storage:="_PRODUCTUnitOfIssue", DbType:="NVarChar(32)")> _
	Public Property PRODUCTUnitOfIssue() As String
		Get
			Return Me._PRODUCTUnitOfIssue
		End Get
		Set(value As String)
			If (String.Equals(Me._PRODUCTUnitOfIssue, value) = False) Then
				Me._PRODUCTUnitOfIssue = value
			End If
		End Set
	End Property

End Class
