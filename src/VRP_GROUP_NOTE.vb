' Describes one row of dbo.VRP_GROUP_NOTE for LINQ to SQL. The row is a flat record that combines
' the group-to-note link IDs, the note's own columns and the columns of its note type. Each value
' sits in a private field and is exposed through a property whose Column attribute gives the
' database column, its SQL type and the backing field. A DataContext query creates instances
' through the parameterless constructor and writes the Storage fields directly, so setter code
' runs only when application code assigns a property. No member is marked IsPrimaryKey, so LINQ to
' SQL treats these objects as read-only and does not track them for insert, update or delete.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


''' <summary>
''' The column names contain spaces, so every Column attribute below spells out Name; without it
''' LINQ to SQL would look for a column named like the property.
''' </summary>
<Table(Name:="dbo.VRP_GROUP_NOTE")> _
Public Class VRP_GROUP_NOTE
	Inherits Object

	#Region "Private Fields"
	''' <summary>
	''' Until a query fills them or code assigns them, the fields hold their defaults: Guid.Empty,
	''' 0, False or Nothing.
	''' </summary>
	Private _GROUPNOTEGROUPID As System.Guid

	Private _GROUPNOTENOTEID As System.Guid

	''' <summary>
	''' A new instance holds DateTime.MinValue here, which is below the 1753 lower bound of SQL
	''' Server DateTime.
	''' </summary>
	Private _NOTECreatedOn As System.DateTime

	''' <summary>
	''' Nullable because the Edited On column has no NOT NULL; HasValue is False when the row
	''' carries NULL.
	''' </summary>
	Private _NOTEEditedOn As System.Nullable(Of DateTime)

	Private _NOTELastEditedBy As String

	Private _NOTENote As String

	Private _NOTENoteDate As System.DateTime

	Private _NOTENOTEID As System.Guid

	Private _NOTENOTETYPEID As System.Int16

	''' <summary>
	''' A Byte matches the TinyInt column, so the range is 0 to 255.
	''' </summary>
	Private _NOTEPrivateNote As System.Byte

	Private _NOTERecordCreator As String

	Private _NOTERecordManager As String

	Private _NOTETYPESActive As Boolean

	Private _NOTETYPESCreatedOn As System.DateTime

	Private _NOTETYPESCustom As Boolean

	Private _NOTETYPESDescription As String

	Private _NOTETYPESEditedOn As System.Nullable(Of DateTime)

	Private _NOTETYPESName As String

	Private _NOTETYPENOTETYPEGUID As System.Guid

	Private _NOTETYPENOTETYPEID As System.Int16
	#End Region

	''' <summary>
	''' LINQ to SQL needs this parameterless constructor to create an instance for each row it
	''' reads.
	''' </summary>
	Public Sub New()
		MyBase.New()
	End Sub

	<Column(Name:="GROUP NOTE GROUPID", Storage:="_GROUPNOTEGROUPID", DbType:="UniqueIdentifier NOT NULL")> _
	Public Property GROUPNOTEGROUPID() As System.Guid
		Get
			Return Me._GROUPNOTEGROUPID
		End Get
		Set(ByVal value As System.Guid)
			' The value is compared before it is assigned; the class raises no change
			' notifications, so the check only skips rewriting an equal value.
			If ((Me._GROUPNOTEGROUPID = value)  _
						= false) Then
				Me._GROUPNOTEGROUPID = value
			End If
		End Set
	End Property

	<Column(Name:="GROUP NOTE NOTEID", Storage:="_GROUPNOTENOTEID", DbType:="UniqueIdentifier NOT NULL")> _
	Public Property GROUPNOTENOTEID() As System.Guid
		Get
			Return Me._GROUPNOTENOTEID
		End Get
		Set(ByVal value As System.Guid)
			If ((Me._GROUPNOTENOTEID = value)  _
						= false) Then
				Me._GROUPNOTENOTEID = value
			End If
		End Set
	End Property

	<Column(Name:="NOTE Created On", Storage:="_NOTECreatedOn", DbType:="DateTime NOT NULL")> _
	Public Property NOTECreatedOn() As System.DateTime
		Get
			Return Me._NOTECreatedOn
		End Get
		Set(ByVal value As System.DateTime)
			' DateTime.Compare looks only at ticks, so 10:00 Utc and 10:00 Local count as equal
			' and the stored Kind stays as it was.
			If (System.DateTime.Compare(Me._NOTECreatedOn, value)  _
						<> 0) Then
				Me._NOTECreatedOn = value
			End If
		End Set
	End Property

	<Column(Name:="NOTE Edited On", Storage:="_NOTEEditedOn", DbType:="DateTime")> _
	Public Property NOTEEditedOn() As System.Nullable(Of DateTime)
		Get
			Return Me._NOTEEditedOn
		End Get
		Set(ByVal value As System.Nullable(Of DateTime))
			' Nullable Equals treats two Nothing values as equal and Nothing against a date as
			' unequal, so assigning Nothing clears a stored date.
			If (Me._NOTEEditedOn.Equals(value) = false) Then
				Me._NOTEEditedOn = value
			End If
		End Set
	End Property

	<Column(Name:="NOTE Last Edited By", Storage:="_NOTELastEditedBy", DbType:="NVarChar(128)")> _
	Public Property NOTELastEditedBy() As String
		Get
			Return Me._NOTELastEditedBy
		End Get
		Set(ByVal value As String)
			' The shared String.Equals accepts Nothing on either side and compares ordinally with
			' case, so "abc" differs from "ABC" and Nothing differs from "".
			If (String.Equals(Me._NOTELastEditedBy, value) = false) Then
				Me._NOTELastEditedBy = value
			End If
		End Set
	End Property

	''' <summary>
	''' UpdateCheck.Never leaves this NVarChar(MAX) column out of the original-value comparison that
	''' LINQ to SQL adds to the WHERE clause of UPDATE and DELETE statements.
	''' </summary>
	<Column(Name:="NOTE Note", Storage:="_NOTENote", DbType:="NVarChar(MAX)", UpdateCheck:=UpdateCheck.Never)> _
	Public Property NOTENote() As String
		Get
			Return Me._NOTENote
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._NOTENote, value) = false) Then
				Me._NOTENote = value
			End If
		End Set
	End Property

	''' <summary>
	''' SmallDateTime keeps whole minutes with a range of 1900 to 2079, so a stored 10:15:40 reads
	''' back as 10:16.
	''' </summary>
	<Column(Name:="NOTE Note Date", Storage:="_NOTENoteDate", DbType:="SmallDateTime NOT NULL")> _
	Public Property NOTENoteDate() As System.DateTime
		Get
			Return Me._NOTENoteDate
		End Get
		Set(ByVal value As System.DateTime)
			If (System.DateTime.Compare(Me._NOTENoteDate, value)  _
						<> 0) Then
				Me._NOTENoteDate = value
			End If
		End Set
	End Property

	<Column(Name:="NOTE NOTEID", Storage:="_NOTENOTEID", DbType:="UniqueIdentifier NOT NULL")> _
	Public Property NOTENOTEID() As System.Guid
		Get
			Return Me._NOTENOTEID
		End Get
		Set(ByVal value As System.Guid)
			If ((Me._NOTENOTEID = value)  _
						= false) Then
				Me._NOTENOTEID = value
			End If
		End Set
	End Property

	<Column(Name:="NOTE NOTETYPEID", Storage:="_NOTENOTETYPEID", DbType:="SmallInt NOT NULL")> _
	Public Property NOTENOTETYPEID() As System.Int16
		Get
			Return Me._NOTENOTETYPEID
		End Get
		Set(ByVal value As System.Int16)
			' Int16 matches SmallInt, so the range is -32768 to 32767.
			If ((Me._NOTENOTETYPEID = value)  _
						= false) Then
				Me._NOTENOTETYPEID = value
			End If
		End Set
	End Property

	<Column(Name:="NOTE Private Note", Storage:="_NOTEPrivateNote", DbType:="TinyInt NOT NULL")> _
	Public Property NOTEPrivateNote() As System.Byte
		Get
			Return Me._NOTEPrivateNote
		End Get
		Set(ByVal value As System.Byte)
			If ((Me._NOTEPrivateNote = value)  _
						= false) Then
				Me._NOTEPrivateNote = value
			End If
		End Set
	End Property

	''' <summary>
	''' CanBeNull:=false declares that the column rejects NULL, so Nothing here conflicts with the
	''' NOT NULL column, while "" is a distinct, allowed value.
	''' </summary>
	<Column(Name:="NOTE Record Creator", Storage:="_NOTERecordCreator", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)> _
	Public Property NOTERecordCreator() As String
		Get
			Return Me._NOTERecordCreator
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._NOTERecordCreator, value) = false) Then
				Me._NOTERecordCreator = value
			End If
		End Set
	End Property

	<Column(Name:="NOTE Record Manager", Storage:="_NOTERecordManager", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)> _
	Public Property NOTERecordManager() As String
		Get
			Return Me._NOTERecordManager
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._NOTERecordManager, value) = false) Then
				Me._NOTERecordManager = value
			End If
		End Set
	End Property

	''' <summary>
	''' The Bit NOT NULL column maps to a plain Boolean, with no third state.
	''' </summary>
	<Column(Name:="NOTE TYPES Active", Storage:="_NOTETYPESActive", DbType:="Bit NOT NULL")> _
	Public Property NOTETYPESActive() As Boolean
		Get
			Return Me._NOTETYPESActive
		End Get
		Set(ByVal value As Boolean)
			If ((Me._NOTETYPESActive = value)  _
						= false) Then
				Me._NOTETYPESActive = value
			End If
		End Set
	End Property

	<Column(Name:="NOTE TYPES Created On", Storage:="_NOTETYPESCreatedOn", DbType:="DateTime NOT NULL")> _
	Public Property NOTETYPESCreatedOn() As System.DateTime
		Get
			Return Me._NOTETYPESCreatedOn
		End Get
		Set(ByVal value As System.DateTime)
			If (System.DateTime.Compare(Me._NOTETYPESCreatedOn, value)  _
						<> 0) Then
				Me._NOTETYPESCreatedOn = value
			End If
		End Set
	End Property

	<Column(Name:="NOTE TYPES Custom", Storage:="_NOTETYPESCustom", DbType:="Bit NOT NULL")> _
	Public Property NOTETYPESCustom() As Boolean
		Get
			Return Me._NOTETYPESCustom
		End Get
		Set(ByVal value As Boolean)
			If ((Me._NOTETYPESCustom = value)  _
						= false) Then
				Me._NOTETYPESCustom = value
			End If
		End Set
	End Property

	<Column(Name:="NOTE TYPES Description", Storage:="_NOTETYPESDescription", DbType:="NVarChar(128)")> _
	Public Property NOTETYPESDescription() As String
		Get
			Return Me._NOTETYPESDescription
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._NOTETYPESDescription, value) = false) Then
				Me._NOTETYPESDescription = value
			End If
		End Set
	End Property

	''' <summary>
	''' This column, unlike NOTETYPESCreatedOn, permits NULL, so it uses Nullable(Of DateTime) and
	''' Equals instead of DateTime.Compare.
	''' </summary>
	<Column(Name:="NOTE TYPES Edited On", Storage:="_NOTETYPESEditedOn", DbType:="DateTime")> _
	Public Property NOTETYPESEditedOn() As System.Nullable(Of DateTime)
		Get
			Return Me._NOTETYPESEditedOn
		End Get
		Set(ByVal value As System.Nullable(Of DateTime))
			If (Me._NOTETYPESEditedOn.Equals(value) = false) Then
				Me._NOTETYPESEditedOn = value
			End If
		End Set
	End Property

	''' <summary>
	''' The type name is limited to 64 characters and must not be NULL.
	''' </summary>
	<Column(Name:="NOTE TYPES Name", Storage:="_NOTETYPESName", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)> _
	Public Property NOTETYPESName() As String
		Get
			Return Me._NOTETYPESName
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._NOTETYPESName, value) = false) Then
				Me._NOTETYPESName = value
			End If
		End Set
	End Property

	<Column(Name:="NOTETYPE NOTETYPEGUID", Storage:="_NOTETYPENOTETYPEGUID", DbType:="UniqueIdentifier NOT NULL")> _
	Public Property NOTETYPENOTETYPEGUID() As System.Guid
		Get
			Return Me._NOTETYPENOTETYPEGUID
		End Get
		Set(ByVal value As System.Guid)
			If ((Me._NOTETYPENOTETYPEGUID = value)  _
						= false) Then
				Me._NOTETYPENOTETYPEGUID = value
			End If
		End Set
	End Property

	''' <summary>
	''' Its SmallInt type matches NOTENOTETYPEID, so the two values can be compared directly as
	''' Int16.
	''' </summary>
	<Column(Name:="NOTETYPE NOTETYPEID", Storage:="_NOTETYPENOTETYPEID", DbType:="SmallInt NOT NULL")> _
	Public Property NOTETYPENOTETYPEID() As System.Int16
		Get
			Return Me._NOTETYPENOTETYPEID
		End Get
		Set(ByVal value As System.Int16)
			If ((Me._NOTETYPENOTETYPEID = value)  _
						= false) Then
				Me._NOTETYPENOTETYPEID = value
			End If
		End Set
	End Property


End Class
