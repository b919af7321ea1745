''' <summary>
''' Maps rows of SQL Server tables to plain LINQ to SQL entity classes. The first is a group record.
''' Next come five link tables, each pairing a group GUID with one other GUID. Last are a history
''' record and its type lookup. Every column names a private backing field through Storage, so LINQ
''' to SQL fills those fields directly when reading rows, and the property setters run only when
''' application code assigns values. Each setter writes its field only when the new value differs
''' and raises no change events. No column is marked IsPrimaryKey and no associations are declared,
''' so relations between these classes exist only as matching GUID or Short columns joined in
''' queries.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.GROUP")>
Public Class GROUP

	''' <summary>
	''' Starts as Guid.Empty until a row or caller sets it. With no member marked IsPrimaryKey, LINQ
	''' to SQL has no identity key for this class, so two queries returning the same GROUPID give
	''' two separate objects.
	''' </summary>
	Private _GROUPID As System.Guid

	''' <summary>
	''' The setter does not check the NVarChar(7) limit. An eight-character string is accepted in
	''' memory, and only the database enforces the length when the value is written.
	''' </summary>
	Private _ACCESS_LEVEL As String

	Private _ADDRESS_1 As String

	Private _ADDRESS_2 As String

	Private _ADDRESS_3 As String

	Private _CITY As String

	Private _COUNTRY As String

	''' <summary>
	''' A non-nullable Date defaults to Date.MinValue, which is 0001-01-01. That is below SQL Server
	''' DateTime's lower bound of 1753-01-01, so a new GROUP sent to the database without setting
	''' this field fails with a date overflow.
	''' </summary>
	Private _CREATE_DATE As Date

	''' <summary>
	''' Nothing here stands for a NULL column, which is different from Date.MinValue. Compare
	''' CREATE_DATE, which cannot hold Nothing.
	''' </summary>
	Private _EDIT_DATE As System.Nullable(Of Date)

	Private _GROUP_DESCRIPTION As String

	Private _GROUP_NAME As String

	Private _HAS_SUBGROUPS As Boolean

	Private _HIERARCHY_LEVEL As System.Nullable(Of Integer)

	Private _IMPORT_DATE As System.Nullable(Of Date)

	Private _LAST_EDITED_BY As String

	Private _PARENTGROUPID As System.Nullable(Of System.Guid)

	Private _IS_PRIVATE As Boolean

	Private _RECORD_CREATOR As String

	Private _RECORD_MANAGER As String

	Private _STATE As String

	Private _ZIP_CODE As String

	Private _SUBGROUPS As String

	Private _PRIVATE As String

	''' <summary>
	''' Leaves every field at its CLR default: strings Nothing, Booleans False, Guids Guid.Empty and
	''' nullables Nothing. LINQ to SQL uses this parameterless constructor when materializing rows,
	''' then sets fields through Storage.
	''' </summary>
	Public Sub New()
		MyBase.New()
	End Sub

	''' <summary>
	''' Because Storage names _GROUPID, LINQ to SQL reads and writes the field itself and bypasses
	''' the setter below. Any logic added to the setter would not run for loaded rows.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROUPID", DbType:="UniqueIdentifier NOT NULL")>
	Public Property GROUPID() As System.Guid
		Get
			Return Me._GROUPID
		End Get
		Set(value As System.Guid)
			' Guid equality compares all 128 bits. An equal value skips the assignment, and since
			' no event is raised the object is left exactly as it was.
			If ((Me._GROUPID = value) = False) Then
				Me._GROUPID = value
			End If
		End Set
	End Property

	''' <summary>
	''' CanBeNull:=False and NOT NULL tell LINQ to SQL the column never holds NULL. The field still
	''' starts as Nothing after New, so callers must assign it before inserting.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESS_LEVEL", DbType:="NVarChar(7) NOT NULL", CanBeNull:=False)>
	Public Property ACCESS_LEVEL() As String
		Get
			Return Me._ACCESS_LEVEL
		End Get
		Set(value As String)
			' The Shared String.Equals accepts Nothing on either side without throwing and
			' compares ordinally, so it is case-sensitive. "Admin" replacing "admin" counts as a
			' change, and so does "" replacing Nothing.
			If (String.Equals(Me._ACCESS_LEVEL, value) = False) Then
				Me._ACCESS_LEVEL = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADDRESS_1", DbType:="NVarChar(256)")>
	Public Property ADDRESS_1() As String
		Get
			Return Me._ADDRESS_1
		End Get
		Set(value As String)
			If (String.Equals(Me._ADDRESS_1, value) = False) Then
				Me._ADDRESS_1 = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADDRESS_2", DbType:="NVarChar(256)")>
	Public Property ADDRESS_2() As String
		Get
			Return Me._ADDRESS_2
		End Get
		Set(value As String)
			If (String.Equals(Me._ADDRESS_2, value) = False) Then
				Me._ADDRESS_2 = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADDRESS_3", DbType:="NVarChar(256)")>
	Public Property ADDRESS_3() As String
		Get
			Return Me._ADDRESS_3
		End Get
		Set(value As String)
			If (String.Equals(Me._ADDRESS_3, value) = False) Then
				Me._ADDRESS_3 = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CITY", DbType:="NVarChar(256)")>
	Public Property CITY() As String
		Get
			Return Me._CITY
		End Get
		Set(value As String)
			If (String.Equals(Me._CITY, value) = False) Then
				Me._CITY = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COUNTRY", DbType:="NVarChar(256)")>
	Public Property COUNTRY() As String
		Get
			Return Me._COUNTRY
		End Get
		Set(value As String)
			If (String.Equals(Me._COUNTRY, value) = False) Then
				Me._COUNTRY = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime NOT NULL")>
	Public Property CREATE_DATE() As Date
		Get
			Return Me._CREATE_DATE
		End Get
		Set(value As Date)
			' Date.Compare looks only at Ticks and ignores Kind. A Utc value and a Local value
			' with the same ticks are treated as equal, and the field keeps its old Kind.
			If (Date.Compare(Me._CREATE_DATE, value) <> 0) Then
				Me._CREATE_DATE = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDIT_DATE", DbType:="DateTime")>
	Public Property EDIT_DATE() As System.Nullable(Of Date)
		Get
			Return Me._EDIT_DATE
		End Get
		Set(value As System.Nullable(Of Date))
			' Nullable Equals treats two Nothing values as equal and Nothing against any date as
			' unequal. It works even when _EDIT_DATE has no value, because Nullable is a
			' structure.
			If (Me._EDIT_DATE.Equals(value) = False) Then
				Me._EDIT_DATE = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROUP_DESCRIPTION", DbType:="NVarChar(128)")>
	Public Property GROUP_DESCRIPTION() As String
		Get
			Return Me._GROUP_DESCRIPTION
		End Get
		Set(value As String)
			If (String.Equals(Me._GROUP_DESCRIPTION, value) = False) Then
				Me._GROUP_DESCRIPTION = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROUP_NAME", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)>
	Public Property GROUP_NAME() As String
		Get
			Return Me._GROUP_NAME
		End Get
		Set(value As String)
			If (String.Equals(Me._GROUP_NAME, value) = False) Then
				Me._GROUP_NAME = value
			End If
		End Set
	End Property

	''' <summary>
	''' A Bit column maps to Boolean, with 1 giving True and 0 giving False. NOT NULL keeps it
	''' non-nullable, unlike HIERARCHY_LEVEL below.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HAS_SUBGROUPS", DbType:="Bit NOT NULL")>
	Public Property HAS_SUBGROUPS() As Boolean
		Get
			Return Me._HAS_SUBGROUPS
		End Get
		Set(value As Boolean)
			If ((Me._HAS_SUBGROUPS = value) = False) Then
				Me._HAS_SUBGROUPS = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HIERARCHY_LEVEL", DbType:="Int")>
	Public Property HIERARCHY_LEVEL() As System.Nullable(Of Integer)
		Get
			Return Me._HIERARCHY_LEVEL
		End Get
		Set(value As System.Nullable(Of Integer))
			If (Me._HIERARCHY_LEVEL.Equals(value) = False) Then
				Me._HIERARCHY_LEVEL = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IMPORT_DATE", DbType:="DateTime")>
	Public Property IMPORT_DATE() As System.Nullable(Of Date)
		Get
			Return Me._IMPORT_DATE
		End Get
		Set(value As System.Nullable(Of Date))
			If (Me._IMPORT_DATE.Equals(value) = False) Then
				Me._IMPORT_DATE = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_EDITED_BY", DbType:="NVarChar(128)")>
	Public Property LAST_EDITED_BY() As String
		Get
			Return Me._LAST_EDITED_BY
		End Get
		Set(value As String)
			If (String.Equals(Me._LAST_EDITED_BY, value) = False) Then
				Me._LAST_EDITED_BY = value
			End If
		End Set
	End Property

	''' <summary>
	''' Nothing means the column is NULL. Comparing this nullable Guid with GROUPID in code needs
	''' the HasValue case handled first.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PARENTGROUPID", DbType:="UniqueIdentifier")>
	Public Property PARENTGROUPID() As System.Nullable(Of System.Guid)
		Get
			Return Me._PARENTGROUPID
		End Get
		Set(value As System.Nullable(Of System.Guid))
			If (Me._PARENTGROUPID.Equals(value) = False) Then
				Me._PARENTGROUPID = value
			End If
		End Set
	End Property

	''' <summary>
	''' IS_PRIVATE (Bit) and [PRIVATE] (NVarChar(3)) are mapped as separate columns. Assigning one
	''' does not change the other in this class, so keeping them consistent is up to the caller or
	''' the database.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_PRIVATE", DbType:="Bit NOT NULL")>
	Public Property IS_PRIVATE() As Boolean
		Get
			Return Me._IS_PRIVATE
		End Get
		Set(value As Boolean)
			If ((Me._IS_PRIVATE = value) = False) Then
				Me._IS_PRIVATE = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORD_CREATOR", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)>
	Public Property RECORD_CREATOR() As String
		Get
			Return Me._RECORD_CREATOR
		End Get
		Set(value As String)
			If (String.Equals(Me._RECORD_CREATOR, value) = False) Then
				Me._RECORD_CREATOR = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORD_MANAGER", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)>
	Public Property RECORD_MANAGER() As String
		Get
			Return Me._RECORD_MANAGER
		End Get
		Set(value As String)
			If (String.Equals(Me._RECORD_MANAGER, value) = False) Then
				Me._RECORD_MANAGER = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATE", DbType:="NVarChar(256)")>
	Public Property STATE() As String
		Get
			Return Me._STATE
		End Get
		Set(value As String)
			If (String.Equals(Me._STATE, value) = False) Then
				Me._STATE = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZIP_CODE", DbType:="NVarChar(256)")>
	Public Property ZIP_CODE() As String
		Get
			Return Me._ZIP_CODE
		End Get
		Set(value As String)
			If (String.Equals(Me._ZIP_CODE, value) = False) Then
				Me._ZIP_CODE = value
			End If
		End Set
	End Property

	''' <summary>
	''' SUBGROUPS is stored independently of HAS_SUBGROUPS. Nothing here derives one from the other.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SUBGROUPS", DbType:="NVarChar(3) NOT NULL", CanBeNull:=False)>
	Public Property SUBGROUPS() As String
		Get
			Return Me._SUBGROUPS
		End Get
		Set(value As String)
			If (String.Equals(Me._SUBGROUPS, value) = False) Then
				Me._SUBGROUPS = value
			End If
		End Set
	End Property

	''' <summary>
	''' Square brackets let VB use the keyword Private as a property name. Name:="PRIVATE" states
	''' the column name explicitly rather than leaving it to be taken from the member.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRIVATE", Storage:="_PRIVATE", DbType:="NVarChar(3) NOT NULL", CanBeNull:=False)>
	Public Property [PRIVATE]() As String
		Get
			Return Me._PRIVATE
		End Get
		Set(value As String)
			If (String.Equals(Me._PRIVATE, value) = False) Then
				Me._PRIVATE = value
			End If
		End Set
	End Property
End Class

''' <summary>
''' Each row links one group to one activity by two NOT NULL GUIDs. No association attribute exists,
''' so getting a group's activities means joining on GROUPID. Nothing in the class stops the same
''' pair from appearing twice.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.GROUP_ACTIVITY")>
Public Class GROUP_ACTIVITY

	Private _GROUPID As System.Guid

	Private _ACTIVITYID As System.Guid

	Public Sub New()
		MyBase.New()
	End Sub

	''' <summary>
	''' Both GUIDs start as Guid.Empty, so an instance that is inserted without assignment links the
	''' empty GUID on both sides.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROUPID", DbType:="UniqueIdentifier NOT NULL")>
	Public Property GROUPID() As System.Guid
		Get
			Return Me._GROUPID
		End Get
		Set(value As System.Guid)
			If ((Me._GROUPID = value) = False) Then
				Me._GROUPID = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYID", DbType:="UniqueIdentifier NOT NULL")>
	Public Property ACTIVITYID() As System.Guid
		Get
			Return Me._ACTIVITYID
		End Get
		Set(value As System.Guid)
			If ((Me._ACTIVITYID = value) = False) Then
				Me._ACTIVITYID = value
			End If
		End Set
	End Property
