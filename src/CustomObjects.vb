' Maps rows from several database sources onto plain classes that LINQ to SQL can fill. Each class
' has a Table attribute naming its source, and one Column-attributed property per column, backed
' by the private field named in that attribute's Storage setting. When a DataContext reads rows,
' it creates each object through the parameterless constructor and writes column values straight
' into those Storage fields, so the setters run only when calling code assigns a property. No
' column in any class is marked as a primary key, so a DataContext cannot submit inserts, updates
' or deletes for these objects and they serve for reading. The classes share no state and none
' calls another.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


''' <summary>
''' One object per row of dbo.VWX_COMPANYCONTACT_MAP. Eleven COMPANY_ properties are mirrored by
''' eleven CONTACT_ properties with the same suffixes and column types. ISCUSTOM, ISACTIVE and
''' ISMANDATORY carry no prefix. A change to the type or nullability of one half's column usually
''' needs the same change on the matching property in the other half.
''' </summary>
<Table(Name:="dbo.VWX_COMPANYCONTACT_MAP")> _
Public Class VWX_COMPANYCONTACT_MAP
	
	''' <summary>
	''' Backing field named by the Storage setting on COMPANY_TABLENAME. LINQ to SQL writes the
	''' database value here directly, bypassing the setter. Renaming this field without also
	''' changing that string makes reading fail at run time, not at compile time.
	''' </summary>
	Private _COMPANY_TABLENAME As String
	
	Private _COMPANY_TABLEDISPLAY As String
	
	Private _COMPANY_COLUMNID As System.Guid
	
	Private _COMPANY_COLUMNNAME As String
	
	Private _COMPANY_DISPLAYNAME As String
	
	Private _COMPANY_DATATYPE As String
	
	''' <summary>
	''' Byte covers exactly the TinyInt range of 0 to 255, so every stored value fits without
	''' narrowing.
	''' </summary>
	Private _COMPANY_TYPENUM As Byte
	
	''' <summary>
	''' Nullable because the SmallInt column allows NULL. A NULL arrives as a Short? with HasValue
	''' False. A present value lies between -32768 and 32767.
	''' </summary>
	Private _COMPANY_LENGTH As System.Nullable(Of Short)
	
	Private _COMPANY_REF_TABLE As String
	
	''' <summary>
	''' Nullable Guid because the UniqueIdentifier column allows NULL. Callers must test HasValue
	''' before reading Value, which throws InvalidOperationException on an empty Nullable.
	''' </summary>
	Private _COMPANY_REF_TYPEID As System.Nullable(Of System.Guid)
	
	Private _COMPANY_DOMAINID As Byte
	
	Private _CONTACT_TABLENAME As String
	
	Private _CONTACT_TABLEDISPLAY As String
	
	Private _CONTACT_COLUMNID As System.Guid
	
	Private _CONTACT_COLUMNNAME As String
	
	Private _CONTACT_DISPLAYNAME As String
	
	Private _CONTACT_DATATYPE As String
	
	Private _CONTACT_TYPENUM As Byte
	
	Private _CONTACT_LENGTH As System.Nullable(Of Short)
	
	Private _CONTACT_REF_TABLE As String
	
	Private _CONTACT_REF_TYPEID As System.Nullable(Of System.Guid)
	
	Private _CONTACT_DOMAINID As Byte
	
	Private _ISCUSTOM As Boolean
	
	Private _ISACTIVE As Boolean
	
	Private _ISMANDATORY As Boolean
	
	''' <summary>
	''' LINQ to SQL needs this public parameterless constructor to create each object before it
	''' fills the fields from a row. Adding only constructors with parameters would stop
	''' materialization.
	''' </summary>
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' CanBeNull False matches NOT NULL in DbType. The NVarChar(32) limit is only declared here.
	''' The setter never checks it, so a longer string assigned in code is kept unchanged in memory.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANY_TABLENAME", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property COMPANY_TABLENAME() As String
		Get
			Return Me._COMPANY_TABLENAME
		End Get
		Set
			' The shared String.Equals compares ordinally and accepts Nothing on either side
			' without throwing. So "ABC" over "ABC", or Nothing over Nothing, leaves the field
			' untouched, while "abc" over "ABC" replaces it. Skipping equal values has no other
			' effect, since the setter raises no event.
			If (String.Equals(Me._COMPANY_TABLENAME, value) = false) Then
				Me._COMPANY_TABLENAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANY_TABLEDISPLAY", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property COMPANY_TABLEDISPLAY() As String
		Get
			Return Me._COMPANY_TABLEDISPLAY
		End Get
		Set
			If (String.Equals(Me._COMPANY_TABLEDISPLAY, value) = false) Then
				Me._COMPANY_TABLEDISPLAY = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' A NOT NULL UniqueIdentifier, so a non-nullable Guid holds it and a row can never leave it
	''' empty.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANY_COLUMNID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property COMPANY_COLUMNID() As System.Guid
		Get
			Return Me._COMPANY_COLUMNID
		End Get
		Set
			' The Guid = operator compares the sixteen-byte value, not the object. An equal Guid
			' from another source therefore skips the assignment. The underscore continues the
			' comparison onto the "= False" line.
			If ((Me._COMPANY_COLUMNID = value)  _
						= false) Then
				Me._COMPANY_COLUMNID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANY_COLUMNNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property COMPANY_COLUMNNAME() As String
		Get
			Return Me._COMPANY_COLUMNNAME
		End Get
		Set
			If (String.Equals(Me._COMPANY_COLUMNNAME, value) = false) Then
				Me._COMPANY_COLUMNNAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANY_DISPLAYNAME", DbType:="NVarChar(192) NOT NULL", CanBeNull:=false)>  _
	Public Property COMPANY_DISPLAYNAME() As String
		Get
			Return Me._COMPANY_DISPLAYNAME
		End Get
		Set
			If (String.Equals(Me._COMPANY_DISPLAYNAME, value) = false) Then
				Me._COMPANY_DISPLAYNAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANY_DATATYPE", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property COMPANY_DATATYPE() As String
		Get
			Return Me._COMPANY_DATATYPE
		End Get
		Set
			If (String.Equals(Me._COMPANY_DATATYPE, value) = false) Then
				Me._COMPANY_DATATYPE = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' TinyInt NOT NULL, held in a plain Byte. Unlike the nullable SmallInt below, there is no "no
	''' value" state to test for.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANY_TYPENUM", DbType:="TinyInt NOT NULL")>  _
	Public Property COMPANY_TYPENUM() As Byte
		Get
			Return Me._COMPANY_TYPENUM
		End Get
		Set
			If ((Me._COMPANY_TYPENUM = value)  _
						= false) Then
				Me._COMPANY_TYPENUM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANY_LENGTH", DbType:="SmallInt")>  _
	Public Property COMPANY_LENGTH() As System.Nullable(Of Short)
		Get
			Return Me._COMPANY_LENGTH
		End Get
		Set
			' Nullable.Equals treats two empty values as equal and an empty value as unequal to
			' any present one. Going from Nothing to 12 assigns, while Nothing to Nothing does
			' not.
			If (Me._COMPANY_LENGTH.Equals(value) = false) Then
				Me._COMPANY_LENGTH = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' No NOT NULL and no CanBeNull setting, so the column may be NULL and this string may be
	''' Nothing after a read. Callers must check before calling string methods on it.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANY_REF_TABLE", DbType:="NVarChar(128)")>  _
	Public Property COMPANY_REF_TABLE() As String
		Get
			Return Me._COMPANY_REF_TABLE
		End Get
		Set
			If (String.Equals(Me._COMPANY_REF_TABLE, value) = false) Then
				Me._COMPANY_REF_TABLE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANY_REF_TYPEID", DbType:="UniqueIdentifier")>  _
	Public Property COMPANY_REF_TYPEID() As System.Nullable(Of System.Guid)
		Get
			Return Me._COMPANY_REF_TYPEID
		End Get
		Set
			If (Me._COMPANY_REF_TYPEID.Equals(value) = false) Then
				Me._COMPANY_REF_TYPEID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Non-nullable Byte for a TinyInt NOT NULL column, like COMPANY_TYPENUM.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANY_DOMAINID", DbType:="TinyInt NOT NULL")>  _
	Public Property COMPANY_DOMAINID() As Byte
		Get
			Return Me._COMPANY_DOMAINID
		End Get
		Set
			If ((Me._COMPANY_DOMAINID = value)  _
						= false) Then
				Me._COMPANY_DOMAINID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' From here on, the CONTACT_ properties repeat the COMPANY_ pattern column for column. Keep
	''' the DbType, CanBeNull and Storage strings aligned with their fields when editing either
	''' half.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACT_TABLENAME", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property CONTACT_TABLENAME() As String
		Get
			Return Me._CONTACT_TABLENAME
		End Get
		Set
			If (String.Equals(Me._CONTACT_TABLENAME, value) = false) Then
				Me._CONTACT_TABLENAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACT_TABLEDISPLAY", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property CONTACT_TABLEDISPLAY() As String
		Get
			Return Me._CONTACT_TABLEDISPLAY
		End Get
		Set
			If (String.Equals(Me._CONTACT_TABLEDISPLAY, value) = false) Then
				Me._CONTACT_TABLEDISPLAY = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACT_COLUMNID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property CONTACT_COLUMNID() As System.Guid
		Get
			Return Me._CONTACT_COLUMNID
		End Get
		Set
			If ((Me._CONTACT_COLUMNID = value)  _
						= false) Then
				Me._CONTACT_COLUMNID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACT_COLUMNNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property CONTACT_COLUMNNAME() As String
		Get
			Return Me._CONTACT_COLUMNNAME
		End Get
		Set
			If (String.Equals(Me._CONTACT_COLUMNNAME, value) = false) Then
				Me._CONTACT_COLUMNNAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACT_DISPLAYNAME", DbType:="NVarChar(192) NOT NULL", CanBeNull:=false)>  _
	Public Property CONTACT_DISPLAYNAME() As String
		Get
			Return Me._CONTACT_DISPLAYNAME
		End Get
		Set
			If (String.Equals(Me._CONTACT_DISPLAYNAME, value) = false) Then
				Me._CONTACT_DISPLAYNAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACT_DATATYPE", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property CONTACT_DATATYPE() As String
		Get
			Return Me._CONTACT_DATATYPE
		End Get
		Set
			If (String.Equals(Me._CONTACT_DATATYPE, value) = false) Then
				Me._CONTACT_DATATYPE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACT_TYPENUM", DbType:="TinyInt NOT NULL")>  _
	Public Property CONTACT_TYPENUM() As Byte
		Get
			Return Me._CONTACT_TYPENUM
		End Get
		Set
			If ((Me._CONTACT_TYPENUM = value)  _
						= false) Then
				Me._CONTACT_TYPENUM = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Same SmallInt-to-Nullable(Of Short) mapping as COMPANY_LENGTH. Empty means the column was
	''' NULL, which is distinct from a stored 0.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACT_LENGTH", DbType:="SmallInt")>  _
	Public Property CONTACT_LENGTH() As System.Nullable(Of Short)
		Get
			Return Me._CONTACT_LENGTH
		End Get
		Set
			If (Me._CONTACT_LENGTH.Equals(value) = false) Then
				Me._CONTACT_LENGTH = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACT_REF_TABLE", DbType:="NVarChar(128)")>  _
	Public Property CONTACT_REF_TABLE() As String
		Get
			Return Me._CONTACT_REF_TABLE
		End Get
		Set
			If (String.Equals(Me._CONTACT_REF_TABLE, value) = false) Then
				Me._CONTACT_REF_TABLE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACT_REF_TYPEID", DbType:="UniqueIdentifier")>  _
	Public Property CONTACT_REF_TYPEID() As System.Nullable(Of System.Guid)
		Get
			Return Me._CONTACT_REF_TYPEID
		End Get
		Set
			' Nullable Guid comparison as in COMPANY_REF_TYPEID. Two empty values compare equal,
			' so assigning Nothing over Nothing keeps the field.
			If (Me._CONTACT_REF_TYPEID.Equals(value) = false) Then
				Me._CONTACT_REF_TYPEID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACT_DOMAINID", DbType:="TinyInt NOT NULL")>  _
	Public Property CONTACT_DOMAINID() As Byte
		Get
			Return Me._CONTACT_DOMAINID
		End Get
		Set
			If ((Me._CONTACT_DOMAINID = value)  _
						= false) Then
				Me._CONTACT_DOMAINID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Bit NOT NULL becomes a plain Boolean. A stored 1 reads as True and 0 as False, with no third
	''' state.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISCUSTOM", DbType:="Bit NOT NULL")>  _
	Public Property ISCUSTOM() As Boolean
		Get
			Return Me._ISCUSTOM
		End Get
		Set
			' Boolean = compares values, so assigning True over True does nothing.
			If ((Me._ISCUSTOM = value)  _
						= false) Then
				Me._ISCUSTOM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISACTIVE", DbType:="Bit NOT NULL")>  _
	Public Property ISACTIVE() As Boolean
		Get
			Return Me._ISACTIVE
		End Get
		Set
			If ((Me._ISACTIVE = value)  _
						= false) Then
				Me._ISACTIVE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISMANDATORY", DbType:="Bit NOT NULL")>  _
	Public Property ISMANDATORY() As Boolean
		Get
			Return Me._ISMANDATORY
		End Get
		Set
			If ((Me._ISMANDATORY = value)  _
						= false) Then
				Me._ISMANDATORY = value
			End If
		End Set
	End Property
