<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VRP_SYNCROW_EXCEPTION")>  _
Public Class VRP_SYNCROW_EXCEPTION
	
	Private _TABLENAME As String
	
	Private _TABLEDISPLAY As String
	
	Private _SYNCDBMAPID As Short
	
	Private _SYNCROWID As System.Nullable(Of Integer)
	
	Private _ROWID1 As System.Guid
	
	Private _ROWID2 As System.Nullable(Of System.Guid)
	
	Private _ROWID3 As System.Nullable(Of System.Guid)
	
	Private _TABLELUID As Short
	
	Private _TABLEID As System.Guid
	
	Private _ACTIONCODE As String
	
	Private _ACTIONDATE As Date
	
	Private _DB_ERRORNUM As System.Nullable(Of Integer)
	
	Private _DETAILS As String
	
	Private _STATUSNUM As Byte
	
	Private _REF_ROWEXCEPTIONID As System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLENAME", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLEDISPLAY", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPID", DbType:="SmallInt NOT NULL")>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWID", DbType:="Int")>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID1", DbType:="UniqueIdentifier NOT NULL")>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID2", DbType:="UniqueIdentifier")>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID3", DbType:="UniqueIdentifier")>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLELUID", DbType:="SmallInt NOT NULL")>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLEID", DbType:="UniqueIdentifier NOT NULL")>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIONCODE", DbType:="Char(2) NOT NULL", CanBeNull:=false)>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIONDATE", DbType:="DateTime NOT NULL")>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DB_ERRORNUM", DbType:="Int")>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DETAILS", DbType:="NVarChar(1000)")>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUSNUM", DbType:="TinyInt NOT NULL")>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REF_ROWEXCEPTIONID", DbType:="Int")>  _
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

<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VRP_SYNCROW_FILE")>  _
Public Class VRP_SYNCROW_FILE
	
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWID", DbType:="Int NOT NULL")>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_APPLYDATE", DbType:="DateTime NOT NULL")>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIONDATE", DbType:="DateTime NOT NULL")>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIONCODE", DbType:="NVarChar(2) NOT NULL", CanBeNull:=false)>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGIN_SYNCDBID", DbType:="SmallInt NOT NULL")>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FILENAME", DbType:="NVarChar(512) NOT NULL", CanBeNull:=false)>  _
	Public Property FILENAME() As String
		Get
			Return Me._FILENAME
		End Get
		Set
			If (String.Equals(Me._FILENAME, value) = false) Then
				Me._FILENAME = value
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FOLDERID", DbType:="TinyInt NOT NULL")>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PATH", DbType:="NVarChar(256)")>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EXTENSIONS", DbType:="NVarChar(1024)")>  _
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

<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VRP_SYNCROW_UPDATE")>  _
Public Class VRP_SYNCROW_UPDATE
	
	Private _TABLENAME As String
	
	Private _TABLEDISPLAY As String
	
	Private _SYNCROWID As Integer
	
	Private _ROWID1 As System.Guid
	
	Private _ROWID2 As System.Nullable(Of System.Guid)
	
	Private _ROWID3 As System.Nullable(Of System.Guid)
	
	Private _COLUMNID As System.Guid
	
	Private _COLUMNLUID As Short
	
	Private _COLUMNNAME As String
	
	Private _COLUMNDISPLAY As String
	
	Private _ACTIONDATE As Date
	
	Private _APPLYDATE As Date
	
	Private _COLUMNVALUE As String
	
	Private _ORIGIN_SYNCDBID As Short
	
	Private _ACCESSORID As System.Nullable(Of System.Guid)
	
	Private _UserName As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLENAME", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLEDISPLAY", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWID", DbType:="Int NOT NULL")>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID1", DbType:="UniqueIdentifier NOT NULL")>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID2", DbType:="UniqueIdentifier")>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID3", DbType:="UniqueIdentifier")>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNID", DbType:="UniqueIdentifier NOT NULL")>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNLUID", DbType:="SmallInt NOT NULL")>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNDISPLAY", DbType:="NVarChar(192) NOT NULL", CanBeNull:=false)>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIONDATE", DbType:="DateTime NOT NULL")>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_APPLYDATE", DbType:="DateTime NOT NULL")>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNVALUE", DbType:="NVarChar(500)")>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGIN_SYNCDBID", DbType:="SmallInt NOT NULL")>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORID", DbType:="UniqueIdentifier")>  _
	Public Property ACCESSORID() As System.Nullable(Of System.Guid)
		Get
			Return Me._ACCESSORID
		End Get
		Set
			If (Me._ACCESSORID.Equals(value) = false) Then
				Me._ACCESSORID = value
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Name:="User Name", Storage:="_UserName", DbType:="NVarChar(128)")>  _
	Public Property UserName() As String
		Get
			Return Me._UserName
		End Get
		Set
			If (String.Equals(Me._UserName, value) = false) Then
				Me._UserName = value
			End If
		End Set
	End Property