End Class

''' <summary>
''' Has the same two-GUID link shape as GROUP_ACTIVITY, here pairing GROUPID with CONTACTID. It gets
''' no primary key or association either, so it is queried through joins.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.GROUP_CONTACT")>
Public Class GROUP_CONTACT

	Private _GROUPID As System.Guid

	Private _CONTACTID As System.Guid

	Public Sub New()
		MyBase.New()
	End Sub

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROUPID", DbType:="UniqueIdentifier NOT NULL")>
	Public Property GROUPID() As System.Guid
		Get
			Return Me._GROUPID
		End Get
		Set(value As System.Guid)
			If ((Me._GROUPID = value) = False) Then
				Me._GROUPID = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier NOT NULL")>
	Public Property CONTACTID() As System.Guid
		Get
			Return Me._CONTACTID
		End Get
		Set(value As System.Guid)
			If ((Me._CONTACTID = value) = False) Then
				Me._CONTACTID = value
			End If
		End Set
	End Property
End Class

''' <summary>
''' Links groups to HISTORY rows. HISTORYID here has the same UniqueIdentifier type as
''' HISTORY.HISTORYID, so a join between the two compares Guid with Guid directly.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.GROUP_HISTORY")>
Public Class GROUP_HISTORY

	Private _GROUPID As System.Guid

	Private _HISTORYID As System.Guid

	Public Sub New()
		MyBase.New()
	End Sub

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROUPID", DbType:="UniqueIdentifier NOT NULL")>
	Public Property GROUPID() As System.Guid
		Get
			Return Me._GROUPID
		End Get
		Set(value As System.Guid)
			If ((Me._GROUPID = value) = False) Then
				Me._GROUPID = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYID", DbType:="UniqueIdentifier NOT NULL")>
	Public Property HISTORYID() As System.Guid
		Get
			Return Me._HISTORYID
		End Get
		Set(value As System.Guid)
			If ((Me._HISTORYID = value) = False) Then
				Me._HISTORYID = value
			End If
		End Set
	End Property