End Class

''' <summary>
''' One object per row of dbo.VWX_CONTACT_USER_ENUM. All three columns are NOT NULL, so every
''' property is a non-nullable Guid or a non-Nothing string after a read. Nothing here checks that
''' the ids refer to existing rows elsewhere.
''' </summary>
<Table(Name:="dbo.VWX_CONTACT_USER_ENUM")> _
Public Class VWX_CONTACT_USER_ENUM
	
	Private _CONTACTID As System.Guid
	
	Private _USERID As System.Guid
	
	Private _USERLOGIN As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property CONTACTID() As System.Guid
		Get
			Return Me._CONTACTID
		End Get
		Set
			' Guid value comparison. The field changes only when a different id is assigned.
			If ((Me._CONTACTID = value)  _
						= false) Then
				Me._CONTACTID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property USERID() As System.Guid
		Get
			Return Me._USERID
		End Get
		Set
			If ((Me._USERID = value)  _
						= false) Then
				Me._USERID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' The login is declared up to 128 characters and NOT NULL. The setter enforces neither, so
	''' code can still assign Nothing or a longer string to an object it built itself.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERLOGIN", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)>  _
	Public Property USERLOGIN() As String
		Get
			Return Me._USERLOGIN
		End Get
		Set
			If (String.Equals(Me._USERLOGIN, value) = false) Then
				Me._USERLOGIN = value
			End If
		End Set
	End Property
