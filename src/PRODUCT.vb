''' <summary>
''' Maps rows of dbo.PRODUCT to LINQ to SQL objects carrying a product's code, name text, type, unit
''' of issue, cost and price, plus creation and edit dates. Each property reads and writes one
''' Storage field that a DataContext fills directly on load, and setters store a value only when it
''' differs from the current one. COST and PRICE are independent here: nothing in the class derives
''' one from the other or compares them.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.PRODUCT")>  _
Public Class PRODUCT
	
	Private _PRODUCTID As System.Guid
	
	Private _CODE As String
	
	Private _COST As Decimal
	
	Private _CREATE_DATE As Date
	
	Private _DESCRIPTION As String
	
	Private _EDIT_DATE As System.Nullable(Of Date)
	
	Private _PRICE As Decimal
	
	Private _PRODUCT1 As String
	
	Private _TYPE As String
	
	Private _UNIT_OF_ISSUE As String
	
	Public Sub New()
		MyBase.New
	End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRODUCTID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property PRODUCTID() As System.Guid
		Get
			Return Me._PRODUCTID
		End Get
		Set
			If ((Me._PRODUCTID = value)  _
						= false) Then
				Me._PRODUCTID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CODE", DbType:="NVarChar(64)")>  _
	Public Property CODE() As String
		Get
			Return Me._CODE
		End Get
		Set
			If (String.Equals(Me._CODE, value) = false) Then
				Me._CODE = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Decimal(19,4) allows 15 integer digits and 4 decimal places; the setter applies neither
	''' limit, so a value such as 1.23456 stays unrounded in the field.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COST", DbType:="Decimal(19,4) NOT NULL")>  _
	Public Property COST() As Decimal
		Get
			Return Me._COST
		End Get
		Set
			' Decimal equality ignores scale: assigning 1.50 over 1.5 compares equal, so the field
			' keeps 1.5 with its one-digit scale.
			If ((Me._COST = value)  _
						= false) Then
				Me._COST = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime NOT NULL")> _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(256)")>  _
	Public Property DESCRIPTION() As String
		Get
			Return Me._DESCRIPTION
		End Get
		Set
			If (String.Equals(Me._DESCRIPTION, value) = false) Then
				Me._DESCRIPTION = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDIT_DATE", DbType:="DateTime")> _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRICE", DbType:="Decimal(19,4) NOT NULL")>  _
	Public Property PRICE() As Decimal
		Get
			Return Me._PRICE
		End Get
		Set
			If ((Me._PRICE = value)  _
						= false) Then
				Me._PRICE = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' The PRODUCT column is bound to PRODUCT1 through Name:=, and CanBeNull:=false marks it as
	''' never NULL for LINQ to SQL, though a new object's field stays Nothing until assigned.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT", Storage:="_PRODUCT1", DbType:="NVarChar(256) NOT NULL", CanBeNull:=false)>  _
	Public Property PRODUCT1() As String
		Get
			Return Me._PRODUCT1
		End Get
		Set
			If (String.Equals(Me._PRODUCT1, value) = false) Then
				Me._PRODUCT1 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPE", DbType:="NVarChar(128)")>  _
	Public Property TYPE() As String
		Get
			Return Me._TYPE
		End Get
		Set
			If (String.Equals(Me._TYPE, value) = false) Then
				Me._TYPE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UNIT_OF_ISSUE", DbType:="NVarChar(32)")> _
	Public Property UNIT_OF_ISSUE() As String
		Get
			Return Me._UNIT_OF_ISSUE
		End Get
		Set
			If (String.Equals(Me._UNIT_OF_ISSUE, value) = false) Then
				Me._UNIT_OF_ISSUE = value
			End If
		End Set
	End Property
End Class
