' Maps rows of dbo.VRP_RESOURCE to objects for LINQ to SQL. Each row combines columns prefixed
' ACCESSOR with columns prefixed RESOURCE, and one object exposes both groups. LINQ to SQL builds
' instances with the empty constructor and writes loaded values directly into the private fields
' named by Storage. Setters assign only when the value actually changes. No state is shared
' between instances and no call order matters.
Imports System.Data.Linq.Mapping

''' <summary>
''' Because no column is marked IsPrimaryKey, LINQ to SQL allows queries on this class but throws on
''' any attempt to submit inserts, updates or deletes.
''' </summary>
<Table(Name:="dbo.VRP_RESOURCE")> _
Public Class VRP_RESOURCE
	Private _ACCESSORACCESSORID As Guid

	Private _ACCESSORCreateDate As DateTime

	Private _ACCESSORCREATEUSERID As Guid

	Private _ACCESSOREditDate As Nullable(Of DateTime)

	Private _ACCESSOREDITUSERID As Nullable(Of Guid)

	Private _ACCESSORName As String

	''' <summary>
	''' Statusnum and both Typenum columns are TinyInt NOT NULL mapped to Byte, limiting each to 0
	''' through 255.
	''' </summary>
	Private _ACCESSORStatusnum As Byte

	Private _ACCESSORTypenum As Byte

	Private _RESOURCEDescription As String

	Private _RESOURCERESOURCEID As Guid

	Private _RESOURCETypenum As Byte

	''' <summary>
	''' Must remain: LINQ to SQL constructs entities through a public parameterless constructor.
	''' </summary>
	Public Sub New()
	End Sub
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR ACCESSORID", Storage:="_ACCESSORACCESSORID", DbType:="UniqueIdentifier NOT NULL")> _
	Public Property ACCESSORACCESSORID() As Guid
		Get
			Return Me._ACCESSORACCESSORID
		End Get
		Set(value As Guid)
			If ((Me._ACCESSORACCESSORID = value) = False) Then
				Me._ACCESSORACCESSORID = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR Create Date", Storage:="_ACCESSORCreateDate", DbType:="DateTime NOT NULL")> _
	Public Property ACCESSORCreateDate() As DateTime
		Get
			Return Me._ACCESSORCreateDate
		End Get
		Set(value As DateTime)
			If (Me._ACCESSORCreateDate = value) = False Then
				Me._ACCESSORCreateDate = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR CREATEUSERID", Storage:="_ACCESSORCREATEUSERID", DbType:="UniqueIdentifier NOT NULL")> _
	Public Property ACCESSORCREATEUSERID() As Guid
		Get
			Return Me._ACCESSORCREATEUSERID
		End Get
		Set(value As Guid)
			If ((Me._ACCESSORCREATEUSERID = value) = False) Then
				Me._ACCESSORCREATEUSERID = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR Edit Date", Storage:="_ACCESSOREditDate", DbType:="DateTime")> _
	Public Property ACCESSOREditDate() As Nullable(Of DateTime)
		Get
			Return Me._ACCESSOREditDate
		End Get
		Set(value As Nullable(Of DateTime))
			' Nullable.Equals treats an empty value as equal only to another empty value.
			' Replacing a set date with Nothing is stored, while Nothing over Nothing is skipped.
			If (Me._ACCESSOREditDate.Equals(value) = False) Then
				Me._ACCESSOREditDate = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR EDITUSERID", Storage:="_ACCESSOREDITUSERID", DbType:="UniqueIdentifier")> _
	Public Property ACCESSOREDITUSERID() As Nullable(Of Guid)
		Get
			Return Me._ACCESSOREDITUSERID
		End Get
		Set(value As Nullable(Of Guid))
			If (Me._ACCESSOREDITUSERID.Equals(value) = False) Then
				Me._ACCESSOREDITUSERID = value
			End If
		End Set
	End Property

	''' <summary>
	''' CanBeNull:=False marks this NVarChar(128) column non-nullable for LINQ to SQL. String
	''' properties otherwise default to nullable.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR Name", Storage:="_ACCESSORName", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)> _
	Public Property ACCESSORName() As String
		Get
			Return Me._ACCESSORName
		End Get
		Set(value As String)
			If (String.Equals(Me._ACCESSORName, value) = False) Then
				Me._ACCESSORName = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR Statusnum", Storage:="_ACCESSORStatusnum", DbType:="TinyInt NOT NULL")> _
	Public Property ACCESSORStatusnum() As Byte
		Get
			Return Me._ACCESSORStatusnum
		End Get
		Set(value As Byte)
			If ((Me._ACCESSORStatusnum = value) = False) Then
				Me._ACCESSORStatusnum = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACCESSOR Typenum", Storage:="_ACCESSORTypenum", DbType:="TinyInt NOT NULL")> _
	Public Property ACCESSORTypenum() As Byte
		Get
			Return Me._ACCESSORTypenum
		End Get
		Set(value As Byte)
			If ((Me._ACCESSORTypenum = value) = False) Then
				Me._ACCESSORTypenum = value
			End If
		End Set
	End Property

	''' <summary>
	''' This is the only RESOURCE text column, and unlike ACCESSOR Name it may be Nothing.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="RESOURCE Description", Storage:="_RESOURCEDescription", DbType:="NVarChar(128)")> _
	Public Property RESOURCEDescription() As String
		Get
			Return Me._RESOURCEDescription
		End Get
		Set(value As String)
			If (String.Equals(Me._RESOURCEDescription, value) = False) Then
				Me._RESOURCEDescription = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="RESOURCE RESOURCEID", Storage:="_RESOURCERESOURCEID", DbType:="UniqueIdentifier NOT NULL")> _
	Public Property RESOURCERESOURCEID() As Guid
		Get
			Return Me._RESOURCERESOURCEID
		End Get
		Set(value As Guid)
			If ((Me._RESOURCERESOURCEID = value) = False) Then
				Me._RESOURCERESOURCEID = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="RESOURCE Typenum", Storage:="_RESOURCETypenum", DbType:="TinyInt NOT NULL")> _
	Public Property RESOURCETypenum() As Byte
		Get
			Return Me._RESOURCETypenum
		End Get
		Set(value As Byte)
			' Byte equality is a plain value comparison, so re-assigning the same number leaves
			' the field unchanged.
			If ((Me._RESOURCETypenum = value) = False) Then
				Me._RESOURCETypenum = value
			End If
		End Set
	End Property

End Class