End Class

''' <summary>
''' One object per row of dbo.VWX_DBLOCKINFO. Every column here is nullable, so each value-type
''' property is a Nullable and each string may be Nothing. Code reading a row must handle a missing
''' value for any field, not only the optional-looking ones.
''' </summary>
<Table(Name:="dbo.VWX_DBLOCKINFO")> _
Public Class VWX_DBLOCKINFO
	
	''' <summary>
	''' Int column that may be NULL. An empty Nullable(Of Integer) is distinct from a stored 0.
	''' </summary>
	Private _LOCK_LEVEL As System.Nullable(Of Integer)
	
	''' <summary>
	''' DateTime column that may be NULL, held as Nullable(Of Date).
	''' </summary>
	Private _LOCK_EFFECTIVE As System.Nullable(Of Date)
	
	Private _USERID As System.Nullable(Of System.Guid)
	
	Private _USERNAME As String
	
	Private _ISSUED_DATETIME As System.Nullable(Of Date)
	
	Private _REMAINING_MINUTES As System.Nullable(Of Decimal)
	
	Private _REASON As String
	
	Private _LOCK_HOST As String
	
	Private _COMMENTS As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LOCK_LEVEL", DbType:="Int")>  _
	Public Property LOCK_LEVEL() As System.Nullable(Of Integer)
		Get
			Return Me._LOCK_LEVEL
		End Get
		Set
			If (Me._LOCK_LEVEL.Equals(value) = false) Then
				Me._LOCK_LEVEL = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LOCK_EFFECTIVE", DbType:="DateTime")>  _
	Public Property LOCK_EFFECTIVE() As System.Nullable(Of Date)
		Get
			Return Me._LOCK_EFFECTIVE
		End Get
		Set
			' Nullable(Of Date).Equals compares the underlying ticks when both have values, so two
			' values naming the same instant skip the assignment.
			If (Me._LOCK_EFFECTIVE.Equals(value) = false) Then
				Me._LOCK_EFFECTIVE = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Unlike the NOT NULL USERID in other classes here, this one is nullable, so a row may carry
	''' no user id at all.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERID", DbType:="UniqueIdentifier")>  _
	Public Property USERID() As System.Nullable(Of System.Guid)
		Get
			Return Me._USERID
		End Get
		Set
			If (Me._USERID.Equals(value) = false) Then
				Me._USERID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERNAME", DbType:="NVarChar(128)")>  _
	Public Property USERNAME() As String
		Get
			Return Me._USERNAME
		End Get
		Set
			If (String.Equals(Me._USERNAME, value) = false) Then
				Me._USERNAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISSUED_DATETIME", DbType:="DateTime")>  _
	Public Property ISSUED_DATETIME() As System.Nullable(Of Date)
		Get
			Return Me._ISSUED_DATETIME
		End Get
		Set
			If (Me._ISSUED_DATETIME.Equals(value) = false) Then
				Me._ISSUED_DATETIME = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Decimal(12,2) allows ten digits before the point and two after, so the largest magnitude the
	''' column can hold is 9999999999.99. Nothing in the setter rounds or checks a value assigned in
	''' code.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REMAINING_MINUTES", DbType:="Decimal(12,2)")>  _
	Public Property REMAINING_MINUTES() As System.Nullable(Of Decimal)
		Get
			Return Me._REMAINING_MINUTES
		End Get
		Set
			If (Me._REMAINING_MINUTES.Equals(value) = false) Then
				Me._REMAINING_MINUTES = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' REASON, LOCK_HOST and COMMENTS are each declared as NVarChar(512) and may be NULL. Their
	''' setters use the same ordinal, Nothing-tolerant comparison.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REASON", DbType:="NVarChar(512)")>  _
	Public Property REASON() As String
		Get
			Return Me._REASON
		End Get
		Set
			If (String.Equals(Me._REASON, value) = false) Then
				Me._REASON = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LOCK_HOST", DbType:="NVarChar(512)")>  _
	Public Property LOCK_HOST() As String
		Get
			Return Me._LOCK_HOST
		End Get
		Set
			If (String.Equals(Me._LOCK_HOST, value) = false) Then
				Me._LOCK_HOST = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMMENTS", DbType:="NVarChar(512)")>  _
	Public Property COMMENTS() As String
		Get
			Return Me._COMMENTS
		End Get
		Set
			If (String.Equals(Me._COMMENTS, value) = false) Then
				Me._COMMENTS = value
			End If
		End Set
	End Property
End Class

''' <summary>
''' One object per row of dbo.VWX_DELEGATETO. USERID, ACCESSORID and NAME are NOT NULL, while ROLEID
''' and CALENDARLEVEL may be NULL and are held in Nullable types.
''' </summary>
<Table(Name:="dbo.VWX_DELEGATETO")> _
Public Class VWX_DELEGATETO
	
	''' <summary>
	''' Required UniqueIdentifier, held as a non-nullable Guid.
	''' </summary>
	Private _USERID As System.Guid
	
	Private _ACCESSORID As System.Guid
	
	Private _NAME As String
	
	Private _ROLEID As System.Nullable(Of System.Guid)
	
	''' <summary>
	''' Nullable(Of Byte) keeps NULL apart from 0. A row with CALENDARLEVEL NULL has HasValue False,
	''' and a stored 0 has HasValue True with Value 0.
	''' </summary>
	Private _CALENDARLEVEL As System.Nullable(Of Byte)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property USERID() As System.Guid
		Get
			Return Me._USERID
		End Get
		Set
			If ((Me._USERID = value)  _
						= false) Then
				Me._USERID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property ACCESSORID() As System.Guid
		Get
			Return Me._ACCESSORID
		End Get
		Set
			If ((Me._ACCESSORID = value)  _
						= false) Then
				Me._ACCESSORID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROLEID", DbType:="UniqueIdentifier")>  _
	Public Property ROLEID() As System.Nullable(Of System.Guid)
		Get
			Return Me._ROLEID
		End Get
		Set
			' Nullable Guid comparison. Moving from a role id to Nothing counts as a change and
			' assigns.
			If (Me._ROLEID.Equals(value) = false) Then
				Me._ROLEID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CALENDARLEVEL", DbType:="TinyInt")>  _
	Public Property CALENDARLEVEL() As System.Nullable(Of Byte)
		Get
			Return Me._CALENDARLEVEL
		End Get
		Set
			If (Me._CALENDARLEVEL.Equals(value) = false) Then
				Me._CALENDARLEVEL = value
			End If
		End Set
	End Property
