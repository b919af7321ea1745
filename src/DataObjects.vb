' Maps rows of several database views to plain classes that LINQ to SQL can read: the Table
' attribute binds each class to one view, and each Column attribute binds one property to one
' column with its database type and nullability. When a DataContext runs a query, it builds each
' instance with the parameterless constructor and writes the private fields named in Storage
' directly, so the property setters run only when calling code assigns values. None of these
' columns is marked IsPrimaryKey, and LINQ to SQL refuses inserts, updates and deletes for an
' entity type without a key, so as mapped here the classes are only queried. The classes share no
' state and need no call order, and every setter stores a value only when it differs from the
' current one.
#Region "ROLE OBJECTS"
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VWX_ROLEINFO")>  _
Partial Public Class VWX_ROLEINFO
	
	''' <summary>
	''' Backing field named as Storage in the ROLE column attribute, so rows read from the view land
	''' here directly without passing through the setter.
	''' </summary>
	Private _ROLE As String
	
	Private _FEATURESET As String
	
	Private _PERMISSION As String
	
	Private _DEPENDENTPERMISSION As String
	
	''' <summary>
	''' LINQ to SQL needs a public parameterless constructor to create one instance per row it
	''' reads; every class in this file declares the same one.
	''' </summary>
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' NOT NULL in DbType together with CanBeNull False marks this string column as never null,
	''' which a String property cannot say by itself. Neither the field nor the setter enforces the
	''' 64-character width.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROLE", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property ROLE() As String
		Get
			Return Me._ROLE
		End Get
		Set
			' The two-argument String.Equals is ordinal and case-sensitive and accepts Nothing on
			' either side: Nothing against Nothing counts as equal and skips the store, while
			' "Admin" against "admin" differs and is stored. No change notification is raised in
			' either branch.
			If (String.Equals(Me._ROLE, value) = false) Then
				Me._ROLE = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Same required NVarChar(64) mapping and ordinal compare-before-store as ROLE.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FEATURESET", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property FEATURESET() As String
		Get
			Return Me._FEATURESET
		End Get
		Set
			If (String.Equals(Me._FEATURESET, value) = false) Then
				Me._FEATURESET = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PERMISSION", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property PERMISSION() As String
		Get
			Return Me._PERMISSION
		End Get
		Set
			If (String.Equals(Me._PERMISSION, value) = false) Then
				Me._PERMISSION = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Name is given because the view column contains a space, which a property identifier cannot;
	''' LINQ to SQL brackets the name in the SQL it generates. Without NOT NULL or CanBeNull False
	''' this column may be null, and the property then holds Nothing.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="DEPENDENT PERMISSION", Storage:="_DEPENDENTPERMISSION", DbType:="NVarChar(64)")>  _
	Public Property DEPENDENTPERMISSION() As String
		Get
			Return Me._DEPENDENTPERMISSION
		End Get
		Set
			If (String.Equals(Me._DEPENDENTPERMISSION, value) = false) Then
				Me._DEPENDENTPERMISSION = value
			End If
		End Set
	End Property
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VWX_ROLE_PERMISSION_MATRIX")>  _
Partial Public Class VWX_ROLE_PERMISSION_MATRIX
    ''' <summary>
    ''' FEATURESET and PERMISSION are the two required columns of each row; the five role-named
    ''' columns below are optional.
    ''' </summary>
    Private _FEATURESET As String

    Private _PERMISSION As String

    ''' <summary>
    ''' Each of the five VarChar(1) columns holds at most one character or null; the class keeps the
    ''' raw String and gives the character no meaning.
    ''' </summary>
    Private _Administrator As String

    Private _Manager As String

    Private _Standard As String

    Private _Restricted As String

    Private _Browse As String

    ''' <summary>
    ''' Same parameterless constructor that LINQ to SQL requires for materializing rows.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FEATURESET", DbType:="NVarChar(64) NOT NULL", CanBeNull:=False)> _
    Public Property FEATURESET() As String
        Get
            Return Me._FEATURESET
        End Get
        Set(ByVal value As String)
            ' The setter names its parameter explicitly here, but it behaves the same as the
            ' implicit value parameter in the neighbouring classes.
            If (String.Equals(Me._FEATURESET, value) = False) Then
                Me._FEATURESET = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PERMISSION", DbType:="NVarChar(64) NOT NULL", CanBeNull:=False)> _
    Public Property PERMISSION() As String
        Get
            Return Me._PERMISSION
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PERMISSION, value) = False) Then
                Me._PERMISSION = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A non-Unicode single-character column backed by a String; nothing here limits the length, so
    ''' a caller could hold "AB" in memory even though the column allows one character.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Administrator", DbType:="VarChar(1)")> _
    Public Property Administrator() As String
        Get
            Return Me._Administrator
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Administrator, value) = False) Then
                Me._Administrator = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Manager", DbType:="VarChar(1)")> _
    Public Property Manager() As String
        Get
            Return Me._Manager
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Manager, value) = False) Then
                Me._Manager = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Standard", DbType:="VarChar(1)")> _
    Public Property Standard() As String
        Get
            Return Me._Standard
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Standard, value) = False) Then
                Me._Standard = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Restricted", DbType:="VarChar(1)")> _
    Public Property Restricted() As String
        Get
            Return Me._Restricted
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Restricted, value) = False) Then
                Me._Restricted = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Browse follows the same nullable single-character mapping as Administrator, Manager,
    ''' Standard and Restricted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Browse", DbType:="VarChar(1)")> _
    Public Property Browse() As String
        Get
            Return Me._Browse
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Browse, value) = False) Then
                Me._Browse = value
            End If
        End Set
    End Property