End Class

''' <summary>
''' Pairs GROUPID with NOTEID in the same link layout. The setters only skip assignment of equal
''' GUIDs and do no other checking.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.GROUP_NOTE")>
Public Class GROUP_NOTE

	Private _GROUPID As System.Guid

	Private _NOTEID As System.Guid

	Public Sub New()
		MyBase.New()
	End Sub

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROUPID", DbType:="UniqueIdentifier NOT NULL")>
	Public Property GROUPID() As System.Guid
		Get
			Return Me._GROUPID
		End Get
		Set(value As System.Guid)
			If ((Me._GROUPID = value) = False) Then
				Me._GROUPID = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTEID", DbType:="UniqueIdentifier NOT NULL")>
	Public Property NOTEID() As System.Guid
		Get
			Return Me._NOTEID
		End Get
		Set(value As System.Guid)
			If ((Me._NOTEID = value) = False) Then
				Me._NOTEID = value
			End If
		End Set
	End Property
End Class

''' <summary>
''' Pairs GROUPID with OPPORTUNITYID, so a group can appear in many rows, one per linked
''' opportunity.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.GROUP_OPPORTUNITY")>
Public Class GROUP_OPPORTUNITY

	Private _GROUPID As System.Guid

	Private _OPPORTUNITYID As System.Guid

	Public Sub New()
		MyBase.New()
	End Sub

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROUPID", DbType:="UniqueIdentifier NOT NULL")>
	Public Property GROUPID() As System.Guid
		Get
			Return Me._GROUPID
		End Get
		Set(value As System.Guid)
			If ((Me._GROUPID = value) = False) Then
				Me._GROUPID = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPORTUNITYID", DbType:="UniqueIdentifier NOT NULL")>
	Public Property OPPORTUNITYID() As System.Guid
		Get
			Return Me._OPPORTUNITYID
		End Get
		Set(value As System.Guid)
			If ((Me._OPPORTUNITYID = value) = False) Then
				Me._OPPORTUNITYID = value
			End If
		End Set
	End Property