End Class

''' <summary>
''' One object per row of dbo.VWX_DOMAINOPERATORS. Each row carries a domain and an operator both as
''' NVarChar names and as TinyInt ids, plus operator SQL text and two descriptions. Only
''' DOMAINDESCRIPTION may be NULL.
''' </summary>
<Table(Name:="dbo.VWX_DOMAINOPERATORS")> _
Public Class VWX_DOMAINOPERATORS
	
	Private _DOMAIN As String
	
	Private _OPERATOR As String
	
	Private _OPERATORSQL As String
	
	Private _DOMAINID As Byte
	
	Private _OPERATORID As Byte
	
	Private _DOMAINDESCRIPTION As String
	
	Private _OPERATORDESCRIPTION As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DOMAIN", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property DOMAIN() As String
		Get
			Return Me._DOMAIN
		End Get
		Set
			If (String.Equals(Me._DOMAIN, value) = false) Then
				Me._DOMAIN = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' OPERATOR is a reserved word in Visual Basic, so the property name is bracketed. The
	''' attribute states the column Name explicitly, so the column read does not depend on how the
	''' property is spelled.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPERATOR", Storage:="_OPERATOR", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property [OPERATOR]() As String
		Get
			Return Me._OPERATOR
		End Get
		Set
			If (String.Equals(Me._OPERATOR, value) = false) Then
				Me._OPERATOR = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' The widest string in this class, declared up to 1000 characters and NOT NULL. The class only
	''' holds the text and does nothing else with it.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPERATORSQL", DbType:="NVarChar(1000) NOT NULL", CanBeNull:=false)>  _
	Public Property OPERATORSQL() As String
		Get
			Return Me._OPERATORSQL
		End Get
		Set
			If (String.Equals(Me._OPERATORSQL, value) = false) Then
				Me._OPERATORSQL = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DOMAINID", DbType:="TinyInt NOT NULL")>  _
	Public Property DOMAINID() As Byte
		Get
			Return Me._DOMAINID
		End Get
		Set
			' Byte = compares the numeric values 0 to 255.
			If ((Me._DOMAINID = value)  _
						= false) Then
				Me._DOMAINID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPERATORID", DbType:="TinyInt NOT NULL")>  _
	Public Property OPERATORID() As Byte
		Get
			Return Me._OPERATORID
		End Get
		Set
			If ((Me._OPERATORID = value)  _
						= false) Then
				Me._OPERATORID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' The only nullable column in this class. DOMAINDESCRIPTION may be Nothing after a read, while
	''' OPERATORDESCRIPTION below is NOT NULL.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DOMAINDESCRIPTION", DbType:="NVarChar(128)")>  _
	Public Property DOMAINDESCRIPTION() As String
		Get
			Return Me._DOMAINDESCRIPTION
		End Get
		Set
			If (String.Equals(Me._DOMAINDESCRIPTION, value) = false) Then
				Me._DOMAINDESCRIPTION = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPERATORDESCRIPTION", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)>  _
	Public Property OPERATORDESCRIPTION() As String
		Get
			Return Me._OPERATORDESCRIPTION
		End Get
		Set
			If (String.Equals(Me._OPERATORDESCRIPTION, value) = false) Then
				Me._OPERATORDESCRIPTION = value
			End If
		End Set
	End Property
End Class

''' <summary>
''' One object per row of dbo.VWX_DOMAINOPERATORVALUES. It repeats the seven columns of
''' VWX_DOMAINOPERATORS and adds VALUE and VALUEDESCRIPTION. The two classes are unrelated types, so
''' an object of one cannot be passed where the other is expected.
''' </summary>
<Table(Name:="dbo.VWX_DOMAINOPERATORVALUES")> _
Public Class VWX_DOMAINOPERATORVALUES
	
	Private _DOMAIN As String
	
	Private _OPERATOR As String
	
	Private _OPERATORSQL As String
	
	Private _VALUE As String
	
	Private _DOMAINID As Byte
	
	Private _OPERATORID As Byte
	
	Private _DOMAINDESCRIPTION As String
	
	Private _OPERATORDESCRIPTION As String
	
	Private _VALUEDESCRIPTION As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DOMAIN", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property DOMAIN() As String
		Get
			Return Me._DOMAIN
		End Get
		Set
			If (String.Equals(Me._DOMAIN, value) = false) Then
				Me._DOMAIN = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Bracketed for the same reserved-word reason as in VWX_DOMAINOPERATORS, with the column named
	''' explicitly.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPERATOR", Storage:="_OPERATOR", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property [OPERATOR]() As String
		Get
			Return Me._OPERATOR
		End Get
		Set
			If (String.Equals(Me._OPERATOR, value) = false) Then
				Me._OPERATOR = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPERATORSQL", DbType:="NVarChar(1000) NOT NULL", CanBeNull:=false)>  _
	Public Property OPERATORSQL() As String
		Get
			Return Me._OPERATORSQL
		End Get
		Set
			If (String.Equals(Me._OPERATORSQL, value) = false) Then
				Me._OPERATORSQL = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' NVarChar(32) NOT NULL, read into a non-Nothing string.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VALUE", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property VALUE() As String
		Get
			Return Me._VALUE
		End Get
		Set
			' Inside this setter, "value" resolves to the setter's own parameter, not to the VALUE
			' property, because the parameter is the nearer declaration. The comparison therefore
			' checks the incoming string against the field.
			If (String.Equals(Me._VALUE, value) = false) Then
				Me._VALUE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DOMAINID", DbType:="TinyInt NOT NULL")>  _
	Public Property DOMAINID() As Byte
		Get
			Return Me._DOMAINID
		End Get
		Set
			If ((Me._DOMAINID = value)  _
						= false) Then
				Me._DOMAINID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPERATORID", DbType:="TinyInt NOT NULL")>  _
	Public Property OPERATORID() As Byte
		Get
			Return Me._OPERATORID
		End Get
		Set
			If ((Me._OPERATORID = value)  _
						= false) Then
				Me._OPERATORID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' May be NULL, as in VWX_DOMAINOPERATORS. VALUEDESCRIPTION and OPERATORDESCRIPTION are both
	''' NOT NULL.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DOMAINDESCRIPTION", DbType:="NVarChar(128)")>  _
	Public Property DOMAINDESCRIPTION() As String
		Get
			Return Me._DOMAINDESCRIPTION
		End Get
		Set
			If (String.Equals(Me._DOMAINDESCRIPTION, value) = false) Then
				Me._DOMAINDESCRIPTION = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPERATORDESCRIPTION", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)>  _
	Public Property OPERATORDESCRIPTION() As String
		Get
			Return Me._OPERATORDESCRIPTION
		End Get
		Set
			If (String.Equals(Me._OPERATORDESCRIPTION, value) = false) Then
				Me._OPERATORDESCRIPTION = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VALUEDESCRIPTION", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)>  _
	Public Property VALUEDESCRIPTION() As String
		Get
			Return Me._VALUEDESCRIPTION
		End Get
		Set
			If (String.Equals(Me._VALUEDESCRIPTION, value) = false) Then
				Me._VALUEDESCRIPTION = value
			End If
		End Set
	End Property
