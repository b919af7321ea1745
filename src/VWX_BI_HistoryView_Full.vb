' Maps each row of dbo.VWX_BI_HistoryView_Full to an object through LINQ to SQL attributes, so a
' DataContext query returns one instance of this class per row. Every column is nullable in the
' mapping: text columns become String, numeric and date columns become Nullable types, and a
' database NULL arrives as Nothing. LINQ to SQL fills the private fields named in each Storage
' argument directly, and the public properties read and write those same fields. No column is
' marked as primary key, so LINQ to SQL can query the type but cannot submit inserts, updates or
' deletes for it.
Imports System.Data.Linq.Mapping

''' <summary>
''' The Table name must match the database object exactly, including the dbo schema, or the
''' generated SQL selects from an object that does not exist.
''' </summary>
<Table(Name:="dbo.VWX_BI_HistoryView_Full")> _
Public Class VWX_BI_HistoryView_Full
	''' <summary>
	''' Year, Quarter and Month are held as NVarChar(64) text, so filtering or ordering by them
	''' compares strings, not numbers.
	''' </summary>
	Private _Year As String

	Private _Quarter As String

	Private _Month As String

	''' <summary>
	''' CalendarDate is the typed date of the row; Nothing stands for a NULL in the database.
	''' </summary>
	Private _CalendarDate As Nullable(Of DateTime)

	Private _CompanyName As String

	Private _OpportunityName As String

	Private _HistoryTypeName As String

	Private _HistoryTypeGroupName As String

	Private _HistoryTypeSuperGroupName As String

	Private _ContactName As String

	Private _GroupName As String

	Private _UserName As String

	''' <summary>
	''' Count and Minutes map BigInt to Long, and Hours maps Float to Double; the class derives none
	''' of them from the others.
	''' </summary>
	Private _Count As Nullable(Of Long)

	Private _Minutes As Nullable(Of Long)

	Private _Hours As Nullable(Of Double)

	''' <summary>
	''' LINQ to SQL uses this parameterless constructor to create an instance before filling its
	''' fields from a row, so it must stay public and parameterless.
	''' </summary>
	Public Sub New()
	End Sub

	''' <summary>
	''' Storage names the field that LINQ to SQL assigns directly when reading rows, bypassing this
	''' setter; renaming _Year without changing the string breaks the mapping at run time.
	''' </summary>
	<Column(Storage:="_Year", DbType:="NVarChar(64)")> _
	Public Property Year As String
		Get
			Return Me._Year
		End Get
		Set(ByVal value As String)
			' String.Equals compares ordinally and treats two Nothing values as equal, so setting
			' the same text or Nothing again skips the assignment; no change notification is
			' raised either way.
			If String.Equals(Me._Year, value) = False Then
				Me._Year = value
			End If
		End Set
	End Property

	<Column(Storage:="_Quarter", DbType:="NVarChar(64)")> _
	Public Property Quarter As String
		Get
			Return Me._Quarter
		End Get
		Set(ByVal value As String)
			If String.Equals(Me._Quarter, value) = False Then
				Me._Quarter = value
			End If
		End Set
	End Property

	<Column(Storage:="_Month", DbType:="NVarChar(64)")> _
	Public Property Month As String
		Get
			Return Me._Month
		End Get
		Set(ByVal value As String)
			If String.Equals(Me._Month, value) = False Then
				Me._Month = value
			End If
		End Set
	End Property

	<Column(Storage:="_CalendarDate", DbType:="DateTime")> _
	Public Property CalendarDate As Nullable(Of DateTime)
		Get
			Return Me._CalendarDate
		End Get
		Set(ByVal value As Nullable(Of DateTime))
			' Nullable Equals treats two empty values as equal and an empty value as unequal to
			' any date, so both Nothing to a date and a date to Nothing are assigned.
			If Me._CalendarDate.Equals(value) = False Then
				Me._CalendarDate = value
			End If
		End Set
	End Property

	<Column(Storage:="_CompanyName", DbType:="NVarChar(255)")> _
	Public Property CompanyName As String
		Get
			Return Me._CompanyName
		End Get
		Set(ByVal value As String)
			If String.Equals(Me._CompanyName, value) = False Then
				Me._CompanyName = value
			End If
		End Set
	End Property

	<Column(Storage:="_OpportunityName", DbType:="NVarChar(255)")> _
	Public Property OpportunityName As String
		Get
			Return Me._OpportunityName
		End Get
		Set(ByVal value As String)
			If String.Equals(Me._OpportunityName, value) = False Then
				Me._OpportunityName = value
			End If
		End Set
	End Property

	<Column(Storage:="_HistoryTypeName", DbType:="NVarChar(255)")> _
	Public Property HistoryTypeName As String
		Get
			Return Me._HistoryTypeName
		End Get
		Set(ByVal value As String)
			If String.Equals(Me._HistoryTypeName, value) = False Then
				Me._HistoryTypeName = value
			End If
		End Set
	End Property

	<Column(Storage:="_HistoryTypeGroupName", DbType:="NVarChar(255)")> _
	Public Property HistoryTypeGroupName As String
		Get
			Return Me._HistoryTypeGroupName
		End Get
		Set(ByVal value As String)
			If String.Equals(Me._HistoryTypeGroupName, value) = False Then
				Me._HistoryTypeGroupName = value
			End If
		End Set
	End Property

	<Column(Storage:="_HistoryTypeSuperGroupName", DbType:="NVarChar(255)")> _
	Public Property HistoryTypeSuperGroupName As String
		Get
			Return Me._HistoryTypeSuperGroupName
		End Get
		Set(ByVal value As String)
			If String.Equals(Me._HistoryTypeSuperGroupName, value) = False Then
				Me._HistoryTypeSuperGroupName = value
			End If
		End Set
	End Property

	<Column(Storage:="_ContactName", DbType:="NVarChar(255)")> _
	Public Property ContactName As String
		Get
			Return Me._ContactName
		End Get
		Set(ByVal value As String)
			If String.Equals(Me._ContactName, value) = False Then
				Me._ContactName = value
			End If
		End Set
	End Property

	<Column(Storage:="_GroupName", DbType:="NVarChar(255)")> _
	Public Property GroupName As String
		Get
			Return Me._GroupName
		End Get
		Set(ByVal value As String)
			If String.Equals(Me._GroupName, value) = False Then
				Me._GroupName = value
			End If
		End Set
	End Property

	<Column(Storage:="_UserName", DbType:="NVarChar(255)")> _
	Public Property UserName As String
		Get
			Return Me._UserName
		End Get
		Set(ByVal value As String)
			If String.Equals(Me._UserName, value) = False Then
				Me._UserName = value
			End If
		End Set
	End Property

	''' <summary>
	''' Count is BigInt here and maps to Long, while the opportunity mapping uses Int and Integer
	''' for its Count, so code combining the two must convert.
	''' </summary>
	<Column(Storage:="_Count", DbType:="BigInt")> _
	Public Property Count As Nullable(Of Long)
		Get
			Return Me._Count
		End Get
		Set(ByVal value As Nullable(Of Long))
			If Me._Count.Equals(value) = False Then
				Me._Count = value
			End If
		End Set
	End Property

	<Column(Storage:="_Minutes", DbType:="BigInt")> _
	Public Property Minutes As Nullable(Of Long)
		Get
			Return Me._Minutes
		End Get
		Set(ByVal value As Nullable(Of Long))
			If Me._Minutes.Equals(value) = False Then
				Me._Minutes = value
			End If
		End Set
	End Property

	''' <summary>
	''' Float maps to Double, so Hours can carry binary rounding; compare it with a tolerance rather
	''' than exact equality.
	''' </summary>
	<Column(Storage:="_Hours", DbType:="Float")> _
	Public Property Hours As Nullable(Of Double)
		Get
			Return Me._Hours
		End Get
		Set(ByVal value As Nullable(Of Double))
			' The comparison is exact: a value that differs from the stored one only in its last
			' bit still counts as different and is assigned.
			If Me._Hours.Equals(value) = False Then
				Me._Hours = value
			End If
		End Set
	End Property

End Class