End Class

''' <summary>
''' History rows differ from GROUP in several column types. IS_PRIVATE is a TinyInt Byte rather than
''' a Bit Boolean, and the start and end times are SmallDateTime rather than DateTime.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.HISTORY")>
Public Class HISTORY

	Private _HISTORYID As System.Guid

	Private _ACCESSOR_ACTIVITY_CLEAREDID As System.Nullable(Of System.Guid)

	Private _CREATE_DATE As Date

	Private _DETAILS As String

	Private _DURATION As System.Nullable(Of Integer)

	Private _EDIT_DATE As System.Nullable(Of Date)

	Private _END_DATE_TIME As Date

	''' <summary>
	''' Short matches SmallInt, the type of HISTORY_TYPE.HISTORYTYPEID, so a join between HISTORY
	''' and HISTORY_TYPE on these members needs no conversion.
	''' </summary>
	Private _HISTORYTYPEID As Short

	Private _LAST_EDITED_BY As String

	''' <summary>
	''' A Byte holds 0 through 255, so values other than 0 and 1 fit here, unlike the Boolean
	''' IS_PRIVATE on GROUP.
	''' </summary>
	Private _IS_PRIVATE As Byte

	Private _RECORD_CREATOR As String

	Private _RECORD_MANAGER As String

	Private _REGARDING As String

	Private _START_DATE_TIME As Date

	Private _PRIVATE As String

	Private _HISTORY_TYPE As String

	''' <summary>
	''' START_DATE_TIME and END_DATE_TIME default to Date.MinValue, which lies below SmallDateTime's
	''' minimum of 1900-01-01. Both must be set before an insert.
	''' </summary>
	Public Sub New()
		MyBase.New()
	End Sub

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYID", DbType:="UniqueIdentifier NOT NULL")>
	Public Property HISTORYID() As System.Guid
		Get
			Return Me._HISTORYID
		End Get
		Set(value As System.Guid)
			If ((Me._HISTORYID = value) = False) Then
				Me._HISTORYID = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSOR_ACTIVITY_CLEAREDID", DbType:="UniqueIdentifier")>
	Public Property ACCESSOR_ACTIVITY_CLEAREDID() As System.Nullable(Of System.Guid)
		Get
			Return Me._ACCESSOR_ACTIVITY_CLEAREDID
		End Get
		Set(value As System.Nullable(Of System.Guid))
			If (Me._ACCESSOR_ACTIVITY_CLEAREDID.Equals(value) = False) Then
				Me._ACCESSOR_ACTIVITY_CLEAREDID = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime NOT NULL")>
	Public Property CREATE_DATE() As Date
		Get
			Return Me._CREATE_DATE
		End Get
		Set(value As Date)
			If (Date.Compare(Me._CREATE_DATE, value) <> 0) Then
				Me._CREATE_DATE = value
			End If
		End Set
	End Property

	''' <summary>
	''' UpdateCheck.Never leaves DETAILS out of the optimistic-concurrency comparison that LINQ to
	''' SQL builds into an UPDATE's WHERE clause. A change made elsewhere to this NVarChar(MAX) text
	''' alone therefore causes no conflict.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DETAILS", DbType:="NVarChar(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
	Public Property DETAILS() As String
		Get
			Return Me._DETAILS
		End Get
		Set(value As String)
			If (String.Equals(Me._DETAILS, value) = False) Then
				Me._DETAILS = value
			End If
		End Set
	End Property

	''' <summary>
	''' This is a nullable Int with no unit shown. Setting START_DATE_TIME or END_DATE_TIME does not
	''' recompute it.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DURATION", DbType:="Int")>
	Public Property DURATION() As System.Nullable(Of Integer)
		Get
			Return Me._DURATION
		End Get
		Set(value As System.Nullable(Of Integer))
			If (Me._DURATION.Equals(value) = False) Then
				Me._DURATION = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDIT_DATE", DbType:="DateTime")>
	Public Property EDIT_DATE() As System.Nullable(Of Date)
		Get
			Return Me._EDIT_DATE
		End Get
		Set(value As System.Nullable(Of Date))
			If (Me._EDIT_DATE.Equals(value) = False) Then
				Me._EDIT_DATE = value
			End If
		End Set
	End Property

	''' <summary>
	''' SmallDateTime keeps whole minutes, rounding at 30 seconds, within the range 1900-01-01 to
	''' 2079-06-06. The setter compares at tick precision, so replacing 10:15:00 with 10:15:20
	''' counts as a change, yet both store as 10:15.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_END_DATE_TIME", DbType:="SmallDateTime NOT NULL")>
	Public Property END_DATE_TIME() As Date
		Get
			Return Me._END_DATE_TIME
		End Get
		Set(value As Date)
			' Like CREATE_DATE, this compares Ticks only, so no rounding to the column's minute
			' precision happens in memory.
			If (Date.Compare(Me._END_DATE_TIME, value) <> 0) Then
				Me._END_DATE_TIME = value
			End If
		End Set
	End Property

	''' <summary>
	''' The SmallInt range is -32768 to 32767. No check here ties the value to an existing
	''' HISTORY_TYPE row.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPEID", DbType:="SmallInt NOT NULL")>
	Public Property HISTORYTYPEID() As Short
		Get
			Return Me._HISTORYTYPEID
		End Get
		Set(value As Short)
			If ((Me._HISTORYTYPEID = value) = False) Then
				Me._HISTORYTYPEID = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_EDITED_BY", DbType:="NVarChar(128)")>
	Public Property LAST_EDITED_BY() As String
		Get
			Return Me._LAST_EDITED_BY
		End Get
		Set(value As String)
			If (String.Equals(Me._LAST_EDITED_BY, value) = False) Then
				Me._LAST_EDITED_BY = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_PRIVATE", DbType:="TinyInt NOT NULL")>
	Public Property IS_PRIVATE() As Byte
		Get
			Return Me._IS_PRIVATE
		End Get
		Set(value As Byte)
			' The Byte comparison is numeric, so 1 replacing 1 is skipped and 2 replacing 1 is
			' written.
			If ((Me._IS_PRIVATE = value) = False) Then
				Me._IS_PRIVATE = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORD_CREATOR", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)>
	Public Property RECORD_CREATOR() As String
		Get
			Return Me._RECORD_CREATOR
		End Get
		Set(value As String)
			If (String.Equals(Me._RECORD_CREATOR, value) = False) Then
				Me._RECORD_CREATOR = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORD_MANAGER", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)>
	Public Property RECORD_MANAGER() As String
		Get
			Return Me._RECORD_MANAGER
		End Get
		Set(value As String)
			If (String.Equals(Me._RECORD_MANAGER, value) = False) Then
				Me._RECORD_MANAGER = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REGARDING", DbType:="NVarChar(256)")>
	Public Property REGARDING() As String
		Get
			Return Me._REGARDING
		End Get
		Set(value As String)
			If (String.Equals(Me._REGARDING, value) = False) Then
				Me._REGARDING = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_START_DATE_TIME", DbType:="SmallDateTime NOT NULL")>
	Public Property START_DATE_TIME() As Date
		Get
			Return Me._START_DATE_TIME
		End Get
		Set(value As Date)
			If (Date.Compare(Me._START_DATE_TIME, value) <> 0) Then
				Me._START_DATE_TIME = value
			End If
		End Set
	End Property

	''' <summary>
	''' This is a separate NVarChar(3) column next to the TinyInt IS_PRIVATE. Assigning either
	''' leaves the other as it was.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRIVATE", Storage:="_PRIVATE", DbType:="NVarChar(3) NOT NULL", CanBeNull:=False)>
	Public Property [PRIVATE]() As String
		Get
			Return Me._PRIVATE
		End Get
		Set(value As String)
			If (String.Equals(Me._PRIVATE, value) = False) Then
				Me._PRIVATE = value
			End If
		End Set
	End Property

	''' <summary>
	''' This string column is stored on HISTORY itself as NVarChar(64), the same size as
	''' HISTORY_TYPE's own HISTORY_TYPE column. Nothing here keeps the two in step with
	''' HISTORYTYPEID.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORY_TYPE", DbType:="NVarChar(64) NOT NULL", CanBeNull:=False)>
	Public Property HISTORY_TYPE() As String
		Get
			Return Me._HISTORY_TYPE
		End Get
		Set(value As String)
			If (String.Equals(Me._HISTORY_TYPE, value) = False) Then
				Me._HISTORY_TYPE = value
			End If
		End Set
	End Property