End Class

''' <summary>
''' One object per row of dbo.VWX_EMAILTYPES. It holds picklist identifiers and text, a custom flag,
''' and two pairs of user-and-time columns. The create pair is NOT NULL and the edit pair is
''' nullable.
''' </summary>
<Table(Name:="dbo.VWX_EMAILTYPES")> _
Public Class VWX_EMAILTYPES
	
	Private _PICKLIST As String
	
	''' <summary>
	''' PICKLISTITEMID and PICKLISTID are both required UniqueIdentifier columns held as
	''' non-nullable Guids. Neither carries IsPrimaryKey, so neither is used for identity tracking.
	''' </summary>
	Private _PICKLISTITEMID As System.Guid
	
	Private _PICKLISTID As System.Guid
	
	Private _NAME As String
	
	Private _DESCRIPTION As String
	
	Private _ISCUSTOM As Boolean
	
	Private _CREATEUSERID As System.Guid
	
	Private _CREATEDATE As Date
	
	Private _EDITUSERID As System.Nullable(Of System.Guid)
	
	Private _EDITDATE As System.Nullable(Of Date)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PICKLIST", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property PICKLIST() As String
		Get
			Return Me._PICKLIST
		End Get
		Set
			If (String.Equals(Me._PICKLIST, value) = false) Then
				Me._PICKLIST = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PICKLISTITEMID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property PICKLISTITEMID() As System.Guid
		Get
			Return Me._PICKLISTITEMID
		End Get
		Set
			If ((Me._PICKLISTITEMID = value)  _
						= false) Then
				Me._PICKLISTITEMID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PICKLISTID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property PICKLISTID() As System.Guid
		Get
			Return Me._PICKLISTID
		End Get
		Set
			If ((Me._PICKLISTID = value)  _
						= false) Then
				Me._PICKLISTID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Declared NOT NULL with the length shown in DbType. As elsewhere, the setter does not check
	''' the length.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(442) NOT NULL", CanBeNull:=false)>  _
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
	
	''' <summary>
	''' DESCRIPTION may be NULL, so this string can be Nothing after a read even though NAME cannot.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(128)")>  _
	Public Property DESCRIPTION() As String
		Get
			Return Me._DESCRIPTION
		End Get
		Set
			If (String.Equals(Me._DESCRIPTION, value) = false) Then
				Me._DESCRIPTION = value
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
	
	''' <summary>
	''' A DateTime NOT NULL column held in a plain Date, so a read row always has a value here,
	''' unlike EDITDATE.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEDATE", DbType:="DateTime NOT NULL")>  _
	Public Property CREATEDATE() As Date
		Get
			Return Me._CREATEDATE
		End Get
		Set
			' Date = compares ticks, so assigning the same instant again leaves the field as is.
			If ((Me._CREATEDATE = value)  _
						= false) Then
				Me._CREATEDATE = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Nullable because the edit columns allow NULL. A row whose edit columns are NULL arrives with
	''' both EDITUSERID and EDITDATE lacking a value.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
	Public Property EDITUSERID() As System.Nullable(Of System.Guid)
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
	Public Property EDITDATE() As System.Nullable(Of Date)
		Get
			Return Me._EDITDATE
		End Get
		Set
			' Nullable(Of Date).Equals treats two empty values as equal and compares ticks when
			' both are present. Nothing over Nothing skips the assignment, and a new time over
			' Nothing assigns.
			If (Me._EDITDATE.Equals(value) = false) Then
				Me._EDITDATE = value
			End If
		End Set
	End Property
End Class