End Class

<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VRP_SYNCSET")>  _
Public Class VRP_SYNCSET
	
	Private _SYNCSETAllUsers As Boolean
	
	Private _SYNCSETCreateDate As Date
	
	Private _SYNCSETCREATEUSERID As System.Guid
	
	Private _SYNCSETDESCRIPTION As String
	
	Private _SYNCSETEditDate As System.Nullable(Of Date)
	
	Private _SYNCSETEDITUSERID As System.Nullable(Of System.Guid)
	
	Private _SYNCSETLastEditedBy As String
	
	Private _SYNCSETMANAGEUSERID As System.Nullable(Of System.Guid)
	
	Private _SYNCSETNAME As String
	
	Private _SYNCSETRecordCreator As String
	
	Private _SYNCSETRecordManager As String
	
	Private _SYNCSETSYNCSETID As System.Guid
	
	Private _SYNCSETTYPENUM As Byte
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET All Users", Storage:="_SYNCSETAllUsers", DbType:="Bit NOT NULL")>  _
	Public Property SYNCSETAllUsers() As Boolean
		Get
			Return Me._SYNCSETAllUsers
		End Get
		Set
			If ((Me._SYNCSETAllUsers = value)  _
						= false) Then
				Me._SYNCSETAllUsers = value
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET Create Date", Storage:="_SYNCSETCreateDate", DbType:="DateTime NOT NULL")>  _
	Public Property SYNCSETCreateDate() As Date
		Get
			Return Me._SYNCSETCreateDate
		End Get
		Set
			If ((Me._SYNCSETCreateDate = value)  _
						= false) Then
				Me._SYNCSETCreateDate = value
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET CREATEUSERID", Storage:="_SYNCSETCREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property SYNCSETCREATEUSERID() As System.Guid
		Get
			Return Me._SYNCSETCREATEUSERID
		End Get
		Set
			If ((Me._SYNCSETCREATEUSERID = value)  _
						= false) Then
				Me._SYNCSETCREATEUSERID = value
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET DESCRIPTION", Storage:="_SYNCSETDESCRIPTION", DbType:="NVarChar(256)")>  _
	Public Property SYNCSETDESCRIPTION() As String
		Get
			Return Me._SYNCSETDESCRIPTION
		End Get
		Set
			If (String.Equals(Me._SYNCSETDESCRIPTION, value) = false) Then
				Me._SYNCSETDESCRIPTION = value
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET Edit Date", Storage:="_SYNCSETEditDate", DbType:="DateTime")>  _
	Public Property SYNCSETEditDate() As System.Nullable(Of Date)
		Get
			Return Me._SYNCSETEditDate
		End Get
		Set
			If (Me._SYNCSETEditDate.Equals(value) = false) Then
				Me._SYNCSETEditDate = value
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET EDITUSERID", Storage:="_SYNCSETEDITUSERID", DbType:="UniqueIdentifier")>  _
	Public Property SYNCSETEDITUSERID() As System.Nullable(Of System.Guid)
		Get
			Return Me._SYNCSETEDITUSERID
		End Get
		Set
			If (Me._SYNCSETEDITUSERID.Equals(value) = false) Then
				Me._SYNCSETEDITUSERID = value
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET Last Edited By", Storage:="_SYNCSETLastEditedBy", DbType:="NVarChar(128)")>  _
	Public Property SYNCSETLastEditedBy() As String
		Get
			Return Me._SYNCSETLastEditedBy
		End Get
		Set
			If (String.Equals(Me._SYNCSETLastEditedBy, value) = false) Then
				Me._SYNCSETLastEditedBy = value
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET MANAGEUSERID", Storage:="_SYNCSETMANAGEUSERID", DbType:="UniqueIdentifier")>  _
	Public Property SYNCSETMANAGEUSERID() As System.Nullable(Of System.Guid)
		Get
			Return Me._SYNCSETMANAGEUSERID
		End Get
		Set
			If (Me._SYNCSETMANAGEUSERID.Equals(value) = false) Then
				Me._SYNCSETMANAGEUSERID = value
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET NAME", Storage:="_SYNCSETNAME", DbType:="NVarChar(312) NOT NULL", CanBeNull:=false)>  _
	Public Property SYNCSETNAME() As String
		Get
			Return Me._SYNCSETNAME
		End Get
		Set
			If (String.Equals(Me._SYNCSETNAME, value) = false) Then
				Me._SYNCSETNAME = value
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET Record Creator", Storage:="_SYNCSETRecordCreator", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)>  _
	Public Property SYNCSETRecordCreator() As String
		Get
			Return Me._SYNCSETRecordCreator
		End Get
		Set
			If (String.Equals(Me._SYNCSETRecordCreator, value) = false) Then
				Me._SYNCSETRecordCreator = value
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET Record Manager", Storage:="_SYNCSETRecordManager", DbType:="NVarChar(128)")>  _
	Public Property SYNCSETRecordManager() As String
		Get
			Return Me._SYNCSETRecordManager
		End Get
		Set
			If (String.Equals(Me._SYNCSETRecordManager, value) = false) Then
				Me._SYNCSETRecordManager = value
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET SYNCSETID", Storage:="_SYNCSETSYNCSETID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property SYNCSETSYNCSETID() As System.Guid
		Get
			Return Me._SYNCSETSYNCSETID
		End Get
		Set
			If ((Me._SYNCSETSYNCSETID = value)  _
						= false) Then
				Me._SYNCSETSYNCSETID = value
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET TYPENUM", Storage:="_SYNCSETTYPENUM", DbType:="TinyInt NOT NULL")>  _
	Public Property SYNCSETTYPENUM() As Byte
		Get
			Return Me._SYNCSETTYPENUM
		End Get
		Set
			If ((Me._SYNCSETTYPENUM = value)  _
						= false) Then
				Me._SYNCSETTYPENUM = value
			End If
		End Set
	End Property