End Class

''' <summary>
''' Lookup rows for history types, carrying both a GUID (HISTORYTYPEGUID) and a Short
''' (HISTORYTYPEID). HISTORY refers to a type only through the Short.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.HISTORY_TYPE")>
Public Class HISTORY_TYPE

	Private _HISTORYTYPEGUID As System.Guid

	Private _ACTIVITYTYPEID As System.Nullable(Of Short)

	Private _CREATE_DATE As Date

	Private _DESCRIPTION As String

	Private _EDIT_DATE As System.Nullable(Of Date)

	''' <summary>
	''' The member is named HISTORY_TYPE1 because the class itself is named HISTORY_TYPE. The column
	''' mapping below restores the real column name.
	''' </summary>
	Private _HISTORY_TYPE1 As String

	Private _HISTORYTYPEGROUPID As Short

	Private _HISTORYTYPEID As Short

	Private _IS_ACTIVE As Boolean

	Private _IS_CUSTOM As Boolean

	Private _IS_DEFAULT As Boolean

	Private _IS_USER_RECORDABLE As Boolean

	Private _ACTIVE As String

	Private _CUSTOM As String

	Private _DEFAULT As String

	Private _USER_RECORDABLE As String

	Public Sub New()
		MyBase.New()
	End Sub

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPEGUID", DbType:="UniqueIdentifier NOT NULL")>
	Public Property HISTORYTYPEGUID() As System.Guid
		Get
			Return Me._HISTORYTYPEGUID
		End Get
		Set(value As System.Guid)
			If ((Me._HISTORYTYPEGUID = value) = False) Then
				Me._HISTORYTYPEGUID = value
			End If
		End Set
	End Property

	''' <summary>
	''' A nullable SmallInt, so Nothing stands for NULL. This differs from the non-nullable
	''' HISTORYTYPEGROUPID and HISTORYTYPEID.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYTYPEID", DbType:="SmallInt")>
	Public Property ACTIVITYTYPEID() As System.Nullable(Of Short)
		Get
			Return Me._ACTIVITYTYPEID
		End Get
		Set(value As System.Nullable(Of Short))
			If (Me._ACTIVITYTYPEID.Equals(value) = False) Then
				Me._ACTIVITYTYPEID = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime NOT NULL")>
	Public Property CREATE_DATE() As Date
		Get
			Return Me._CREATE_DATE
		End Get
		Set(value As Date)
			If (Date.Compare(Me._CREATE_DATE, value) <> 0) Then
				Me._CREATE_DATE = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(128)")>
	Public Property DESCRIPTION() As String
		Get
			Return Me._DESCRIPTION
		End Get
		Set(value As String)
			If (String.Equals(Me._DESCRIPTION, value) = False) Then
				Me._DESCRIPTION = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDIT_DATE", DbType:="DateTime")>
	Public Property EDIT_DATE() As System.Nullable(Of Date)
		Get
			Return Me._EDIT_DATE
		End Get
		Set(value As System.Nullable(Of Date))
			If (Me._EDIT_DATE.Equals(value) = False) Then
				Me._EDIT_DATE = value
			End If
		End Set
	End Property

	''' <summary>
	''' Name:="HISTORY_TYPE" points the HISTORY_TYPE1 member at the HISTORY_TYPE column. Without it,
	''' the mapping would look for a column called HISTORY_TYPE1.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="HISTORY_TYPE", Storage:="_HISTORY_TYPE1", DbType:="NVarChar(64) NOT NULL", CanBeNull:=False)>
	Public Property HISTORY_TYPE1() As String
		Get
			Return Me._HISTORY_TYPE1
		End Get
		Set(value As String)
			If (String.Equals(Me._HISTORY_TYPE1, value) = False) Then
				Me._HISTORY_TYPE1 = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPEGROUPID", DbType:="SmallInt NOT NULL")>
	Public Property HISTORYTYPEGROUPID() As Short
		Get
			Return Me._HISTORYTYPEGROUPID
		End Get
		Set(value As Short)
			If ((Me._HISTORYTYPEGROUPID = value) = False) Then
				Me._HISTORYTYPEGROUPID = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYTYPEID", DbType:="SmallInt NOT NULL")>
	Public Property HISTORYTYPEID() As Short
		Get
			Return Me._HISTORYTYPEID
		End Get
		Set(value As Short)
			If ((Me._HISTORYTYPEID = value) = False) Then
				Me._HISTORYTYPEID = value
			End If
		End Set
	End Property

	''' <summary>
	''' Each of the four Bit flags (IS_ACTIVE, IS_CUSTOM, IS_DEFAULT, IS_USER_RECORDABLE) has an
	''' NVarChar(3) column with a related name further down. Every column is mapped and set on its
	''' own.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_ACTIVE", DbType:="Bit NOT NULL")>
	Public Property IS_ACTIVE() As Boolean
		Get
			Return Me._IS_ACTIVE
		End Get
		Set(value As Boolean)
			If ((Me._IS_ACTIVE = value) = False) Then
				Me._IS_ACTIVE = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_CUSTOM", DbType:="Bit NOT NULL")>
	Public Property IS_CUSTOM() As Boolean
		Get
			Return Me._IS_CUSTOM
		End Get
		Set(value As Boolean)
			If ((Me._IS_CUSTOM = value) = False) Then
				Me._IS_CUSTOM = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_DEFAULT", DbType:="Bit NOT NULL")>
	Public Property IS_DEFAULT() As Boolean
		Get
			Return Me._IS_DEFAULT
		End Get
		Set(value As Boolean)
			If ((Me._IS_DEFAULT = value) = False) Then
				Me._IS_DEFAULT = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_USER_RECORDABLE", DbType:="Bit NOT NULL")>
	Public Property IS_USER_RECORDABLE() As Boolean
		Get
			Return Me._IS_USER_RECORDABLE
		End Get
		Set(value As Boolean)
			If ((Me._IS_USER_RECORDABLE = value) = False) Then
				Me._IS_USER_RECORDABLE = value
			End If
		End Set
	End Property

	''' <summary>
	''' This is a NOT NULL three-character string, independent of IS_ACTIVE. Its field is Nothing
	''' after New until a row or caller fills it.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVE", DbType:="NVarChar(3) NOT NULL", CanBeNull:=False)>
	Public Property ACTIVE() As String
		Get
			Return Me._ACTIVE
		End Get
		Set(value As String)
			If (String.Equals(Me._ACTIVE, value) = False) Then
				Me._ACTIVE = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CUSTOM", DbType:="NVarChar(3) NOT NULL", CanBeNull:=False)>
	Public Property CUSTOM() As String
		Get
			Return Me._CUSTOM
		End Get
		Set(value As String)
			If (String.Equals(Me._CUSTOM, value) = False) Then
				Me._CUSTOM = value
			End If
		End Set
	End Property

	''' <summary>
	''' Brackets escape the VB keyword Default for use as a member name, and Name:="DEFAULT" fixes
	''' the column name explicitly.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="DEFAULT", Storage:="_DEFAULT", DbType:="NVarChar(3) NOT NULL", CanBeNull:=False)>
	Public Property [DEFAULT]() As String
		Get
			Return Me._DEFAULT
		End Get
		Set(value As String)
			If (String.Equals(Me._DEFAULT, value) = False) Then
				Me._DEFAULT = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USER_RECORDABLE", DbType:="NVarChar(3) NOT NULL", CanBeNull:=False)>
	Public Property USER_RECORDABLE() As String
		Get
			Return Me._USER_RECORDABLE
		End Get
		Set(value As String)
			' As in every string setter here, the ordinal comparison means a change of letter case
			' alone, such as "yes" becoming "Yes", is written.
			If (String.Equals(Me._USER_RECORDABLE, value) = False) Then
				Me._USER_RECORDABLE = value
			End If
		End Set
	End Property
End Class
