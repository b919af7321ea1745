' Maps a row of dbo.SYNC_LOG_ADD for LINQ to SQL, holding a sync row number, an action date, an
' origin database id, up to three Guid row keys, table and entity names with display forms, and
' optional user details. SYNCROWID, ACTION_DATE, ORIGIN_SYNCDBID, ROWID1, TABLELUID, TABLE_NAME
' and TABLE_DISPLAY are required; the rest may be NULL. Each setter writes its field only when the
' value changes, with no validation. Because no primary key is declared, instances serve as query
' results only.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Timers

<Table(Name:="dbo.SYNC_LOG_ADD")>  _
Public Class SYNC_LOG_ADD
	
	''' <summary>
	''' SYNCROWID is not generated by the class, so an instance built in code holds 0 until it is
	''' assigned.
	''' </summary>
	Private _SYNCROWID As Integer
	
	Private _ACCESSORLUID As System.Nullable(Of Short)
	
	Private _ACTION_DATE As Date
	
	Private _ORIGIN_SYNCDBID As Short
	
	''' <summary>
	''' ROWID1 is a non-nullable Guid while ROWID2 and ROWID3 are nullable, so only the first key is
	''' always present and the other two may stay Nothing.
	''' </summary>
	Private _ROWID1 As Guid
	
	Private _ROWID2 As System.Nullable(Of Guid)
	
	Private _ROWID3 As System.Nullable(Of Guid)
	
	Private _TABLELUID As Short
	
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
			If ((Me._ACTION_DATE = value)  _
						= false) Then
				Me._ACTION_DATE = value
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
	
	<Column(Storage:="_ROWID1", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property ROWID1() As Guid
		Get
			Return Me._ROWID1
		End Get
		Set
			' Guid = compares all 128 bits, so only a different identifier replaces the field.
			If ((Me._ROWID1 = value)  _
						= false) Then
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
	
	<Column(Storage:="_TABLELUID", DbType:="SmallInt NOT NULL")>  _
	Public Property TABLELUID() As Short
		Get
			Return Me._TABLELUID
		End Get
		Set
			If ((Me._TABLELUID = value)  _
						= false) Then
				Me._TABLELUID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' CanBeNull:=false matches the NOT NULL column, yet the setter itself accepts Nothing and does
	''' not enforce the 32-character limit.
	''' </summary>
	<Column(Storage:="_TABLE_NAME", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property TABLE_NAME() As String
		Get
			Return Me._TABLE_NAME
		End Get
		Set
			' The shared String.Equals is ordinal and case-sensitive and allows Nothing on either
			' side. Replacing "Contact" with "CONTACT" writes the field, while Nothing over
			' Nothing does not.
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
	
	''' <summary>
	''' USERID and USER_NAME are set independently, so either may be present without the other.
	''' </summary>
	<Column(Storage:="_USER_NAME", DbType:="NVarChar(128)")>  _
	Public Property USER_NAME() As String
		Get
			Return Me._USER_NAME
		End Get
		Set
			If (String.Equals(Me._USER_NAME, value) = false) Then
				Me._USER_NAME = value
			End If
		End Set
	End Property
End Class
