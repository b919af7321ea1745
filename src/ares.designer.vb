Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VWX_SYNCROW_ADD")>  _
Partial Public Class VWX_SYNCROW_ADD
	
	Private _ACTIONDATE As Date
	
	Private _SYNCROWID As Integer
	
	Private _ORIGIN_SYNCDBID As Short
	
	Private _TABLENAME As String
	
	Private _ROWID1 As System.Guid
	
	Private _ROWID2 As System.Nullable(Of System.Guid)
	
	Private _ROWID3 As System.Nullable(Of System.Guid)
	
	Private _TABLELUID As Short
	
	Private _ACCESSORLUID As System.Nullable(Of Short)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIONDATE", DbType:="DateTime NOT NULL")>  _
	Public Property ACTIONDATE() As Date
		Get
			Return Me._ACTIONDATE
		End Get
		Set
			If ((Me._ACTIONDATE = value)  _
						= false) Then
				Me._ACTIONDATE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWID", DbType:="Int NOT NULL")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGIN_SYNCDBID", DbType:="SmallInt NOT NULL")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLENAME", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property TABLENAME() As String
		Get
			Return Me._TABLENAME
		End Get
		Set
			If (String.Equals(Me._TABLENAME, value) = false) Then
				Me._TABLENAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID1", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property ROWID1() As System.Guid
		Get
			Return Me._ROWID1
		End Get
		Set
			If ((Me._ROWID1 = value)  _
						= false) Then
				Me._ROWID1 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID2", DbType:="UniqueIdentifier")>  _
	Public Property ROWID2() As System.Nullable(Of System.Guid)
		Get
			Return Me._ROWID2
		End Get
		Set
			If (Me._ROWID2.Equals(value) = false) Then
				Me._ROWID2 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID3", DbType:="UniqueIdentifier")>  _
	Public Property ROWID3() As System.Nullable(Of System.Guid)
		Get
			Return Me._ROWID3
		End Get
		Set
			If (Me._ROWID3.Equals(value) = false) Then
				Me._ROWID3 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLELUID", DbType:="SmallInt NOT NULL")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORLUID", DbType:="SmallInt")>  _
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
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VWX_SYNCROW_DELETE")>  _
Partial Public Class VWX_SYNCROW_DELETE
	
	Private _ACTIONDATE As Date
	
	Private _SYNCROWID As Integer
	
	Private _ORIGIN_SYNCDBID As Short
	
	Private _TABLENAME As String
	
	Private _ROWID1 As System.Nullable(Of System.Guid)
	
	Private _ROWID2 As System.Nullable(Of System.Guid)
	
	Private _ROWID3 As System.Nullable(Of System.Guid)
	
	Private _CONTACTID As System.Nullable(Of System.Guid)
	
	Private _GROUPID As System.Nullable(Of System.Guid)
	
	Private _COMPANYID As System.Nullable(Of System.Guid)
	
	Private _ACTIVITYID As System.Nullable(Of System.Guid)
	
	Private _NOTEID As System.Nullable(Of System.Guid)
	
	Private _HISTORYID As System.Nullable(Of System.Guid)
	
	Private _OPPORTUNITYID As System.Nullable(Of System.Guid)
	
	Private _ROWINFO As String
	
	Private _TABLELUID As System.Nullable(Of Short)
	
	Private _ACCESSORLUID As System.Nullable(Of Short)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIONDATE", DbType:="DateTime NOT NULL")>  _
	Public Property ACTIONDATE() As Date
		Get
			Return Me._ACTIONDATE
		End Get
		Set
			If ((Me._ACTIONDATE = value)  _
						= false) Then
				Me._ACTIONDATE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWID", DbType:="Int NOT NULL")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGIN_SYNCDBID", DbType:="SmallInt NOT NULL")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLENAME", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property TABLENAME() As String
		Get
			Return Me._TABLENAME
		End Get
		Set
			If (String.Equals(Me._TABLENAME, value) = false) Then
				Me._TABLENAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID1", DbType:="UniqueIdentifier")>  _
	Public Property ROWID1() As System.Nullable(Of System.Guid)
		Get
			Return Me._ROWID1
		End Get
		Set
			If (Me._ROWID1.Equals(value) = false) Then
				Me._ROWID1 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID2", DbType:="UniqueIdentifier")>  _
	Public Property ROWID2() As System.Nullable(Of System.Guid)
		Get
			Return Me._ROWID2
		End Get
		Set
			If (Me._ROWID2.Equals(value) = false) Then
				Me._ROWID2 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID3", DbType:="UniqueIdentifier")>  _
	Public Property ROWID3() As System.Nullable(Of System.Guid)
		Get
			Return Me._ROWID3
		End Get
		Set
			If (Me._ROWID3.Equals(value) = false) Then
				Me._ROWID3 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier")>  _
	Public Property CONTACTID() As System.Nullable(Of System.Guid)
		Get
			Return Me._CONTACTID
		End Get
		Set
			If (Me._CONTACTID.Equals(value) = false) Then
				Me._CONTACTID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROUPID", DbType:="UniqueIdentifier")>  _
	Public Property GROUPID() As System.Nullable(Of System.Guid)
		Get
			Return Me._GROUPID
		End Get
		Set
			If (Me._GROUPID.Equals(value) = false) Then
				Me._GROUPID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYID", DbType:="UniqueIdentifier")>  _
	Public Property COMPANYID() As System.Nullable(Of System.Guid)
		Get
			Return Me._COMPANYID
		End Get
		Set
			If (Me._COMPANYID.Equals(value) = false) Then
				Me._COMPANYID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYID", DbType:="UniqueIdentifier")>  _
	Public Property ACTIVITYID() As System.Nullable(Of System.Guid)
		Get
			Return Me._ACTIVITYID
		End Get
		Set
			If (Me._ACTIVITYID.Equals(value) = false) Then
				Me._ACTIVITYID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTEID", DbType:="UniqueIdentifier")>  _
	Public Property NOTEID() As System.Nullable(Of System.Guid)
		Get
			Return Me._NOTEID
		End Get
		Set
			If (Me._NOTEID.Equals(value) = false) Then
				Me._NOTEID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYID", DbType:="UniqueIdentifier")>  _
	Public Property HISTORYID() As System.Nullable(Of System.Guid)
		Get
			Return Me._HISTORYID
		End Get
		Set
			If (Me._HISTORYID.Equals(value) = false) Then
				Me._HISTORYID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPORTUNITYID", DbType:="UniqueIdentifier")>  _
	Public Property OPPORTUNITYID() As System.Nullable(Of System.Guid)
		Get
			Return Me._OPPORTUNITYID
		End Get
		Set
			If (Me._OPPORTUNITYID.Equals(value) = false) Then
				Me._OPPORTUNITYID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWINFO", DbType:="NVarChar(512)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLELUID", DbType:="SmallInt")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORLUID", DbType:="SmallInt")>  _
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
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VWX_SYNCROW_EXCEPTION")>  _
Partial Public Class VWX_SYNCROW_EXCEPTION
	
	Private _TABLENAME As String
	
	Private _SYNCDBMAPID As Short
	
	Private _SYNCROWID As System.Nullable(Of Integer)
	
	Private _ROWID1 As System.Guid
	
	Private _ROWID2 As System.Nullable(Of System.Guid)
	
	Private _ROWID3 As System.Nullable(Of System.Guid)
	
	Private _TABLELUID As Short
	
	Private _ACTIONCODE As String
	
	Private _ACTIONDATE As Date
	
	Private _DB_ERRORNUM As System.Nullable(Of Integer)
	
	Private _DETAILS As String
	
	Private _STATUSNUM As Byte
	
	Private _REF_ROWEXCEPTIONID As System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLENAME", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property TABLENAME() As String
		Get
			Return Me._TABLENAME
		End Get
		Set
			If (String.Equals(Me._TABLENAME, value) = false) Then
				Me._TABLENAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPID", DbType:="SmallInt NOT NULL")>  _
	Public Property SYNCDBMAPID() As Short
		Get
			Return Me._SYNCDBMAPID
		End Get
		Set
			If ((Me._SYNCDBMAPID = value)  _
						= false) Then
				Me._SYNCDBMAPID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWID", DbType:="Int")>  _
	Public Property SYNCROWID() As System.Nullable(Of Integer)
		Get
			Return Me._SYNCROWID
		End Get
		Set
			If (Me._SYNCROWID.Equals(value) = false) Then
				Me._SYNCROWID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID1", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property ROWID1() As System.Guid
		Get
			Return Me._ROWID1
		End Get
		Set
			If ((Me._ROWID1 = value)  _
						= false) Then
				Me._ROWID1 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID2", DbType:="UniqueIdentifier")>  _
	Public Property ROWID2() As System.Nullable(Of System.Guid)
		Get
			Return Me._ROWID2
		End Get
		Set
			If (Me._ROWID2.Equals(value) = false) Then
				Me._ROWID2 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID3", DbType:="UniqueIdentifier")>  _
	Public Property ROWID3() As System.Nullable(Of System.Guid)
		Get
			Return Me._ROWID3
		End Get
		Set
			If (Me._ROWID3.Equals(value) = false) Then
				Me._ROWID3 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLELUID", DbType:="SmallInt NOT NULL")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIONCODE", DbType:="Char(2) NOT NULL", CanBeNull:=false)>  _
	Public Property ACTIONCODE() As String
		Get
			Return Me._ACTIONCODE
		End Get
		Set
			If (String.Equals(Me._ACTIONCODE, value) = false) Then
				Me._ACTIONCODE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIONDATE", DbType:="DateTime NOT NULL")>  _
	Public Property ACTIONDATE() As Date
		Get
			Return Me._ACTIONDATE
		End Get
		Set
			If ((Me._ACTIONDATE = value)  _
						= false) Then
				Me._ACTIONDATE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DB_ERRORNUM", DbType:="Int")>  _
	Public Property DB_ERRORNUM() As System.Nullable(Of Integer)
		Get
			Return Me._DB_ERRORNUM
		End Get
		Set
			If (Me._DB_ERRORNUM.Equals(value) = false) Then
				Me._DB_ERRORNUM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DETAILS", DbType:="NVarChar(1000)")>  _
	Public Property DETAILS() As String
		Get
			Return Me._DETAILS
		End Get
		Set
			If (String.Equals(Me._DETAILS, value) = false) Then
				Me._DETAILS = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUSNUM", DbType:="TinyInt NOT NULL")>  _
	Public Property STATUSNUM() As Byte
		Get
			Return Me._STATUSNUM
		End Get
		Set
			If ((Me._STATUSNUM = value)  _
						= false) Then
				Me._STATUSNUM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REF_ROWEXCEPTIONID", DbType:="Int")>  _
	Public Property REF_ROWEXCEPTIONID() As System.Nullable(Of Integer)
		Get
			Return Me._REF_ROWEXCEPTIONID
		End Get
		Set
			If (Me._REF_ROWEXCEPTIONID.Equals(value) = false) Then
				Me._REF_ROWEXCEPTIONID = value
			End If
		End Set
	End Property
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VWX_SYNCROW_FILE")>  _
Partial Public Class VWX_SYNCROW_FILE
	
	Private _SYNCROWID As Integer
	
	Private _APPLYDATE As Date
	
	Private _ACTIONDATE As Date
	
	Private _ACTIONCODE As String
	
	Private _ORIGIN_SYNCDBID As Short
	
	Private _FILENAME As String
	
	Private _FOLDERID As Byte
	
	Private _PATH As String
	
	Private _EXTENSIONS As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWID", DbType:="Int NOT NULL")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_APPLYDATE", DbType:="DateTime NOT NULL")>  _
	Public Property APPLYDATE() As Date
		Get
			Return Me._APPLYDATE
		End Get
		Set
			If ((Me._APPLYDATE = value)  _
						= false) Then
				Me._APPLYDATE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIONDATE", DbType:="DateTime NOT NULL")>  _
	Public Property ACTIONDATE() As Date
		Get
			Return Me._ACTIONDATE
		End Get
		Set
			If ((Me._ACTIONDATE = value)  _
						= false) Then
				Me._ACTIONDATE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIONCODE", DbType:="NVarChar(2) NOT NULL", CanBeNull:=false)>  _
	Public Property ACTIONCODE() As String
		Get
			Return Me._ACTIONCODE
		End Get
		Set
			If (String.Equals(Me._ACTIONCODE, value) = false) Then
				Me._ACTIONCODE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGIN_SYNCDBID", DbType:="SmallInt NOT NULL")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FILENAME", DbType:="NVarChar(512) NOT NULL", CanBeNull:=false)>  _
	Public Property [FILENAME]() As String
		Get
			Return Me._FILENAME
		End Get
		Set
			If (String.Equals(Me._FILENAME, value) = false) Then
				Me._FILENAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FOLDERID", DbType:="TinyInt NOT NULL")>  _
	Public Property FOLDERID() As Byte
		Get
			Return Me._FOLDERID
		End Get
		Set
			If ((Me._FOLDERID = value)  _
						= false) Then
				Me._FOLDERID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PATH", DbType:="NVarChar(256)")>  _
	Public Property PATH() As String
		Get
			Return Me._PATH
		End Get
		Set
			If (String.Equals(Me._PATH, value) = false) Then
				Me._PATH = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EXTENSIONS", DbType:="NVarChar(1024)")>  _
	Public Property EXTENSIONS() As String
		Get
			Return Me._EXTENSIONS
		End Get
		Set
			If (String.Equals(Me._EXTENSIONS, value) = false) Then
				Me._EXTENSIONS = value
			End If
		End Set
	End Property
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VWX_SYNCROW_UPDATE")>  _
Partial Public Class VWX_SYNCROW_UPDATE
	
	Private _TABLENAME As String
	
	Private _SYNCROWID As Integer
	
	Private _ROWID1 As System.Guid
	
	Private _ROWID2 As System.Nullable(Of System.Guid)
	
	Private _ROWID3 As System.Nullable(Of System.Guid)
	
	Private _COLUMNLUID As Short
	
	Private _COLUMNNAME As String
	
	Private _ACTIONDATE As Date
	
	Private _APPLYDATE As Date
	
	Private _COLUMNVALUE As String
	
	Private _ORIGIN_SYNCDBID As Short
	
	Private _TABLELUID As Short
	
	Private _ACCESSORLUID As System.Nullable(Of Short)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLENAME", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property TABLENAME() As String
		Get
			Return Me._TABLENAME
		End Get
		Set
			If (String.Equals(Me._TABLENAME, value) = false) Then
				Me._TABLENAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWID", DbType:="Int NOT NULL")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID1", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property ROWID1() As System.Guid
		Get
			Return Me._ROWID1
		End Get
		Set
			If ((Me._ROWID1 = value)  _
						= false) Then
				Me._ROWID1 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID2", DbType:="UniqueIdentifier")>  _
	Public Property ROWID2() As System.Nullable(Of System.Guid)
		Get
			Return Me._ROWID2
		End Get
		Set
			If (Me._ROWID2.Equals(value) = false) Then
				Me._ROWID2 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID3", DbType:="UniqueIdentifier")>  _
	Public Property ROWID3() As System.Nullable(Of System.Guid)
		Get
			Return Me._ROWID3
		End Get
		Set
			If (Me._ROWID3.Equals(value) = false) Then
				Me._ROWID3 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNLUID", DbType:="SmallInt NOT NULL")>  _
	Public Property COLUMNLUID() As Short
		Get
			Return Me._COLUMNLUID
		End Get
		Set
			If ((Me._COLUMNLUID = value)  _
						= false) Then
				Me._COLUMNLUID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property COLUMNNAME() As String
		Get
			Return Me._COLUMNNAME
		End Get
		Set
			If (String.Equals(Me._COLUMNNAME, value) = false) Then
				Me._COLUMNNAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIONDATE", DbType:="DateTime NOT NULL")>  _
	Public Property ACTIONDATE() As Date
		Get
			Return Me._ACTIONDATE
		End Get
		Set
			If ((Me._ACTIONDATE = value)  _
						= false) Then
				Me._ACTIONDATE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_APPLYDATE", DbType:="DateTime NOT NULL")>  _
	Public Property APPLYDATE() As Date
		Get
			Return Me._APPLYDATE
		End Get
		Set
			If ((Me._APPLYDATE = value)  _
						= false) Then
				Me._APPLYDATE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNVALUE", DbType:="NVarChar(500)")>  _
	Public Property COLUMNVALUE() As String
		Get
			Return Me._COLUMNVALUE
		End Get
		Set
			If (String.Equals(Me._COLUMNVALUE, value) = false) Then
				Me._COLUMNVALUE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGIN_SYNCDBID", DbType:="SmallInt NOT NULL")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLELUID", DbType:="SmallInt NOT NULL")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORLUID", DbType:="SmallInt")>  _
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
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VWX_TABLEKEYINFO")>  _
Partial Public Class VWX_TABLEKEYINFO
	
	Private _TABLEID As System.Guid
	
	Private _TABLENAME As String
	
	Private _TABLEDISPLAY As String
	
	Private _KEYNAME As String
	
	Private _KEYDISPLAY As String
	
	Private _KEYTYPE As String
	
	Private _ISKEY As Boolean
	
	Private _ISCUSTOM As Boolean
	
	Private _ISREMOVEABLE As Boolean
	
	Private _NUMCOLUMNS As Byte
	
	Private _SQLTEXT As String
	
	Private _COLUMNID As System.Guid
	
	Private _COLUMNNAME As String
	
	Private _COLUMNDISPLAY As String
	
	Private _ALIASNAME As String
	
	Private _ISDISPLAYED As Boolean
	
	Private _ISDEFINEFIELD As Boolean
	
	Private _ORDINAL As Short
	
	Private _ACTDATATYPE As String
	
	Private _PHYDATATYPE As String
	
	Private _TYPENUM As Byte
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLEID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property TABLEID() As System.Guid
		Get
			Return Me._TABLEID
		End Get
		Set
			If ((Me._TABLEID = value)  _
						= false) Then
				Me._TABLEID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLENAME", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property TABLENAME() As String
		Get
			Return Me._TABLENAME
		End Get
		Set
			If (String.Equals(Me._TABLENAME, value) = false) Then
				Me._TABLENAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLEDISPLAY", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property TABLEDISPLAY() As String
		Get
			Return Me._TABLEDISPLAY
		End Get
		Set
			If (String.Equals(Me._TABLEDISPLAY, value) = false) Then
				Me._TABLEDISPLAY = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KEYNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property KEYNAME() As String
		Get
			Return Me._KEYNAME
		End Get
		Set
			If (String.Equals(Me._KEYNAME, value) = false) Then
				Me._KEYNAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KEYDISPLAY", DbType:="NVarChar(64)")>  _
	Public Property KEYDISPLAY() As String
		Get
			Return Me._KEYDISPLAY
		End Get
		Set
			If (String.Equals(Me._KEYDISPLAY, value) = false) Then
				Me._KEYDISPLAY = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KEYTYPE", DbType:="NChar(2) NOT NULL", CanBeNull:=false)>  _
	Public Property KEYTYPE() As String
		Get
			Return Me._KEYTYPE
		End Get
		Set
			If (String.Equals(Me._KEYTYPE, value) = false) Then
				Me._KEYTYPE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISKEY", DbType:="Bit NOT NULL")>  _
	Public Property ISKEY() As Boolean
		Get
			Return Me._ISKEY
		End Get
		Set
			If ((Me._ISKEY = value)  _
						= false) Then
				Me._ISKEY = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISCUSTOM", DbType:="Bit NOT NULL")>  _
	Public Property ISCUSTOM() As Boolean
		Get
			Return Me._ISCUSTOM
		End Get
		Set
			If ((Me._ISCUSTOM = value)  _
						= false) Then
				Me._ISCUSTOM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISREMOVEABLE", DbType:="Bit NOT NULL")>  _
	Public Property ISREMOVEABLE() As Boolean
		Get
			Return Me._ISREMOVEABLE
		End Get
		Set
			If ((Me._ISREMOVEABLE = value)  _
						= false) Then
				Me._ISREMOVEABLE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NUMCOLUMNS", DbType:="TinyInt NOT NULL")>  _
	Public Property NUMCOLUMNS() As Byte
		Get
			Return Me._NUMCOLUMNS
		End Get
		Set
			If ((Me._NUMCOLUMNS = value)  _
						= false) Then
				Me._NUMCOLUMNS = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SQLTEXT", DbType:="NVarChar(256)")>  _
	Public Property SQLTEXT() As String
		Get
			Return Me._SQLTEXT
		End Get
		Set
			If (String.Equals(Me._SQLTEXT, value) = false) Then
				Me._SQLTEXT = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property COLUMNID() As System.Guid
		Get
			Return Me._COLUMNID
		End Get
		Set
			If ((Me._COLUMNID = value)  _
						= false) Then
				Me._COLUMNID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property COLUMNNAME() As String
		Get
			Return Me._COLUMNNAME
		End Get
		Set
			If (String.Equals(Me._COLUMNNAME, value) = false) Then
				Me._COLUMNNAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNDISPLAY", DbType:="NVarChar(192) NOT NULL", CanBeNull:=false)>  _
	Public Property COLUMNDISPLAY() As String
		Get
			Return Me._COLUMNDISPLAY
		End Get
		Set
			If (String.Equals(Me._COLUMNDISPLAY, value) = false) Then
				Me._COLUMNDISPLAY = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ALIASNAME", DbType:="NVarChar(64)")>  _
	Public Property ALIASNAME() As String
		Get
			Return Me._ALIASNAME
		End Get
		Set
			If (String.Equals(Me._ALIASNAME, value) = false) Then
				Me._ALIASNAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISDISPLAYED", DbType:="Bit NOT NULL")>  _
	Public Property ISDISPLAYED() As Boolean
		Get
			Return Me._ISDISPLAYED
		End Get
		Set
			If ((Me._ISDISPLAYED = value)  _
						= false) Then
				Me._ISDISPLAYED = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISDEFINEFIELD", DbType:="Bit NOT NULL")>  _
	Public Property ISDEFINEFIELD() As Boolean
		Get
			Return Me._ISDEFINEFIELD
		End Get
		Set
			If ((Me._ISDEFINEFIELD = value)  _
						= false) Then
				Me._ISDEFINEFIELD = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORDINAL", DbType:="SmallInt NOT NULL")>  _
	Public Property ORDINAL() As Short
		Get
			Return Me._ORDINAL
		End Get
		Set
			If ((Me._ORDINAL = value)  _
						= false) Then
				Me._ORDINAL = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTDATATYPE", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property ACTDATATYPE() As String
		Get
			Return Me._ACTDATATYPE
		End Get
		Set
			If (String.Equals(Me._ACTDATATYPE, value) = false) Then
				Me._ACTDATATYPE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PHYDATATYPE", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property PHYDATATYPE() As String
		Get
			Return Me._PHYDATATYPE
		End Get
		Set
			If (String.Equals(Me._PHYDATATYPE, value) = false) Then
				Me._PHYDATATYPE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPENUM", DbType:="TinyInt NOT NULL")>  _
	Public Property TYPENUM() As Byte
		Get
			Return Me._TYPENUM
		End Get
		Set
			If ((Me._TYPENUM = value)  _
						= false) Then
				Me._TYPENUM = value
			End If
		End Set
	End Property
End Class
