' Maps one row of the dbo.SYNC_DBMAP_INFORMATION_HISTORY table for LINQ to SQL. Each row holds two
' required SmallInt identifiers and a set of nullable next, send and receive row numbers, session
' numbers, result codes and timestamps. A DataContext fills the private fields directly through
' the Storage names in each Column attribute, so the setters run only when application code
' assigns values. Each setter writes its field only when the new value differs, with no
' validation, change event or link to other members. No column is marked as a primary key, so LINQ
' to SQL does not track instances and refuses to insert, update or delete them.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Timers

''' <summary>
''' The table name is schema-qualified, so generated queries name dbo explicitly rather than
''' depending on the connecting user's default schema.
''' </summary>
<Table(Name:="dbo.SYNC_DBMAP_INFORMATION_HISTORY")>  _
Public Class SYNC_DBMAP_INFORMATION_HISTORY
	
	''' <summary>
	''' A non-nullable Short starts at 0 on a new instance, which looks the same as a stored 0 until
	''' a query fills it.
	''' </summary>
	Private _PUBDBID As Short
	
	Private _SUBDBID As Short
	
	''' <summary>
	''' Nullable backing fields start as Nothing, which matches a NULL column until a value is
	''' loaded or assigned.
	''' </summary>
	Private _SYNCDBMAPINFO_HISTORYID As System.Nullable(Of Integer)
	
	Private _IS_REPLAY As System.Nullable(Of Boolean)
	
	''' <summary>
	''' The NEXT_, SEND_ and RECEIVE_ groups keep their add and delete row numbers as separate
	''' nullable Ints. The class enforces no ordering between them, so a send value may exceed a
	''' receive value or the reverse.
	''' </summary>
	Private _NEXT_ADD_SYNCROWID As System.Nullable(Of Integer)
	
	Private _NEXT_DELETE_SYNCROWID As System.Nullable(Of Integer)
	
	Private _NEXT_UPDATE_SEND_DATE As System.Nullable(Of Date)
	
	Private _RECEIVE_ADD_SYNCROWID As System.Nullable(Of Integer)
	
	Private _RECEIVE_ATTEMPT_DATE As System.Nullable(Of Date)
	
	Private _RECEIVE_COMPLETE_DATE As System.Nullable(Of Date)
	
	Private _RECEIVE_DELETE_SYNCROWID As System.Nullable(Of Integer)
	
	Private _RECEIVE_RESULT As System.Nullable(Of Integer)
	
	Private _RECEIVE_SESSIONID As System.Nullable(Of Integer)
	
	Private _RECEIVE_SUCCESS_DATE As System.Nullable(Of Date)
	
	Private _RECEIVE_UPDATE_DATE As System.Nullable(Of Date)
	
	Private _SEND_ADD_SYNCROWID As System.Nullable(Of Integer)
	
	Private _SEND_ATTEMPT_DATE As System.Nullable(Of Date)
	
	Private _SEND_COMPLETE_DATE As System.Nullable(Of Date)
	
	Private _SEND_DELETE_SYNCROWID As System.Nullable(Of Integer)
	
	Private _SEND_RESULT As System.Nullable(Of Integer)
	
	Private _SEND_SESSIONID As System.Nullable(Of Integer)
	
	Private _SEND_SNAPSHOT_DATE As System.Nullable(Of Date)
	
	Private _SEND_SUCCESS_DATE As System.Nullable(Of Date)
	
	Private _SEND_UPDATE_SEND_DATE As System.Nullable(Of Date)
	
	Private _SYNCDBMAPID As System.Nullable(Of Short)
	
	''' <summary>
	''' Only the base Object constructor runs, so every field keeps its type default. LINQ to SQL
	''' needs this parameterless constructor to materialise rows.
	''' </summary>
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' NOT NULL in the DbType matches the non-nullable Short, so a NULL in this column has no
	''' representation in the field.
	''' </summary>
	<Column(Storage:="_PUBDBID", DbType:="SmallInt NOT NULL")>  _
	Public Property PUBDBID() As Short
		Get
			Return Me._PUBDBID
		End Get
		Set
			' Comparing with = and testing for False skips the write when nothing changed. For
			' example, holding 5 and assigning 5 leaves the field alone, while assigning 6
			' replaces it. No notification is raised, so the check only avoids a redundant store.
			If ((Me._PUBDBID = value)  _
						= false) Then
				Me._PUBDBID = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_SUBDBID", DbType:="SmallInt NOT NULL")>  _
	Public Property SUBDBID() As Short
		Get
			Return Me._SUBDBID
		End Get
		Set
			If ((Me._SUBDBID = value)  _
						= false) Then
				Me._SUBDBID = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_SYNCDBMAPINFO_HISTORYID", DbType:="Int")>  _
	Public Property SYNCDBMAPINFO_HISTORYID() As System.Nullable(Of Integer)
		Get
			Return Me._SYNCDBMAPINFO_HISTORYID
		End Get
		Set
			' Nullable(Of Integer).Equals counts two Nothing values as equal and Nothing against a
			' value as unequal. Setting Nothing over Nothing does nothing, while setting 7 over
			' Nothing, or Nothing over 7, replaces the field.
			If (Me._SYNCDBMAPINFO_HISTORYID.Equals(value) = false) Then
				Me._SYNCDBMAPINFO_HISTORYID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Bit maps to Nullable(Of Boolean), giving three states: True, False, and Nothing for a NULL
	''' column.
	''' </summary>
	<Column(Storage:="_IS_REPLAY", DbType:="Bit")>  _
	Public Property IS_REPLAY() As System.Nullable(Of Boolean)
		Get
			Return Me._IS_REPLAY
		End Get
		Set
			If (Me._IS_REPLAY.Equals(value) = false) Then
				Me._IS_REPLAY = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_NEXT_ADD_SYNCROWID", DbType:="Int")>  _
	Public Property NEXT_ADD_SYNCROWID() As System.Nullable(Of Integer)
		Get
			Return Me._NEXT_ADD_SYNCROWID
		End Get
		Set
			If (Me._NEXT_ADD_SYNCROWID.Equals(value) = false) Then
				Me._NEXT_ADD_SYNCROWID = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_NEXT_DELETE_SYNCROWID", DbType:="Int")>  _
	Public Property NEXT_DELETE_SYNCROWID() As System.Nullable(Of Integer)
		Get
			Return Me._NEXT_DELETE_SYNCROWID
		End Get
		Set
			If (Me._NEXT_DELETE_SYNCROWID.Equals(value) = false) Then
				Me._NEXT_DELETE_SYNCROWID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' DateTime columns map to Nullable(Of Date), and the setter stores the Kind the caller
	''' supplies without converting to or from local time.
	''' </summary>
	<Column(Storage:="_NEXT_UPDATE_SEND_DATE", DbType:="DateTime")>  _
	Public Property NEXT_UPDATE_SEND_DATE() As System.Nullable(Of Date)
		Get
			Return Me._NEXT_UPDATE_SEND_DATE
		End Get
		Set
			' Date equality compares ticks only. Assigning the same instant with a different Kind
			' counts as equal, so the old value and its old Kind are kept.
			If (Me._NEXT_UPDATE_SEND_DATE.Equals(value) = false) Then
				Me._NEXT_UPDATE_SEND_DATE = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_RECEIVE_ADD_SYNCROWID", DbType:="Int")>  _
	Public Property RECEIVE_ADD_SYNCROWID() As System.Nullable(Of Integer)
		Get
			Return Me._RECEIVE_ADD_SYNCROWID
		End Get
		Set
			If (Me._RECEIVE_ADD_SYNCROWID.Equals(value) = false) Then
				Me._RECEIVE_ADD_SYNCROWID = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_RECEIVE_ATTEMPT_DATE", DbType:="DateTime")>  _
	Public Property RECEIVE_ATTEMPT_DATE() As System.Nullable(Of Date)
		Get
			Return Me._RECEIVE_ATTEMPT_DATE
		End Get
		Set
			If (Me._RECEIVE_ATTEMPT_DATE.Equals(value) = false) Then
				Me._RECEIVE_ATTEMPT_DATE = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_RECEIVE_COMPLETE_DATE", DbType:="DateTime")>  _
	Public Property RECEIVE_COMPLETE_DATE() As System.Nullable(Of Date)
		Get
			Return Me._RECEIVE_COMPLETE_DATE
		End Get
		Set
			If (Me._RECEIVE_COMPLETE_DATE.Equals(value) = false) Then
				Me._RECEIVE_COMPLETE_DATE = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_RECEIVE_DELETE_SYNCROWID", DbType:="Int")>  _
	Public Property RECEIVE_DELETE_SYNCROWID() As System.Nullable(Of Integer)
		Get
			Return Me._RECEIVE_DELETE_SYNCROWID
		End Get
		Set
			If (Me._RECEIVE_DELETE_SYNCROWID.Equals(value) = false) Then
				Me._RECEIVE_DELETE_SYNCROWID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Result codes are plain Ints whose range and meaning are not checked here; any Integer or
	''' Nothing is accepted.
	''' </summary>
	<Column(Storage:="_RECEIVE_RESULT", DbType:="Int")>  _
	Public Property RECEIVE_RESULT() As System.Nullable(Of Integer)
		Get
			Return Me._RECEIVE_RESULT
		End Get
		Set
			If (Me._RECEIVE_RESULT.Equals(value) = false) Then
				Me._RECEIVE_RESULT = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' SEND_SESSIONID and RECEIVE_SESSIONID are plain Int columns. Without an Association
	''' attribute, nothing in the class links them to SYNC_DBMAP_SESSION rows.
	''' </summary>
	<Column(Storage:="_RECEIVE_SESSIONID", DbType:="Int")>  _
	Public Property RECEIVE_SESSIONID() As System.Nullable(Of Integer)
		Get
			Return Me._RECEIVE_SESSIONID
		End Get
		Set
			If (Me._RECEIVE_SESSIONID.Equals(value) = false) Then
				Me._RECEIVE_SESSIONID = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_RECEIVE_SUCCESS_DATE", DbType:="DateTime")>  _
	Public Property RECEIVE_SUCCESS_DATE() As System.Nullable(Of Date)
		Get
			Return Me._RECEIVE_SUCCESS_DATE
		End Get
		Set
			If (Me._RECEIVE_SUCCESS_DATE.Equals(value) = false) Then
				Me._RECEIVE_SUCCESS_DATE = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_RECEIVE_UPDATE_DATE", DbType:="DateTime")>  _
	Public Property RECEIVE_UPDATE_DATE() As System.Nullable(Of Date)
		Get
			Return Me._RECEIVE_UPDATE_DATE
		End Get
		Set
			If (Me._RECEIVE_UPDATE_DATE.Equals(value) = false) Then
				Me._RECEIVE_UPDATE_DATE = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_SEND_ADD_SYNCROWID", DbType:="Int")>  _
	Public Property SEND_ADD_SYNCROWID() As System.Nullable(Of Integer)
		Get
			Return Me._SEND_ADD_SYNCROWID
		End Get
		Set
			If (Me._SEND_ADD_SYNCROWID.Equals(value) = false) Then
				Me._SEND_ADD_SYNCROWID = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_SEND_ATTEMPT_DATE", DbType:="DateTime")>  _
	Public Property SEND_ATTEMPT_DATE() As System.Nullable(Of Date)
		Get
			Return Me._SEND_ATTEMPT_DATE
		End Get
		Set
			If (Me._SEND_ATTEMPT_DATE.Equals(value) = false) Then
				Me._SEND_ATTEMPT_DATE = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_SEND_COMPLETE_DATE", DbType:="DateTime")>  _
	Public Property SEND_COMPLETE_DATE() As System.Nullable(Of Date)
		Get
			Return Me._SEND_COMPLETE_DATE
		End Get
		Set
			If (Me._SEND_COMPLETE_DATE.Equals(value) = false) Then
				Me._SEND_COMPLETE_DATE = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_SEND_DELETE_SYNCROWID", DbType:="Int")>  _
	Public Property SEND_DELETE_SYNCROWID() As System.Nullable(Of Integer)
		Get
			Return Me._SEND_DELETE_SYNCROWID
		End Get
		Set
			If (Me._SEND_DELETE_SYNCROWID.Equals(value) = false) Then
				Me._SEND_DELETE_SYNCROWID = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_SEND_RESULT", DbType:="Int")>  _
	Public Property SEND_RESULT() As System.Nullable(Of Integer)
		Get
			Return Me._SEND_RESULT
		End Get
		Set
			If (Me._SEND_RESULT.Equals(value) = false) Then
				Me._SEND_RESULT = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_SEND_SESSIONID", DbType:="Int")>  _
	Public Property SEND_SESSIONID() As System.Nullable(Of Integer)
		Get
			Return Me._SEND_SESSIONID
		End Get
		Set
			If (Me._SEND_SESSIONID.Equals(value) = false) Then
				Me._SEND_SESSIONID = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_SEND_SNAPSHOT_DATE", DbType:="DateTime")>  _
	Public Property SEND_SNAPSHOT_DATE() As System.Nullable(Of Date)
		Get
			Return Me._SEND_SNAPSHOT_DATE
		End Get
		Set
			If (Me._SEND_SNAPSHOT_DATE.Equals(value) = false) Then
				Me._SEND_SNAPSHOT_DATE = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_SEND_SUCCESS_DATE", DbType:="DateTime")>  _
	Public Property SEND_SUCCESS_DATE() As System.Nullable(Of Date)
		Get
			Return Me._SEND_SUCCESS_DATE
		End Get
		Set
			If (Me._SEND_SUCCESS_DATE.Equals(value) = false) Then
				Me._SEND_SUCCESS_DATE = value
			End If
		End Set
	End Property
	
	<Column(Storage:="_SEND_UPDATE_SEND_DATE", DbType:="DateTime")>  _
	Public Property SEND_UPDATE_SEND_DATE() As System.Nullable(Of Date)
		Get
			Return Me._SEND_UPDATE_SEND_DATE
		End Get
		Set
			If (Me._SEND_UPDATE_SEND_DATE.Equals(value) = false) Then
				Me._SEND_UPDATE_SEND_DATE = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Unlike PUBDBID and SUBDBID, this SmallInt is nullable. Values must fit Short, from -32768 to
	''' 32767, before they reach the setter.
	''' </summary>
	<Column(Storage:="_SYNCDBMAPID", DbType:="SmallInt")>  _
	Public Property SYNCDBMAPID() As System.Nullable(Of Short)
		Get
			Return Me._SYNCDBMAPID
		End Get
		Set
			If (Me._SYNCDBMAPID.Equals(value) = false) Then
				Me._SYNCDBMAPID = value
			End If
		End Set
	End Property
End Class