End Class

#End Region

#Region " SYNC ADMIN DATACONTEXTS"

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VWX_SYNCAPPLOCK")>  _
Partial Public Class VWX_SYNCAPPLOCK
	
	''' <summary>
	''' Every column attribute in this class sets Name to the lowercase view column, so the property
	''' names can differ in casing from the columns.
	''' </summary>
	Private _Req_spid As Integer
	
	''' <summary>
	''' TinyInt maps to Byte, range 0 to 255; a caller converting a larger Integer, for example
	''' CByte(300), gets an OverflowException before this setter runs.
	''' </summary>
	Private _Req_mode As Byte
	
	''' <summary>
	''' DateTime NOT NULL maps to a non-nullable Date, so a fresh instance holds Date.MinValue until
	''' a row or a caller fills it.
	''' </summary>
	Private _Last_batch As Date
	
	Private _Hostname As String
	
	Private _Application_name As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="req_spid", Storage:="_Req_spid", DbType:="Int NOT NULL")>  _
	Public Property Req_spid() As Integer
		Get
			Return Me._Req_spid
		End Get
		Set
			' Value-type properties compare with the = operator: assigning 57 when the field
			' already holds 57 skips the store.
			If ((Me._Req_spid = value)  _
						= false) Then
				Me._Req_spid = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="req_mode", Storage:="_Req_mode", DbType:="TinyInt NOT NULL")>  _
	Public Property Req_mode() As Byte
		Get
			Return Me._Req_mode
		End Get
		Set
			If ((Me._Req_mode = value)  _
						= false) Then
				Me._Req_mode = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="last_batch", Storage:="_Last_batch", DbType:="DateTime NOT NULL")>  _
	Public Property Last_batch() As Date
		Get
			Return Me._Last_batch
		End Get
		Set
			' Date equality compares ticks only, so a value with the same ticks but a different
			' Kind, for example Utc against Local, counts as equal, and the stored Kind stays
			' unchanged.
			If ((Me._Last_batch = value)  _
						= false) Then
				Me._Last_batch = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Hostname and Application_name are nullable NVarChar(24), so Nothing is a normal value for
	''' both.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="hostname", Storage:="_Hostname", DbType:="NVarChar(24)")>  _
	Public Property Hostname() As String
		Get
			Return Me._Hostname
		End Get
		Set
			If (String.Equals(Me._Hostname, value) = false) Then
				Me._Hostname = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="application_name", Storage:="_Application_name", DbType:="NVarChar(24)")>  _
	Public Property Application_name() As String
		Get
			Return Me._Application_name
		End Get
		Set
			If (String.Equals(Me._Application_name, value) = false) Then
				Me._Application_name = value
			End If
		End Set
	End Property
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VWX_SYNCDB_DEVICETABLE")>  _
Partial Public Class VWX_SYNCDB_DEVICETABLE
	
	''' <summary>
	''' Three required columns; SYNCDB_TYPENUM stays a raw Byte that this class never maps to a name
	''' or enumeration.
	''' </summary>
	Private _SYNCDB_TYPENUM As Byte
	
	Private _DATABASE_TYPE As String
	
	Private _TABLENAME As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' For non-nullable value types such as Byte, LINQ to SQL infers CanBeNull from the property
	''' type, so the attribute leaves it out.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDB_TYPENUM", DbType:="TinyInt NOT NULL")>  _
	Public Property SYNCDB_TYPENUM() As Byte
		Get
			Return Me._SYNCDB_TYPENUM
		End Get
		Set
			If ((Me._SYNCDB_TYPENUM = value)  _
						= false) Then
				Me._SYNCDB_TYPENUM = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' DATABASE_TYPE and TABLENAME are required strings, and the setters keep the ordinal
	''' compare-before-store pattern.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATABASE_TYPE", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property DATABASE_TYPE() As String
		Get
			Return Me._DATABASE_TYPE
		End Get
		Set
			If (String.Equals(Me._DATABASE_TYPE, value) = false) Then
				Me._DATABASE_TYPE = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' TABLENAME is NVarChar(32) here, the same width as TABLENAME in VWX_SYNC_COLUMNS and
	''' VWX_SYNC_TABLES; the setter does not check that limit.
	''' </summary>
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
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VWX_SYNCDBMAPINFO_ALL")>  _
Partial Public Class VWX_SYNCDBMAPINFO_ALL
	
	''' <summary>
	''' SmallInt maps to Short, range -32768 to 32767; the two ids here are Short and the row and
	''' session counters are Integer.
	''' </summary>
	Private _SYNCDBMAPID As Short
	
	Private _SUBDBID As Short
	
	''' <summary>
	''' Integer holds up to 2147483647; the class does no arithmetic on these counters, so overflow
	''' can only come from caller code.
	''' </summary>
	Private _LAST_ADDSYNCROWID As Integer
	
	Private _LAST_DELSYNCROWID As Integer
	
	''' <summary>
	''' Both date columns are NOT NULL and map to plain Date, so a row always carries a value and a
	''' fresh instance holds Date.MinValue.
	''' </summary>
	Private _LAST_UPDSENDDATE As Date
	
	Private _LAST_SESSIONID As Integer
	
	Private _LAST_SUCCESSDATE As Date
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' No column in this class uses Name, so property names must match the view column names as
	''' written.
	''' </summary>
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SUBDBID", DbType:="SmallInt NOT NULL")>  _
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
	
	''' <summary>
	''' Int NOT NULL, so null can never reach this non-nullable Integer from the view.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_ADDSYNCROWID", DbType:="Int NOT NULL")>  _
	Public Property LAST_ADDSYNCROWID() As Integer
		Get
			Return Me._LAST_ADDSYNCROWID
		End Get
		Set
			If ((Me._LAST_ADDSYNCROWID = value)  _
						= false) Then
				Me._LAST_ADDSYNCROWID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_DELSYNCROWID", DbType:="Int NOT NULL")>  _
	Public Property LAST_DELSYNCROWID() As Integer
		Get
			Return Me._LAST_DELSYNCROWID
		End Get
		Set
			If ((Me._LAST_DELSYNCROWID = value)  _
						= false) Then
				Me._LAST_DELSYNCROWID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Subject to the ticks-only Date comparison described for Last_batch in VWX_SYNCAPPLOCK.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_UPDSENDDATE", DbType:="DateTime NOT NULL")>  _
	Public Property LAST_UPDSENDDATE() As Date
		Get
			Return Me._LAST_UPDSENDDATE
		End Get
		Set
			If ((Me._LAST_UPDSENDDATE = value)  _
						= false) Then
				Me._LAST_UPDSENDDATE = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' LAST_SESSIONID is a plain Integer; the class does no counting or ordering with it.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_SESSIONID", DbType:="Int NOT NULL")>  _
	Public Property LAST_SESSIONID() As Integer
		Get
			Return Me._LAST_SESSIONID
		End Get
		Set
			If ((Me._LAST_SESSIONID = value)  _
						= false) Then
				Me._LAST_SESSIONID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_SUCCESSDATE", DbType:="DateTime NOT NULL")>  _
	Public Property LAST_SUCCESSDATE() As Date
		Get
			Return Me._LAST_SUCCESSDATE
		End Get
		Set
			If ((Me._LAST_SUCCESSDATE = value)  _
						= false) Then
				Me._LAST_SUCCESSDATE = value
			End If
		End Set
	End Property
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VWX_SYNC_COLUMNS")>  _
Partial Public Class VWX_SYNC_COLUMNS
	
	''' <summary>
	''' Each row carries a table and a column, and each of them appears as a name, a Guid and a
	''' Short; these are separate view columns that nothing here keeps consistent.
	''' </summary>
	Private _TABLENAME As String
	
	''' <summary>
	''' Non-nullable Guid, so a fresh instance holds Guid.Empty until the row is read.
	''' </summary>
	Private _TABLEID As System.Guid
	
	Private _TABLELUID As Short
	
	Private _COLUMNNAME As String
	
	Private _COLUMNID As System.Guid
	
	Private _COLUMNLUID As Short
	
	''' <summary>
	''' A raw TinyInt code; like the other TYPENUM columns in this file it stays a Byte with no
	''' mapping to names.
	''' </summary>
	Private _COLUMN_TYPENUM As Byte
	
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
	
	''' <summary>
	''' UniqueIdentifier NOT NULL maps to a non-nullable System.Guid.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLEID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property TABLEID() As System.Guid
		Get
			Return Me._TABLEID
		End Get
		Set
			' Guid equality compares all 16 bytes, so only an identical identifier skips the
			' store.
			If ((Me._TABLEID = value)  _
						= false) Then
				Me._TABLEID = value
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
	
	''' <summary>
	''' COLUMNNAME is NVarChar(64), twice the width of TABLENAME in the same row.
	''' </summary>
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMN_TYPENUM", DbType:="TinyInt NOT NULL")>  _
	Public Property COLUMN_TYPENUM() As Byte
		Get
			Return Me._COLUMN_TYPENUM
		End Get
		Set
			If ((Me._COLUMN_TYPENUM = value)  _
						= false) Then
				Me._COLUMN_TYPENUM = value
			End If
		End Set
	End Property
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VWX_SYNC_SYNCSETACCESSORS")>  _
Partial Public Class VWX_SYNC_SYNCSETACCESSORS
	
	''' <summary>
	''' A row can pair the required sync-set columns with optional accessor columns; the accessor
	''' fields below are nullable because their DbType lacks NOT NULL.
	''' </summary>
	Private _SYNCSETID As System.Guid
	
	Private _SYNCSETNAME As String
	
	''' <summary>
	''' Bit NOT NULL maps to a non-nullable Boolean, which starts False on a fresh instance.
	''' </summary>
	Private _ISALLUSERSYNC As Boolean
	
	Private _CONTACTQUERYTEXT As String
	
	''' <summary>
	''' Nullable because ACCESSORID allows null in the view; code reading it should test HasValue
	''' before using Value.
	''' </summary>
	Private _ACCESSORID As Global.System.Nullable(Of System.Guid)
	
	Private _ACCESSORNAME As String
	
	Private _ACCESSORTYPE As String
	
	Private _STATUS As String
	
	Private _ROLENAME As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCSETID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property SYNCSETID() As System.Guid
		Get
			Return Me._SYNCSETID
		End Get
		Set
			If ((Me._SYNCSETID = value)  _
						= false) Then
				Me._SYNCSETID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' NVarChar(312) is the widest bounded string column in this file; the setter does not check
	''' that width.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCSETNAME", DbType:="NVarChar(312) NOT NULL", CanBeNull:=false)>  _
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
	
	''' <summary>
	''' Boolean equality with = decides; assigning True over True skips the store.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISALLUSERSYNC", DbType:="Bit NOT NULL")>  _
	Public Property ISALLUSERSYNC() As Boolean
		Get
			Return Me._ISALLUSERSYNC
		End Get
		Set
			If ((Me._ISALLUSERSYNC = value)  _
						= false) Then
				Me._ISALLUSERSYNC = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' UpdateCheck Never takes this NVarChar(MAX) column out of the optimistic-concurrency WHERE
	''' clause that LINQ to SQL would otherwise build for updates and deletes, because large text
	''' values cannot be compared that way.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTQUERYTEXT", DbType:="NVarChar(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property CONTACTQUERYTEXT() As String
		Get
			Return Me._CONTACTQUERYTEXT
		End Get
		Set
			If (String.Equals(Me._CONTACTQUERYTEXT, value) = false) Then
				Me._CONTACTQUERYTEXT = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORID", DbType:="UniqueIdentifier")>  _
	Public Property ACCESSORID() As Global.System.Nullable(Of System.Guid)
		Get
			Return Me._ACCESSORID
		End Get
		Set
			' Nullable(Of Guid).Equals compares with the boxed value: an empty field against an
			' empty value is equal and skips the store, an empty field against any Guid differs
			' and is stored, and two Guids compare by value.
			If (Me._ACCESSORID.Equals(value) = false) Then
				Me._ACCESSORID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORNAME", DbType:="NVarChar(128)")>  _
	Public Property ACCESSORNAME() As String
		Get
			Return Me._ACCESSORNAME
		End Get
		Set
			If (String.Equals(Me._ACCESSORNAME, value) = false) Then
				Me._ACCESSORNAME = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' ACCESSORTYPE and STATUS are nullable NVarChar(8) strings that the class keeps as they come,
	''' with no parsing.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORTYPE", DbType:="NVarChar(8)")>  _
	Public Property ACCESSORTYPE() As String
		Get
			Return Me._ACCESSORTYPE
		End Get
		Set
			If (String.Equals(Me._ACCESSORTYPE, value) = false) Then
				Me._ACCESSORTYPE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUS", DbType:="NVarChar(8)")>  _
	Public Property STATUS() As String
		Get
			Return Me._STATUS
		End Get
		Set
			If (String.Equals(Me._STATUS, value) = false) Then
				Me._STATUS = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' ROLENAME is nullable NVarChar(64), the same width as ROLE in VWX_ROLEINFO, but nothing here
	''' links the two.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROLENAME", DbType:="NVarChar(64)")>  _
	Public Property ROLENAME() As String
		Get
			Return Me._ROLENAME
		End Get
		Set
			If (String.Equals(Me._ROLENAME, value) = false) Then
				Me._ROLENAME = value
			End If
		End Set
	End Property
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VWX_SYNC_TABLES")>  _
Partial Public Class VWX_SYNC_TABLES
	
	''' <summary>
	''' Column layout matches the table part of VWX_SYNC_COLUMNS, with TABLEDOMAIN added.
	''' </summary>
	Private _TABLENAME As String
	
	Private _TABLEID As System.Guid
	
	Private _TABLELUID As Short
	
	''' <summary>
	''' TABLEDOMAIN is required, so a row read from the view never leaves it Nothing.
	''' </summary>
	Private _TABLEDOMAIN As String
	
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
	
	''' <summary>
	''' A non-nullable Guid compared with = before storing, as in VWX_SYNC_COLUMNS.
	''' </summary>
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
	
	''' <summary>
	''' Required NVarChar(64) with the usual ordinal compare-before-store setter.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLEDOMAIN", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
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

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VWX_SYNCDB")>  _
Partial Public Class VWX_SYNCDB
	
	''' <summary>
	''' SYNCDBID is a nullable SmallInt here, unlike the non-nullable SYNCDBMAPID and SUBDBID in
	''' VWX_SYNCDBMAPINFO_ALL, so readers must check HasValue.
	''' </summary>
	Private _SYNCDBID As Global.System.Nullable(Of Short)
	
	Private _NAME As String
	
	''' <summary>
	''' SYNCDBGUID, DATABASEID and CREATEUSERID are NOT NULL Guids that start as Guid.Empty, while
	''' SYNCSETID, PUB_SYNCDBGUID and EDITUSERID are nullable.
	''' </summary>
	Private _SYNCDBGUID As System.Guid
	
	Private _SERVERNAME As String
	
	Private _DATABASENAME As String
	
	Private _DATABASEID As System.Guid
	
	Private _SYNC_SERVER_MACHINE_NAME As String
	
	''' <summary>
	''' Nullable Int; nothing here limits the port to 0 through 65535 or requires a value.
	''' </summary>
	Private _SYNC_SERVER_PORT As Global.System.Nullable(Of Integer)
	
	Private _WEB_SERVER_ADDRESS As String
	
	Private _SYNCSETID As Global.System.Nullable(Of System.Guid)
	
	Private _PUB_SYNCDBGUID As Global.System.Nullable(Of System.Guid)
	
	''' <summary>
	''' STATUSNUM, EXPIREACTION, CONFLICTRULE1, CONFLICTRULE2 and TYPENUM are required TinyInt codes
	''' kept as raw Bytes; the class attaches no meaning to any value.
	''' </summary>
	Private _STATUSNUM As Byte
	
	Private _ISEXPIRED As Boolean
	
	''' <summary>
	''' Boolean flags in this class are Bit NOT NULL and start False on a fresh instance.
	''' </summary>
	Private _EXPIREACTION As Byte
	
	Private _CONFLICTRULE1 As Byte
	
	Private _CONFLICTRULE2 As Byte
	
	''' <summary>
	''' EXPIREDAYS is a Short, so it can hold -32768 to 32767; the class does no date arithmetic
	''' with it.
	''' </summary>
	Private _EXPIREDAYS As Short
	
	Private _ISSUPPFILESYNC As Boolean
	
	Private _ISATTACHSYNC As Boolean
	
	''' <summary>
	''' ISSUPPFILESYNC, ISATTACHSYNC and ISINCLUDEATTACH are independent flags; nothing here
	''' enforces any combination among them.
	''' </summary>
	Private _ISINCLUDEATTACH As Boolean
	
	''' <summary>
	''' Int NOT NULL; the largest storable limit is 2147483647 bytes, and the class never compares
	''' attachment sizes against it.
	''' </summary>
	Private _MAXATTACHBYTES As Integer
	
	''' <summary>
	''' A nullable NVarChar(64), so Nothing is normal for rows without a serial number.
	''' </summary>
	Private _DEVICE_SERIALNUM As String
	
	Private _TYPENUM As Byte
	
	''' <summary>
	''' ORIG_CREATEDATE and CREATEDATE are both required Dates; the class keeps them separately and
	''' never derives one from the other.
	''' </summary>
	Private _ORIG_CREATEDATE As Date
	
	''' <summary>
	''' The creation pair is required, while the edit pair EDITUSERID and EDITDATE below is
	''' nullable.
	''' </summary>
	Private _CREATEUSERID As System.Guid
	
	Private _CREATEDATE As Date
	
	Private _EDITUSERID As Global.System.Nullable(Of System.Guid)
	
	''' <summary>
	''' Nullable(Of Date) maps the nullable DateTime column, so an unset edit date reads as Nothing
	''' rather than Date.MinValue.
	''' </summary>
	Private _EDITDATE As Global.System.Nullable(Of Date)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Same required-or-nullable rule as in the other classes: no NOT NULL in DbType means a
	''' Nullable property.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBID", DbType:="SmallInt")>  _
	Public Property SYNCDBID() As Global.System.Nullable(Of Short)
		Get
			Return Me._SYNCDBID
		End Get
		Set
			' For Nullable(Of Short), assigning 5 over an empty field differs and is stored, while
			' assigning Nothing over an empty field counts as equal and is skipped.
			If (Me._SYNCDBID.Equals(value) = false) Then
				Me._SYNCDBID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(64)")>  _
	Public Property NAME() As String
		Get
			Return Me._NAME
		End Get
		Set
			If (String.Equals(Me._NAME, value) = false) Then
				Me._NAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBGUID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property SYNCDBGUID() As System.Guid
		Get
			Return Me._SYNCDBGUID
		End Get
		Set
			If ((Me._SYNCDBGUID = value)  _
						= false) Then
				Me._SYNCDBGUID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SERVERNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property SERVERNAME() As String
		Get
			Return Me._SERVERNAME
		End Get
		Set
			If (String.Equals(Me._SERVERNAME, value) = false) Then
				Me._SERVERNAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATABASENAME", DbType:="NVarChar(196) NOT NULL", CanBeNull:=false)>  _
	Public Property DATABASENAME() As String
		Get
			Return Me._DATABASENAME
		End Get
		Set
			If (String.Equals(Me._DATABASENAME, value) = false) Then
				Me._DATABASENAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATABASEID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property DATABASEID() As System.Guid
		Get
			Return Me._DATABASEID
		End Get
		Set
			If ((Me._DATABASEID = value)  _
						= false) Then
				Me._DATABASEID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' SYNC_SERVER_MACHINE_NAME and WEB_SERVER_ADDRESS are nullable strings that the class stores
	''' as given, without parsing or validation.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNC_SERVER_MACHINE_NAME", DbType:="NVarChar(64)")>  _
	Public Property SYNC_SERVER_MACHINE_NAME() As String
		Get
			Return Me._SYNC_SERVER_MACHINE_NAME
		End Get
		Set
			If (String.Equals(Me._SYNC_SERVER_MACHINE_NAME, value) = false) Then
				Me._SYNC_SERVER_MACHINE_NAME = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' The Int column maps to Nullable(Of Integer) because DbType omits NOT NULL.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNC_SERVER_PORT", DbType:="Int")>  _
	Public Property SYNC_SERVER_PORT() As Global.System.Nullable(Of Integer)
		Get
			Return Me._SYNC_SERVER_PORT
		End Get
		Set
			' Uses the same Nullable Equals comparison as SYNCDBID.
			If (Me._SYNC_SERVER_PORT.Equals(value) = false) Then
				Me._SYNC_SERVER_PORT = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_WEB_SERVER_ADDRESS", DbType:="NVarChar(256)")>  _
	Public Property WEB_SERVER_ADDRESS() As String
		Get
			Return Me._WEB_SERVER_ADDRESS
		End Get
		Set
			If (String.Equals(Me._WEB_SERVER_ADDRESS, value) = false) Then
				Me._WEB_SERVER_ADDRESS = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCSETID", DbType:="UniqueIdentifier")>  _
	Public Property SYNCSETID() As Global.System.Nullable(Of System.Guid)
		Get
			Return Me._SYNCSETID
		End Get
		Set
			If (Me._SYNCSETID.Equals(value) = false) Then
				Me._SYNCSETID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUB_SYNCDBGUID", DbType:="UniqueIdentifier")>  _
	Public Property PUB_SYNCDBGUID() As Global.System.Nullable(Of System.Guid)
		Get
			Return Me._PUB_SYNCDBGUID
		End Get
		Set
			If (Me._PUB_SYNCDBGUID.Equals(value) = false) Then
				Me._PUB_SYNCDBGUID = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISEXPIRED", DbType:="Bit NOT NULL")>  _
	Public Property ISEXPIRED() As Boolean
		Get
			Return Me._ISEXPIRED
		End Get
		Set
			If ((Me._ISEXPIRED = value)  _
						= false) Then
				Me._ISEXPIRED = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EXPIREACTION", DbType:="TinyInt NOT NULL")>  _
	Public Property EXPIREACTION() As Byte
		Get
			Return Me._EXPIREACTION
		End Get
		Set
			If ((Me._EXPIREACTION = value)  _
						= false) Then
				Me._EXPIREACTION = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONFLICTRULE1", DbType:="TinyInt NOT NULL")>  _
	Public Property CONFLICTRULE1() As Byte
		Get
			Return Me._CONFLICTRULE1
		End Get
		Set
			If ((Me._CONFLICTRULE1 = value)  _
						= false) Then
				Me._CONFLICTRULE1 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONFLICTRULE2", DbType:="TinyInt NOT NULL")>  _
	Public Property CONFLICTRULE2() As Byte
		Get
			Return Me._CONFLICTRULE2
		End Get
		Set
			If ((Me._CONFLICTRULE2 = value)  _
						= false) Then
				Me._CONFLICTRULE2 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EXPIREDAYS", DbType:="SmallInt NOT NULL")>  _
	Public Property EXPIREDAYS() As Short
		Get
			Return Me._EXPIREDAYS
		End Get
		Set
			If ((Me._EXPIREDAYS = value)  _
						= false) Then
				Me._EXPIREDAYS = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISSUPPFILESYNC", DbType:="Bit NOT NULL")>  _
	Public Property ISSUPPFILESYNC() As Boolean
		Get
			Return Me._ISSUPPFILESYNC
		End Get
		Set
			If ((Me._ISSUPPFILESYNC = value)  _
						= false) Then
				Me._ISSUPPFILESYNC = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISATTACHSYNC", DbType:="Bit NOT NULL")>  _
	Public Property ISATTACHSYNC() As Boolean
		Get
			Return Me._ISATTACHSYNC
		End Get
		Set
			If ((Me._ISATTACHSYNC = value)  _
						= false) Then
				Me._ISATTACHSYNC = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISINCLUDEATTACH", DbType:="Bit NOT NULL")>  _
	Public Property ISINCLUDEATTACH() As Boolean
		Get
			Return Me._ISINCLUDEATTACH
		End Get
		Set
			If ((Me._ISINCLUDEATTACH = value)  _
						= false) Then
				Me._ISINCLUDEATTACH = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' MAXATTACHBYTES always has a value, and zero or a negative number would be stored unchanged.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MAXATTACHBYTES", DbType:="Int NOT NULL")>  _
	Public Property MAXATTACHBYTES() As Integer
		Get
			Return Me._MAXATTACHBYTES
		End Get
		Set
			If ((Me._MAXATTACHBYTES = value)  _
						= false) Then
				Me._MAXATTACHBYTES = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' DEVICE_SERIALNUM uses the ordinal, case-sensitive comparison, so "ab1" and "AB1" count as
	''' different values.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DEVICE_SERIALNUM", DbType:="NVarChar(64)")>  _
	Public Property DEVICE_SERIALNUM() As String
		Get
			Return Me._DEVICE_SERIALNUM
		End Get
		Set
			If (String.Equals(Me._DEVICE_SERIALNUM, value) = false) Then
				Me._DEVICE_SERIALNUM = value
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
	
	''' <summary>
	''' Subject to the ticks-only Date comparison, so changing only Kind does not replace the stored
	''' value.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIG_CREATEDATE", DbType:="DateTime NOT NULL")>  _
	Public Property ORIG_CREATEDATE() As Date
		Get
			Return Me._ORIG_CREATEDATE
		End Get
		Set
			If ((Me._ORIG_CREATEDATE = value)  _
						= false) Then
				Me._ORIG_CREATEDATE = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' A required Guid, compared bytewise before storing.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property CREATEUSERID() As System.Guid
		Get
			Return Me._CREATEUSERID
		End Get
		Set
			If ((Me._CREATEUSERID = value)  _
						= false) Then
				Me._CREATEUSERID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEDATE", DbType:="DateTime NOT NULL")>  _
	Public Property CREATEDATE() As Date
		Get
			Return Me._CREATEDATE
		End Get
		Set
			If ((Me._CREATEDATE = value)  _
						= false) Then
				Me._CREATEDATE = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Nullable Guid compared through Nullable Equals, like ACCESSORID in
	''' VWX_SYNC_SYNCSETACCESSORS.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
	Public Property EDITUSERID() As Global.System.Nullable(Of System.Guid)
		Get
			Return Me._EDITUSERID
		End Get
		Set
			If (Me._EDITUSERID.Equals(value) = false) Then
				Me._EDITUSERID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITDATE", DbType:="DateTime")>  _
	Public Property EDITDATE() As Global.System.Nullable(Of Date)
		Get
			Return Me._EDITDATE
		End Get
		Set
			' When both sides have values, Nullable(Of Date).Equals falls back to Date equality,
			' so the ticks-only rule applies. An empty value against an empty field skips the
			' store, and an empty value against a set date clears it.
			If (Me._EDITDATE.Equals(value) = false) Then
				Me._EDITDATE = value
			End If
		End Set
	End Property
End Class
#End Region