End Class

<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VRP_SYNCSET_ACCESSOR")>  _
Public Class VRP_SYNCSET_ACCESSOR
	
	Private _SYNCSETACCESSORACCESSORID As System.Guid
	
	Private _SYNCSETACCESSORCreateDate As Date
	
	Private _SYNCSETACCESSORCREATEUSERID As System.Guid
	
	Private _SYNCSETACCESSORRecordCreator As String
	
	Private _SYNCSETACCESSORSYNCSETID As System.Guid
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET ACCESSOR ACCESSORID", Storage:="_SYNCSETACCESSORACCESSORID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property SYNCSETACCESSORACCESSORID() As System.Guid
		Get
			Return Me._SYNCSETACCESSORACCESSORID
		End Get
		Set
			If ((Me._SYNCSETACCESSORACCESSORID = value)  _
						= false) Then
				Me._SYNCSETACCESSORACCESSORID = value
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET ACCESSOR Create Date", Storage:="_SYNCSETACCESSORCreateDate", DbType:="DateTime NOT NULL")>  _
	Public Property SYNCSETACCESSORCreateDate() As Date
		Get
			Return Me._SYNCSETACCESSORCreateDate
		End Get
		Set
			If ((Me._SYNCSETACCESSORCreateDate = value)  _
						= false) Then
				Me._SYNCSETACCESSORCreateDate = value
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET ACCESSOR CREATEUSERID", Storage:="_SYNCSETACCESSORCREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property SYNCSETACCESSORCREATEUSERID() As System.Guid
		Get
			Return Me._SYNCSETACCESSORCREATEUSERID
		End Get
		Set
			If ((Me._SYNCSETACCESSORCREATEUSERID = value)  _
						= false) Then
				Me._SYNCSETACCESSORCREATEUSERID = value
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET ACCESSOR Record Creator", Storage:="_SYNCSETACCESSORRecordCreator", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)>  _
	Public Property SYNCSETACCESSORRecordCreator() As String
		Get
			Return Me._SYNCSETACCESSORRecordCreator
		End Get
		Set
			If (String.Equals(Me._SYNCSETACCESSORRecordCreator, value) = false) Then
				Me._SYNCSETACCESSORRecordCreator = value
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET ACCESSOR SYNCSETID", Storage:="_SYNCSETACCESSORSYNCSETID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property SYNCSETACCESSORSYNCSETID() As System.Guid
		Get
			Return Me._SYNCSETACCESSORSYNCSETID
		End Get
		Set
			If ((Me._SYNCSETACCESSORSYNCSETID = value)  _
						= false) Then
				Me._SYNCSETACCESSORSYNCSETID = value
			End If
		End Set
	End Property
End Class

