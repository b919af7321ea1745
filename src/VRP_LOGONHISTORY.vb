Imports Microsoft.VisualBasic
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


''' <summary>
''' No column is marked IsPrimaryKey, so SubmitChanges rejects any insert, update or delete of
''' these rows.
''' </summary>
<Table(Name:="dbo.VRP_LOGONHISTORY")> _
Public Class VRP_LOGONHISTORY
	Inherits Object

	#Region "Private Fields"
	''' <summary>
	''' LINQ to SQL fills this field directly through the Storage name when it reads rows, so the
	''' setter's equality check never runs during loading.
	''' </summary>
	Private _NAME As String

	Private _USERLOGIN As String

	''' <summary>
	''' Field names drop the spaces found in the column names. The Name argument on each property's
	''' Column attribute, not the field name, decides which column is read.
	''' </summary>
	Private _LOGONHISTORYApplicationName As String

	Private _LOGONHISTORYApplicationVersion As String

	Private _LOGONHISTORYClientIPAddress As String

	Private _LOGONHISTORYClientMachine As String

	Private _LOGONHISTORYClientUsername As String

	Private _LOGONHISTORYDatabaseName As String

	Private _LOGONHISTORYDatabaseServer As String

	''' <summary>
	''' An empty Nullable here stands for a NULL column value and is what a new instance holds.
	''' </summary>
	Private _LOGONHISTORYLogoffDate As System.Nullable(Of DateTime)

	''' <summary>
	''' Until set or loaded this holds DateTime.MinValue (year 1). SQL DateTime only starts at
	''' 1753-01-01, so such a value cannot be passed to that column type.
	''' </summary>
	Private _LOGONHISTORYLogonDate As System.DateTime

	Private _LOGONHISTORYLogonStatus As System.Byte

	''' <summary>
	''' A new instance holds Guid.Empty here, as it does for the user Guid below.
	''' </summary>
	Private _LOGONHISTORYLOGONHISTORYID As System.Guid

	Private _LOGONHISTORYUSERID As System.Guid
	#End Region

	''' <summary>
	''' The constructor sets nothing, so every field starts at its type default: strings Nothing,
	''' the Nullable empty, the Byte 0 and both Guids Guid.Empty.
	''' </summary>
	Public Sub New()
		MyBase.New()
	End Sub

	''' <summary>
	''' Without a Name the column name is taken from the member, so the view must expose a
	''' column called NAME and renaming this property breaks the mapping.
	''' </summary>
	<Column(Storage:="_NAME", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)> _
	Public Property NAME() As String
		Get
			Return Me._NAME
		End Get
		Set(ByVal value As String)
			' The shared String.Equals compares ordinally and treats two Nothing values as equal
			' but Nothing and "" as different. So assigning "" over Nothing stores it, while
			' assigning "abc" over "abc" skips the write. No change notice is raised either way.
			If (String.Equals(Me._NAME, value) = false) Then
				' Neither the 128-character limit nor NOT NULL is checked here. Those limits exist
				' only in the Column attribute and the database.
				Me._NAME = value
			End If
		End Set
	End Property

	''' <summary>
	''' Also mapped by member name. Unlike NAME it may be Nothing, since the DbType lacks NOT
	''' NULL and CanBeNull defaults to true.
	''' </summary>
	<Column(Storage:="_USERLOGIN", DbType:="NVarChar(128)")> _
	Public Property USERLOGIN() As String
		Get
			Return Me._USERLOGIN
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._USERLOGIN, value) = false) Then
				Me._USERLOGIN = value
			End If
		End Set
	End Property

	''' <summary>
	''' Name gives the exact column name, spaces included, so the property name may differ from it
	''' freely.
	''' </summary>
	<Column(Name:="LOGON HISTORY Application Name", Storage:="_LOGONHISTORYApplicationName", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)> _
	Public Property LOGONHISTORYApplicationName() As String
		Get
			Return Me._LOGONHISTORYApplicationName
		End Get
		Set(ByVal value As String)
			' The same ordinal comparison applies, so "App" and "app" count as different and the
			' new value is stored.
			If (String.Equals(Me._LOGONHISTORYApplicationName, value) = false) Then
				Me._LOGONHISTORYApplicationName = value
			End If
		End Set
	End Property

	''' <summary>
	''' Unlike Application Name, this column lacks NOT NULL, so Nothing is a valid value.
	''' </summary>
	<Column(Name:="LOGON HISTORY Application Version", Storage:="_LOGONHISTORYApplicationVersion", DbType:="NVarChar(64)")> _
	Public Property LOGONHISTORYApplicationVersion() As String
		Get
			Return Me._LOGONHISTORYApplicationVersion
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._LOGONHISTORYApplicationVersion, value) = false) Then
				Me._LOGONHISTORYApplicationVersion = value
			End If
		End Set
	End Property

	''' <summary>
	''' The address is held as free text up to 64 characters. No format is checked on set.
	''' </summary>
	<Column(Name:="LOGON HISTORY Client IP Address", Storage:="_LOGONHISTORYClientIPAddress", DbType:="NVarChar(64)")> _
	Public Property LOGONHISTORYClientIPAddress() As String
		Get
			Return Me._LOGONHISTORYClientIPAddress
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._LOGONHISTORYClientIPAddress, value) = false) Then
				Me._LOGONHISTORYClientIPAddress = value
			End If
		End Set
	End Property

	<Column(Name:="LOGON HISTORY Client Machine", Storage:="_LOGONHISTORYClientMachine", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)> _
	Public Property LOGONHISTORYClientMachine() As String
		Get
			Return Me._LOGONHISTORYClientMachine
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._LOGONHISTORYClientMachine, value) = false) Then
				Me._LOGONHISTORYClientMachine = value
			End If
		End Set
	End Property

	<Column(Name:="LOGON HISTORY Client Username", Storage:="_LOGONHISTORYClientUsername", DbType:="NVarChar(64)")> _
	Public Property LOGONHISTORYClientUsername() As String
		Get
			Return Me._LOGONHISTORYClientUsername
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._LOGONHISTORYClientUsername, value) = false) Then
				Me._LOGONHISTORYClientUsername = value
			End If
		End Set
	End Property

	<Column(Name:="LOGON HISTORY Database Name", Storage:="_LOGONHISTORYDatabaseName", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)> _
	Public Property LOGONHISTORYDatabaseName() As String
		Get
			Return Me._LOGONHISTORYDatabaseName
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._LOGONHISTORYDatabaseName, value) = false) Then
				Me._LOGONHISTORYDatabaseName = value
			End If
		End Set
	End Property

	<Column(Name:="LOGON HISTORY Database Server", Storage:="_LOGONHISTORYDatabaseServer", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)> _
	Public Property LOGONHISTORYDatabaseServer() As String
		Get
			Return Me._LOGONHISTORYDatabaseServer
		End Get
		Set(ByVal value As String)
			If (String.Equals(Me._LOGONHISTORYDatabaseServer, value) = false) Then
				Me._LOGONHISTORYDatabaseServer = value
			End If
		End Set
	End Property

	''' <summary>
	''' Nullable because the column allows NULL; check HasValue before reading Value.
	''' </summary>
	<Column(Name:="LOGON HISTORY Logoff Date", Storage:="_LOGONHISTORYLogoffDate", DbType:="DateTime")> _
	Public Property LOGONHISTORYLogoffDate() As System.Nullable(Of DateTime)
		Get
			Return Me._LOGONHISTORYLogoffDate
		End Get
		Set(ByVal value As System.Nullable(Of DateTime))
			' Nullable.Equals treats two empty values as equal and an empty value as unequal to
			' any date. Setting 12:00 over an empty value therefore stores it.
			If (Me._LOGONHISTORYLogoffDate.Equals(value) = false) Then
				Me._LOGONHISTORYLogoffDate = value
			End If
		End Set
	End Property

	''' <summary>
	''' SQL DateTime rounds to steps of .000, .003 or .007 seconds, so 12:00:00.001 is stored as
	''' 12:00:00.000 and exact equality against finer .NET values can miss.
	''' </summary>
	<Column(Name:="LOGON HISTORY Logon Date", Storage:="_LOGONHISTORYLogonDate", DbType:="DateTime NOT NULL")> _
	Public Property LOGONHISTORYLogonDate() As System.DateTime
		Get
			Return Me._LOGONHISTORYLogonDate
		End Get
		Set(ByVal value As System.DateTime)
			' DateTime.Compare looks only at ticks and ignores Kind. A Utc value and a Local value
			' with the same ticks count as equal, so the stored Kind stays unchanged.
			If (System.DateTime.Compare(Me._LOGONHISTORYLogonDate, value)  _
						<> 0) Then
				Me._LOGONHISTORYLogonDate = value
			End If
		End Set
	End Property

	''' <summary>
	''' TinyInt maps to Byte, so only 0 to 255 can be held.
	''' </summary>
	<Column(Name:="LOGON HISTORY Logon Status", Storage:="_LOGONHISTORYLogonStatus", DbType:="TinyInt NOT NULL")> _
	Public Property LOGONHISTORYLogonStatus() As System.Byte
		Get
			Return Me._LOGONHISTORYLogonStatus
		End Get
		Set(ByVal value As System.Byte)
			' Byte equality is exact. Setting 3 over 3 skips the write, while 4 over 3 stores 4.
			If ((Me._LOGONHISTORYLogonStatus = value)  _
						= false) Then
				Me._LOGONHISTORYLogonStatus = value
			End If
		End Set
	End Property

	''' <summary>
	''' Guid equality compares all 16 bytes, so any single differing byte counts as a change and is
	''' stored.
	''' </summary>
	<Column(Name:="LOGONHISTORY LOGONHISTORYID", Storage:="_LOGONHISTORYLOGONHISTORYID", DbType:="UniqueIdentifier NOT NULL")> _
	Public Property LOGONHISTORYLOGONHISTORYID() As System.Guid
		Get
			Return Me._LOGONHISTORYLOGONHISTORYID
		End Get
		Set(ByVal value As System.Guid)
			If ((Me._LOGONHISTORYLOGONHISTORYID = value)  _
						= false) Then
				Me._LOGONHISTORYLOGONHISTORYID = value
			End If
		End Set
	End Property

	''' <summary>
	''' This column is NOT NULL, yet nothing stops a row from holding Guid.Empty if the field is
	''' never assigned before use.
	''' </summary>
	<Column(Name:="LOGONHISTORY USERID", Storage:="_LOGONHISTORYUSERID", DbType:="UniqueIdentifier NOT NULL")> _
	Public Property LOGONHISTORYUSERID() As System.Guid
		Get
			Return Me._LOGONHISTORYUSERID
		End Get
		Set(ByVal value As System.Guid)
			If ((Me._LOGONHISTORYUSERID = value)  _
						= false) Then
				Me._LOGONHISTORYUSERID = value
			End If
		End Set
	End Property

End Class
