' Defines the LINQ to SQL row type for dbo.VWX_BI_OpportunityView_Full, pairing each private field
' with a public property through Column attributes so a DataContext query yields one instance per
' row. Period labels, company, industry, status, user and address fields are text; GrossMargin and
' Amount are Money mapped to Decimal, and Count is Int mapped to Integer. No column is declared
' NOT NULL, so each non-string value is a Nullable type and may be Nothing. With no primary key
' column the type can be queried but its changes cannot be submitted back through the DataContext.
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.VWX_BI_OpportunityView_Full")> _
Public Class VWX_BI_OpportunityView_Full
	''' <summary>
	''' The period labels are NVarChar(64) text, so a range filter on them is a string comparison;
	''' CalendarDate is the typed date for date ranges.
	''' </summary>
	Private _Year As String

	Private _Quarter As String

	Private _Month As String

	Private _CalendarDate As Nullable(Of DateTime)

	Private _CompanyName As String

	Private _IndustryName As String

	Private _Status As String

	Private _UserName As String

	''' <summary>
	''' Postal code is kept as a String, so leading zeros and letters are preserved; nothing in this
	''' class parses it as a number.
	''' </summary>
	Private _ZipOrPostalCode As String

	Private _City As String

	Private _StateOrProvince As String

	Private _CountryName As String

	''' <summary>
	''' GrossMargin and Amount are held as Decimal, which keeps Money values exact without the
	''' binary rounding a Double would introduce.
	''' </summary>
	Private _GrossMargin As Nullable(Of Decimal)

	''' <summary>
	''' Count is a 32-bit Integer here, unlike the Long Count of the history mapping, so it cannot
	''' hold values above 2,147,483,647.
	''' </summary>
	Private _Count As Nullable(Of Integer)

	Private _Amount As Nullable(Of Decimal)

	''' <summary>
	''' LINQ to SQL needs this public parameterless constructor to instantiate the class for each
	''' result row.
	''' </summary>
	Public Sub New()
	End Sub

	''' <summary>
	''' Storage points LINQ to SQL at _Year, so loading from the database sets the field without
	''' running this setter.
	''' </summary>
	<Column(Storage:="_Year", DbType:="NVarChar(64)")> _
	Public Property Year As String
		Get
			Return Me._Year
		End Get
		Set(ByVal value As String)
			' Ordinal, null-safe comparison: Nothing equals Nothing, and "a" differs from "A", so
			' a change in letter case alone is still assigned.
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
			' Nullable Equals compares HasValue first, then the dates, so a change from Nothing to
			' a date, or between two different dates, is stored.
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

	<Column(Storage:="_IndustryName", DbType:="NVarChar(255)")> _
	Public Property IndustryName As String
		Get
			Return Me._IndustryName
		End Get
		Set(ByVal value As String)
			If String.Equals(Me._IndustryName, value) = False Then
				Me._IndustryName = value
			End If
		End Set
	End Property

	<Column(Storage:="_Status", DbType:="NVarChar(255)")> _
	Public Property Status As String
		Get
			Return Me._Status
		End Get
		Set(ByVal value As String)
			If String.Equals(Me._Status, value) = False Then
				Me._Status = value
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

	<Column(Storage:="_ZipOrPostalCode", DbType:="NVarChar(255)")> _
	Public Property ZipOrPostalCode As String
		Get
			Return Me._ZipOrPostalCode
		End Get
		Set(ByVal value As String)
			If String.Equals(Me._ZipOrPostalCode, value) = False Then
				Me._ZipOrPostalCode = value
			End If
		End Set
	End Property

	<Column(Storage:="_City", DbType:="NVarChar(255)")> _
	Public Property City As String
		Get
			Return Me._City
		End Get
		Set(ByVal value As String)
			If String.Equals(Me._City, value) = False Then
				Me._City = value
			End If
		End Set
	End Property

	<Column(Storage:="_StateOrProvince", DbType:="NVarChar(255)")> _
	Public Property StateOrProvince As String
		Get
			Return Me._StateOrProvince
		End Get
		Set(ByVal value As String)
			If String.Equals(Me._StateOrProvince, value) = False Then
				Me._StateOrProvince = value
			End If
		End Set
	End Property

	<Column(Storage:="_CountryName", DbType:="NVarChar(255)")> _
	Public Property CountryName As String
		Get
			Return Me._CountryName
		End Get
		Set(ByVal value As String)
			If String.Equals(Me._CountryName, value) = False Then
				Me._CountryName = value
			End If
		End Set
	End Property

	''' <summary>
	''' The Money column is read into Decimal; the setter accepts any Decimal, with no check on its
	''' scale or range.
	''' </summary>
	<Column(Storage:="_GrossMargin", DbType:="Money")> _
	Public Property GrossMargin As Nullable(Of Decimal)
		Get
			Return Me._GrossMargin
		End Get
		Set(ByVal value As Nullable(Of Decimal))
			' Decimal equality ignores trailing zeros: 12.50 and 12.5 compare equal, so setting
			' one over the other skips the assignment.
			If Me._GrossMargin.Equals(value) = False Then
				Me._GrossMargin = value
			End If
		End Set
	End Property

	<Column(Storage:="_Count", DbType:="Int")> _
	Public Property Count As Nullable(Of Integer)
		Get
			Return Me._Count
		End Get
		Set(ByVal value As Nullable(Of Integer))
			If Me._Count.Equals(value) = False Then
				Me._Count = value
			End If
		End Set
	End Property

	<Column(Storage:="_Amount", DbType:="Money")> _
	Public Property Amount As Nullable(Of Decimal)
		Get
			Return Me._Amount
		End Get
		Set(ByVal value As Nullable(Of Decimal))
			If Me._Amount.Equals(value) = False Then
				Me._Amount = value
			End If
		End Set
	End Property

End Class