<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VRP_SYNCSUBSCRIPTION")>  _
Public Class VRP_SYNCSUBSCRIPTION
	
	Private _SYNCSUBSCRIPTIONCONTACTID As System.Guid
	
	Private _SYNCSUBSCRIPTIONSUBDBGUID As System.Nullable(Of System.Guid)
	
	Private _SYNCSUBSCRIPTIONSubscribeDate As System.Nullable(Of Date)
	
	Private _SYNCSUBSCRIPTIONSubscribedBy As System.Nullable(Of System.Guid)
	
	Private _SYNCSUBSCRIPTIONSUBSOURCE As Byte
	
	Private _SYNCSUBSCRIPTIONSUBSTATUS As Byte
	
	Private _SYNCSUBSCRIPTIONSYNCSETID As System.Guid
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSUBSCRIPTION CONTACTID", Storage:="_SYNCSUBSCRIPTIONCONTACTID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property SYNCSUBSCRIPTIONCONTACTID() As System.Guid
		Get
			Return Me._SYNCSUBSCRIPTIONCONTACTID
		End Get
		Set
			If ((Me._SYNCSUBSCRIPTIONCONTACTID = value)  _
						= false) Then
				Me._SYNCSUBSCRIPTIONCONTACTID = value
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSUBSCRIPTION SUBDBGUID", Storage:="_SYNCSUBSCRIPTIONSUBDBGUID", DbType:="UniqueIdentifier")>  _
	Public Property SYNCSUBSCRIPTIONSUBDBGUID() As System.Nullable(Of System.Guid)
		Get
			Return Me._SYNCSUBSCRIPTIONSUBDBGUID
		End Get
		Set
			If (Me._SYNCSUBSCRIPTIONSUBDBGUID.Equals(value) = false) Then
				Me._SYNCSUBSCRIPTIONSUBDBGUID = value
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSUBSCRIPTION Subscribe Date", Storage:="_SYNCSUBSCRIPTIONSubscribeDate", DbType:="DateTime")>  _
	Public Property SYNCSUBSCRIPTIONSubscribeDate() As System.Nullable(Of Date)
		Get
			Return Me._SYNCSUBSCRIPTIONSubscribeDate
		End Get
		Set
			If (Me._SYNCSUBSCRIPTIONSubscribeDate.Equals(value) = false) Then
				Me._SYNCSUBSCRIPTIONSubscribeDate = value
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSUBSCRIPTION Subscribed By", Storage:="_SYNCSUBSCRIPTIONSubscribedBy", DbType:="UniqueIdentifier")>  _
	Public Property SYNCSUBSCRIPTIONSubscribedBy() As System.Nullable(Of System.Guid)
		Get
			Return Me._SYNCSUBSCRIPTIONSubscribedBy
		End Get
		Set
			If (Me._SYNCSUBSCRIPTIONSubscribedBy.Equals(value) = false) Then
				Me._SYNCSUBSCRIPTIONSubscribedBy = value
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSUBSCRIPTION SUBSOURCE", Storage:="_SYNCSUBSCRIPTIONSUBSOURCE", DbType:="TinyInt NOT NULL")>  _
	Public Property SYNCSUBSCRIPTIONSUBSOURCE() As Byte
		Get
			Return Me._SYNCSUBSCRIPTIONSUBSOURCE
		End Get
		Set
			If ((Me._SYNCSUBSCRIPTIONSUBSOURCE = value)  _
						= false) Then
				Me._SYNCSUBSCRIPTIONSUBSOURCE = value
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSUBSCRIPTION SUBSTATUS", Storage:="_SYNCSUBSCRIPTIONSUBSTATUS", DbType:="TinyInt NOT NULL")>  _
	Public Property SYNCSUBSCRIPTIONSUBSTATUS() As Byte
		Get
			Return Me._SYNCSUBSCRIPTIONSUBSTATUS
		End Get
		Set
			If ((Me._SYNCSUBSCRIPTIONSUBSTATUS = value)  _
						= false) Then
				Me._SYNCSUBSCRIPTIONSUBSTATUS = value
			End If
		End Set
	End Property
	
	<System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSUBSCRIPTION SYNCSETID", Storage:="_SYNCSUBSCRIPTIONSYNCSETID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property SYNCSUBSCRIPTIONSYNCSETID() As System.Guid
		Get
			Return Me._SYNCSUBSCRIPTIONSYNCSETID
		End Get
		Set
			If ((Me._SYNCSUBSCRIPTIONSYNCSETID = value)  _
						= false) Then
				Me._SYNCSUBSCRIPTIONSYNCSETID = value
			End If
		End Set
	End Property
End Class

<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VRP_TABLE")>  _
Public Class VRP_TABLE
	
	Private _TABLEID As System.Guid
	
	Private _TABLELUID As System.Nullable(Of Short)
	
	Private _TABLENAME As String
	
	Private _TABLEDISPLAY As String
	
	Private _TABLEDOMAIN As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLEID", DbType:="UniqueIdentifier NOT NULL")>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLELUID", DbType:="SmallInt")>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLENAME", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLEDISPLAY", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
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
	
	<System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLEDOMAIN", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property TABLEDOMAIN() As String
		Get
			Return Me._TABLEDOMAIN
		End Get
		Set
			If (String.Equals(Me._TABLEDOMAIN, value) = false) Then
				Me._TABLEDOMAIN = value
			End If
		End Set
	End Property
End Class
