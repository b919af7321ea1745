' Maps a row of dbo.SYNC_LOG_DELETE for LINQ to SQL. It shares SYNC_LOG_ADD's sync row number,
' action date, origin id, table and entity names, and user details. It adds seven optional Guid
' columns named after record kinds, an optional TYPEID, and a free-text row description of up to
' 512 characters. It also makes the three row keys and the table number nullable. Each setter
' stores a value only when it differs, without validation or notification. With no primary key
' declared, LINQ to SQL treats instances as read-only.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Timers

<Table(Name:="dbo.SYNC_LOG_DELETE")>  _
Public Class SYNC_LOG_DELETE
	
	''' <summary>
	''' SYNCROWID is a required Int as in SYNC_LOG_ADD, and an instance built in code holds 0 until
	''' it is assigned.
	''' </summary>
	Private _SYNCROWID As Integer
	
	Private _ACCESSORLUID As System.Nullable(Of Short)
	
	Private _ACTION_DATE As Date
	
	''' <summary>
	''' The seven record-id fields are independent: any number of them, including none, may be set.
	''' The class does not check them against TABLE_NAME.
	''' </summary>
	Private _ACTIVITYID As System.Nullable(Of Guid)
	
	Private _COMPANYID As System.Nullable(Of Guid)
	
	Private _CONTACTID As System.Nullable(Of Guid)
	
	Private _GROUPID As System.Nullable(Of Guid)
	
	Private _HISTORYID As System.Nullable(Of Guid)
	
	Private _NOTEID As System.Nullable(Of Guid)
	
	Private _OPPORTUNITYID As System.Nullable(Of Guid)
	
	Private _ORIGIN_SYNCDBID As Short
	
	''' <summary>
	''' In SYNC_LOG_ADD, ROWID1 is required, but here all three row keys are nullable, so a logged
	''' row may carry no key at all.
	''' </summary>
	Private _ROWID1 As System.Nullable(Of Guid)
	
	Private _ROWID2 As System.Nullable(Of Guid)
	
	Private _ROWID3 As System.Nullable(Of Guid)
	
	''' <summary>
	''' The 512-character cap comes from the column type only, and the setter stores a string of any
	''' length.
	''' </summary>
	Private _ROWINFO As String
	
	''' <summary>
	''' TABLELUID is nullable here but required in SYNC_LOG_ADD. TABLE_NAME stays NOT NULL in both,
	''' so the name is mapped as present even when the number is Nothing.
	''' </summary>
	Private _TABLELUID As System.Nullable(Of Short)
	
	Private _TYPEID As System.Nullable(Of Guid)
	
	Private _TABLE_NAME As String
	
	Private _TABLE_DISPLAY As String
	
	Private _ENTITY_NAME As String
	
	Private _ENTITY_DISPLAY As String
	
	Private _USERID As System.Nullable(Of Guid)
	
	Private _USER_NAME As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Column(Storage:="_SYNCROWID", DbType:="Int NOT NULL")>  _
	Public Property SYNCROWID() As Integer
		Get
			Return Me._SYNCROWID
		End Get
		Set
			If ((Me._SYNCROWID = value)  _
						= false) Then
				Me._SYNCROWID = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_ACCESSORLUID", DbType:="SmallInt")>  _
	Public Property ACCESSORLUID() As System.Nullable(Of Short)
		Get
			Return Me._ACCESSORLUID
		End Get
		Set
			If (Me._ACCESSORLUID.Equals(value) = false) Then
				Me._ACCESSORLUID = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_ACTION_DATE", DbType:="DateTime NOT NULL")>  _
	Public Property ACTION_DATE() As Date
		Get
			Return Me._ACTION_DATE
		End Get
		Set
			' The same instant with a different DateTimeKind compares equal under =, so such an
			' assignment keeps the stored Kind.
			If ((Me._ACTION_DATE = value)  _
						= false) Then
				Me._ACTION_DATE = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_ACTIVITYID", DbType:="UniqueIdentifier")>  _
	Public Property ACTIVITYID() As System.Nullable(Of Guid)
		Get
			Return Me._ACTIVITYID
		End Get
		Set
			If (Me._ACTIVITYID.Equals(value) = false) Then
				Me._ACTIVITYID = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_COMPANYID", DbType:="UniqueIdentifier")>  _
	Public Property COMPANYID() As System.Nullable(Of Guid)
		Get
			Return Me._COMPANYID
		End Get
		Set
			If (Me._COMPANYID.Equals(value) = false) Then
				Me._COMPANYID = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_CONTACTID", DbType:="UniqueIdentifier")>  _
	Public Property CONTACTID() As System.Nullable(Of Guid)
		Get
			Return Me._CONTACTID
		End Get
		Set
			If (Me._CONTACTID.Equals(value) = false) Then
				Me._CONTACTID = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_GROUPID", DbType:="UniqueIdentifier")>  _
	Public Property GROUPID() As System.Nullable(Of Guid)
		Get
			Return Me._GROUPID
		End Get
		Set
			If (Me._GROUPID.Equals(value) = false) Then
				Me._GROUPID = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_HISTORYID", DbType:="UniqueIdentifier")>  _
	Public Property HISTORYID() As System.Nullable(Of Guid)
		Get
			Return Me._HISTORYID
		End Get
		Set
			If (Me._HISTORYID.Equals(value) = false) Then
				Me._HISTORYID = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_NOTEID", DbType:="UniqueIdentifier")>  _
	Public Property NOTEID() As System.Nullable(Of Guid)
		Get
			Return Me._NOTEID
		End Get
		Set
			If (Me._NOTEID.Equals(value) = false) Then
				Me._NOTEID = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_OPPORTUNITYID", DbType:="UniqueIdentifier")>  _
	Public Property OPPORTUNITYID() As System.Nullable(Of Guid)
		Get
			Return Me._OPPORTUNITYID
		End Get
		Set
			If (Me._OPPORTUNITYID.Equals(value) = false) Then
				Me._OPPORTUNITYID = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_ORIGIN_SYNCDBID", DbType:="SmallInt NOT NULL")>  _
	Public Property ORIGIN_SYNCDBID() As Short
		Get
			Return Me._ORIGIN_SYNCDBID
		End Get
		Set
			If ((Me._ORIGIN_SYNCDBID = value)  _
						= false) Then
				Me._ORIGIN_SYNCDBID = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_ROWID1", DbType:="UniqueIdentifier")>  _
	Public Property ROWID1() As System.Nullable(Of Guid)
		Get
			Return Me._ROWID1
		End Get
		Set
			' Under Nullable.Equals, going from Nothing to a Guid or from a Guid to Nothing both
			' count as changes, while two equal Guids do not.
			If (Me._ROWID1.Equals(value) = false) Then
				Me._ROWID1 = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_ROWID2", DbType:="UniqueIdentifier")>  _
	Public Property ROWID2() As System.Nullable(Of Guid)
		Get
			Return Me._ROWID2
		End Get
		Set
			If (Me._ROWID2.Equals(value) = false) Then
				Me._ROWID2 = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_ROWID3", DbType:="UniqueIdentifier")>  _
	Public Property ROWID3() As System.Nullable(Of Guid)
		Get
			Return Me._ROWID3
		End Get
		Set
			If (Me._ROWID3.Equals(value) = false) Then
				Me._ROWID3 = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_ROWINFO", DbType:="NVarChar(512)")>  _
	Public Property ROWINFO() As String
		Get
			Return Me._ROWINFO
		End Get
		Set
			If (String.Equals(Me._ROWINFO, value) = false) Then
				Me._ROWINFO = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_TABLELUID", DbType:="SmallInt")>  _
	Public Property TABLELUID() As System.Nullable(Of Short)
		Get
			Return Me._TABLELUID
		End Get
		Set
			If (Me._TABLELUID.Equals(value) = false) Then
				Me._TABLELUID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' TYPEID is one more optional Guid, and the class does not tie it to any TABLE_NAME value.
	''' </summary>
	<Column(Storage:="_TYPEID", DbType:="UniqueIdentifier")>  _
	Public Property TYPEID() As System.Nullable(Of Guid)
		Get
			Return Me._TYPEID
		End Get
		Set
			If (Me._TYPEID.Equals(value) = false) Then
				Me._TYPEID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' TABLE_NAME and TABLE_DISPLAY are the only required text columns. ROWINFO, ENTITY_NAME,
	''' ENTITY_DISPLAY and USER_NAME may all be NULL.
	''' </summary>
	<Column(Storage:="_TABLE_NAME", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property TABLE_NAME() As String
		Get
			Return Me._TABLE_NAME
		End Get
		Set
			If (String.Equals(Me._TABLE_NAME, value) = false) Then
				Me._TABLE_NAME = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_TABLE_DISPLAY", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property TABLE_DISPLAY() As String
		Get
			Return Me._TABLE_DISPLAY
		End Get
		Set
			If (String.Equals(Me._TABLE_DISPLAY, value) = false) Then
				Me._TABLE_DISPLAY = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_ENTITY_NAME", DbType:="NVarChar(64)")>  _
	Public Property ENTITY_NAME() As String
		Get
			Return Me._ENTITY_NAME
		End Get
		Set
			If (String.Equals(Me._ENTITY_NAME, value) = false) Then
				Me._ENTITY_NAME = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_ENTITY_DISPLAY", DbType:="NVarChar(64)")>  _
	Public Property ENTITY_DISPLAY() As String
		Get
			Return Me._ENTITY_DISPLAY
		End Get
		Set
			If (String.Equals(Me._ENTITY_DISPLAY, value) = false) Then
				Me._ENTITY_DISPLAY = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_USERID", DbType:="UniqueIdentifier")>  _
	Public Property USERID() As System.Nullable(Of Guid)
		Get
			Return Me._USERID
		End Get
		Set
			If (Me._USERID.Equals(value) = false) Then
				Me._USERID = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_USER_NAME", DbType:="NVarChar(128)")>  _
	Public Property USER_NAME() As String
		Get
			Return Me._USER_NAME
		End Get
		Set
			' Ordinal comparison means a trailing space or a difference in case counts as a new
			' value and is stored.
			If (String.Equals(Me._USER_NAME, value) = false) Then
				Me._USER_NAME = value
			End If
		End Set
	End Property
End Class
