' Maps three database views onto plain classes that LINQ to SQL can fill from query results:
' column metadata rows, company rows with sort and hierarchy values, and company-to-user pairs.
' Each class carries a Table attribute naming its view and one Column attribute per property. The
' Storage argument points LINQ to SQL at the private field, so rows read from the database are
' written straight into the fields without running the setters. The setters run only when other
' code assigns a property; they store a value only when it differs from the current one and raise
' no change events. No member is marked as a primary key, so a DataContext can query these types
' but cannot insert, update or delete them, and each query yields fresh objects rather than cached
' ones.
Imports System.Data.Common
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports Act.Framework

#Region "VWX_COLUMNINFO"
''' <summary>
''' The name includes the dbo schema, so LINQ to SQL queries dbo.VWX_COLUMNINFO whatever the
''' connecting user's default schema is. One instance stands for one row of the view. Without a key
''' member, two rows that share a COLUMNID come back as two separate objects.
''' </summary>
<Table(Name:="dbo.VWX_COLUMNINFO")>
Public Class VWX_COLUMNINFO
    ''' <summary>
    ''' Each backing field is named as a string in the Storage argument of its property's Column
    ''' attribute. Renaming a field without changing that string breaks the mapping when LINQ to SQL
    ''' builds its model for the type.
    ''' </summary>
    Private _TABLENAME As String

    Private _TABLEDISPLAY As String

    Private _COLUMNNAME As String

    Private _ALIASNAME As String

    Private _COLUMNDISPLAY As String

    Private _OLEDBNAME As String

    Private _ACTDATATYPE As String

    Private _PHYDATATYPE As String

    ''' <summary>
    ''' Byte fields mirror TinyInt columns, whose 0 to 255 range matches Byte exactly, so no value
    ''' read from the view can overflow them.
    ''' </summary>
    Private _TYPENUM As Byte

    Private _OLEDBTYPENUM As Byte

    ''' <summary>
    ''' Bit NOT NULL columns map to Boolean, so the stored 1 and 0 arrive as True and False and
    ''' never as a missing value.
    ''' </summary>
    Private _ISCUSTOM As Boolean

    Private _ISDISPLAYED As Boolean

    Private _ISDEFINEFIELD As Boolean

    Private _ISRESIZEABLE As Boolean

    Private _ISPRIMARY As Boolean

    ''' <summary>
    ''' Short matches the -32768 to 32767 range of SmallInt.
    ''' </summary>
    Private _ORDINAL As Short

    Private _COLUMNID As System.Guid

    Private _TABLEID As System.Guid

    Private _TABLE_ISDISPLAYED As Boolean

    Private _TABLE_TYPENUM As Byte

    Private _TABLEDOMAIN As String

    Private _COLUMNTYPE As String

    Private _DOMAIN As String

    Private _SYNCTYPENUM As Byte

    ''' <summary>
    ''' Nullable fields correspond to columns declared without NOT NULL, so a database NULL arrives
    ''' as Nothing rather than as 0.
    ''' </summary>
    Private _RECORDIDENTIFIER As System.Nullable(Of Byte)

    Private _MIN_COLUMNLENGTH As System.Nullable(Of Short)

    Private _VALIDACCESSLEVELS As Byte

    Private _DEFAULT_ACCESSLEVEL As String

    Private _ACCESSORS As String

    Private _ISPROTECTED As Boolean

    Private _ISTRACKED As Boolean

    Private _ISREMOVEABLE As Boolean

    Private _ISNULLABLE As Boolean

    Private _ISALLOWBLANK As Boolean

    Private _ALLOWDATATYPECHANGE As Boolean

    Private _LENGTH As System.Nullable(Of Short)

    Private _DECIMALPRECISION As System.Nullable(Of Byte)

    Private _DEFAULTVALUE As String

    Private _REF_REALCOLUMN As String

    ''' <summary>
    ''' _REF_REALCOLUMNID and _REF_TYPEID are nullable GUIDs, so unlike _COLUMNID and _TABLEID they
    ''' may be absent from a row.
    ''' </summary>
    Private _REF_REALCOLUMNID As System.Nullable(Of System.Guid)

    Private _REF_TYPEID As System.Nullable(Of System.Guid)

    Private _FIELDFORMAT As String

    Private _EVENTONFOCUS As String

    Private _EVENTONLOSTFOCUS As String

    Private _EVENTONCHANGE As String

    Private _PICKLIST As String

    Private _TABLEDESCRIPTION As String

    Private _COLUMNDESCRIPTION As String

    Private _CREATEUSERID As System.Guid

    Private _CREATEDATE As Date

    Private _EDITUSERID As System.Nullable(Of System.Guid)

    Private _EDITDATE As System.Nullable(Of Date)

    ''' <summary>
    ''' CanBeNull:=False marks this string as never NULL in LINQ to SQL's model, matching the NOT
    ''' NULL in DbType. String columns that omit it, such as ALIASNAME, are modelled as nullable.
    ''' The length in DbType is not enforced by the setter, so a 40-character name can be assigned
    ''' here even though the column holds 32.
    ''' </summary>
    <Column(Storage:="_TABLENAME", DbType:="NVarChar(32) NOT NULL", CanBeNull:=False)>
    Public Property TABLENAME() As String
        Get
            Return Me._TABLENAME
        End Get
        Set(ByVal value As String)
            ' String.Equals is ordinal and case-sensitive. For example, assigning "ORDERS" over
            ' "Orders" counts as a change and is stored, while assigning Nothing over Nothing is
            ' skipped.
            If (String.Equals(Me._TABLENAME, value) = False) Then
                Me._TABLENAME = value
            End If
        End Set
    End Property

    <Column(Storage:="_TABLEDISPLAY", DbType:="NVarChar(64) NOT NULL", CanBeNull:=False)>
    Public Property TABLEDISPLAY() As String
        Get
            Return Me._TABLEDISPLAY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TABLEDISPLAY, value) = False) Then
                Me._TABLEDISPLAY = value
            End If
        End Set
    End Property

    <Column(Storage:="_COLUMNNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=False)>
    Public Property COLUMNNAME() As String
        Get
            Return Me._COLUMNNAME
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COLUMNNAME, value) = False) Then
                Me._COLUMNNAME = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' ALIASNAME is declared without NOT NULL, so it may come back as Nothing and code reading it
    ''' must allow for that.
    ''' </summary>
    <Column(Storage:="_ALIASNAME", DbType:="NVarChar(64)")>
    Public Property ALIASNAME() As String
        Get
            Return Me._ALIASNAME
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ALIASNAME, value) = False) Then
                Me._ALIASNAME = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' COLUMNDISPLAY allows 192 characters, three times the 64 allowed for COLUMNNAME. Text that
    ''' fits the display field can therefore be too long for the name field.
    ''' </summary>
    <Column(Storage:="_COLUMNDISPLAY", DbType:="NVarChar(192) NOT NULL", CanBeNull:=False)>
    Public Property COLUMNDISPLAY() As String
        Get
            Return Me._COLUMNDISPLAY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COLUMNDISPLAY, value) = False) Then
                Me._COLUMNDISPLAY = value
            End If
        End Set
    End Property

    <Column(Storage:="_OLEDBNAME", DbType:="NVarChar(96)")>
    Public Property OLEDBNAME() As String
        Get
            Return Me._OLEDBNAME
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OLEDBNAME, value) = False) Then
                Me._OLEDBNAME = value
            End If
        End Set
    End Property

    <Column(Storage:="_ACTDATATYPE", DbType:="NVarChar(32) NOT NULL", CanBeNull:=False)>
    Public Property ACTDATATYPE() As String
        Get
            Return Me._ACTDATATYPE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ACTDATATYPE, value) = False) Then
                Me._ACTDATATYPE = value
            End If
        End Set
    End Property

    <Column(Storage:="_PHYDATATYPE", DbType:="NVarChar(32) NOT NULL", CanBeNull:=False)>
    Public Property PHYDATATYPE() As String
        Get
            Return Me._PHYDATATYPE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PHYDATATYPE, value) = False) Then
                Me._PHYDATATYPE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Value-type setters compare with =, so a write happens only when the number differs.
    ''' Assigning 3 over 3 leaves the field untouched, which gives the same result as assigning it.
    ''' </summary>
    <Column(Storage:="_TYPENUM", DbType:="TinyInt NOT NULL")>
    Public Property TYPENUM() As Byte
        Get
            Return Me._TYPENUM
        End Get
        Set(ByVal value As Byte)
            If ((Me._TYPENUM = value) = False) Then
                Me._TYPENUM = value
            End If
        End Set
    End Property

    <Column(Storage:="_OLEDBTYPENUM", DbType:="TinyInt NOT NULL")>
    Public Property OLEDBTYPENUM() As Byte
        Get
            Return Me._OLEDBTYPENUM
        End Get
        Set(ByVal value As Byte)
            If ((Me._OLEDBTYPENUM = value) = False) Then
                Me._OLEDBTYPENUM = value
            End If
        End Set
    End Property

    <Column(Storage:="_ISCUSTOM", DbType:="Bit NOT NULL")>
    Public Property ISCUSTOM() As Boolean
        Get
            Return Me._ISCUSTOM
        End Get
        Set(ByVal value As Boolean)
            If ((Me._ISCUSTOM = value) = False) Then
                Me._ISCUSTOM = value
            End If
        End Set
    End Property

    <Column(Storage:="_ISDISPLAYED", DbType:="Bit NOT NULL")>
    Public Property ISDISPLAYED() As Boolean
        Get
            Return Me._ISDISPLAYED
        End Get
        Set(ByVal value As Boolean)
            If ((Me._ISDISPLAYED = value) = False) Then
                Me._ISDISPLAYED = value
            End If
        End Set
    End Property

    <Column(Storage:="_ISDEFINEFIELD", DbType:="Bit NOT NULL")>
    Public Property ISDEFINEFIELD() As Boolean
        Get
            Return Me._ISDEFINEFIELD
        End Get
        Set(ByVal value As Boolean)
            If ((Me._ISDEFINEFIELD = value) = False) Then
                Me._ISDEFINEFIELD = value
            End If
        End Set
    End Property

    <Column(Storage:="_ISRESIZEABLE", DbType:="Bit NOT NULL")>
    Public Property ISRESIZEABLE() As Boolean
        Get
            Return Me._ISRESIZEABLE
        End Get
        Set(ByVal value As Boolean)
            If ((Me._ISRESIZEABLE = value) = False) Then
                Me._ISRESIZEABLE = value
            End If
        End Set
    End Property

    <Column(Storage:="_ISPRIMARY", DbType:="Bit NOT NULL")>
    Public Property ISPRIMARY() As Boolean
        Get
            Return Me._ISPRIMARY
        End Get
        Set(ByVal value As Boolean)
            If ((Me._ISPRIMARY = value) = False) Then
                Me._ISPRIMARY = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' ORDINAL maps to Short, not Integer. Assigning a value such as 40000 from an Integer fails
    ''' with an overflow on the conversion to Short before the setter runs.
    ''' </summary>
    <Column(Storage:="_ORDINAL", DbType:="SmallInt NOT NULL")>
    Public Property ORDINAL() As Short
        Get
            Return Me._ORDINAL
        End Get
        Set(ByVal value As Short)
            If ((Me._ORDINAL = value) = False) Then
                Me._ORDINAL = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Guid equality compares all 128 bits, so only an identical identifier skips the assignment.
    ''' </summary>
    <Column(Storage:="_COLUMNID", DbType:="UniqueIdentifier NOT NULL")>
    Public Property COLUMNID() As System.Guid
        Get
            Return Me._COLUMNID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._COLUMNID = value) = False) Then
                Me._COLUMNID = value
            End If
        End Set
    End Property

    <Column(Storage:="_TABLEID", DbType:="UniqueIdentifier NOT NULL")>
    Public Property TABLEID() As System.Guid
        Get
            Return Me._TABLEID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._TABLEID = value) = False) Then
                Me._TABLEID = value
            End If
        End Set
    End Property

    <Column(Storage:="_TABLE_ISDISPLAYED", DbType:="Bit NOT NULL")>
    Public Property TABLE_ISDISPLAYED() As Boolean
        Get
            Return Me._TABLE_ISDISPLAYED
        End Get
        Set(ByVal value As Boolean)
            If ((Me._TABLE_ISDISPLAYED = value) = False) Then
                Me._TABLE_ISDISPLAYED = value
            End If
        End Set
    End Property

    <Column(Storage:="_TABLE_TYPENUM", DbType:="TinyInt NOT NULL")>
    Public Property TABLE_TYPENUM() As Byte
        Get
            Return Me._TABLE_TYPENUM
        End Get
        Set(ByVal value As Byte)
            If ((Me._TABLE_TYPENUM = value) = False) Then
                Me._TABLE_TYPENUM = value
            End If
        End Set
    End Property

    <Column(Storage:="_TABLEDOMAIN", DbType:="NVarChar(64) NOT NULL", CanBeNull:=False)>
    Public Property TABLEDOMAIN() As String
        Get
            Return Me._TABLEDOMAIN
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TABLEDOMAIN, value) = False) Then
                Me._TABLEDOMAIN = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' COLUMNTYPE and DEFAULT_ACCESSLEVEL use VarChar rather than NVarChar, so the database stores
    ''' them in a single-byte code page. Characters outside that code page do not survive a round
    ''' trip through these columns.
    ''' </summary>
    <Column(Storage:="_COLUMNTYPE", DbType:="VarChar(17) NOT NULL", CanBeNull:=False)>
    Public Property COLUMNTYPE() As String
        Get
            Return Me._COLUMNTYPE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COLUMNTYPE, value) = False) Then
                Me._COLUMNTYPE = value
            End If
        End Set
    End Property

    <Column(Storage:="_DOMAIN", DbType:="NVarChar(32) NOT NULL", CanBeNull:=False)>
    Public Property DOMAIN() As String
        Get
            Return Me._DOMAIN
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DOMAIN, value) = False) Then
                Me._DOMAIN = value
            End If
        End Set
    End Property

    <Column(Storage:="_SYNCTYPENUM", DbType:="TinyInt NOT NULL")>
    Public Property SYNCTYPENUM() As Byte
        Get
            Return Me._SYNCTYPENUM
        End Get
        Set(ByVal value As Byte)
            If ((Me._SYNCTYPENUM = value) = False) Then
                Me._SYNCTYPENUM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable(Of Byte).Equals is True when both sides are Nothing or both hold the same value.
    ''' Assigning Nothing over Nothing or 5 over 5 therefore skips the write, while 5 over Nothing
    ''' stores it.
    ''' </summary>
    <Column(Storage:="_RECORDIDENTIFIER", DbType:="TinyInt")>
    Public Property RECORDIDENTIFIER() As System.Nullable(Of Byte)
        Get
            Return Me._RECORDIDENTIFIER
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            ' Equals is used instead of = because Visual Basic's = on two Nullable values returns
            ' Nothing when either side is Nothing. Tracing old Nothing and new 5 through =: 5 =
            ' Nothing gives Nothing, Nothing = False gives Nothing, and If treats that as False,
            ' so the new value would never be stored.
            If (Me._RECORDIDENTIFIER.Equals(value) = False) Then
                Me._RECORDIDENTIFIER = value
            End If
        End Set
    End Property

    <Column(Storage:="_MIN_COLUMNLENGTH", DbType:="SmallInt")>
    Public Property MIN_COLUMNLENGTH() As System.Nullable(Of Short)
        Get
            Return Me._MIN_COLUMNLENGTH
        End Get
        Set(ByVal value As System.Nullable(Of Short))
            If (Me._MIN_COLUMNLENGTH.Equals(value) = False) Then
                Me._MIN_COLUMNLENGTH = value
            End If
        End Set
    End Property

    <Column(Storage:="_VALIDACCESSLEVELS", DbType:="TinyInt NOT NULL")>
    Public Property VALIDACCESSLEVELS() As Byte
        Get
            Return Me._VALIDACCESSLEVELS
        End Get
        Set(ByVal value As Byte)
            If ((Me._VALIDACCESSLEVELS = value) = False) Then
                Me._VALIDACCESSLEVELS = value
            End If
        End Set
    End Property

    <Column(Storage:="_DEFAULT_ACCESSLEVEL", DbType:="VarChar(15) NOT NULL", CanBeNull:=False)>
    Public Property DEFAULT_ACCESSLEVEL() As String
        Get
            Return Me._DEFAULT_ACCESSLEVEL
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DEFAULT_ACCESSLEVEL, value) = False) Then
                Me._DEFAULT_ACCESSLEVEL = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' ACCESSORS is a nullable NVarChar(4000), the widest bounded NVarChar. Rows without a value
    ''' return Nothing.
    ''' </summary>
    <Column(Storage:="_ACCESSORS", DbType:="NVarChar(4000)")>
    Public Property ACCESSORS() As String
        Get
            Return Me._ACCESSORS
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ACCESSORS, value) = False) Then
                Me._ACCESSORS = value
            End If
        End Set
    End Property

    <Column(Storage:="_ISPROTECTED", DbType:="Bit NOT NULL")>
    Public Property ISPROTECTED() As Boolean
        Get
            Return Me._ISPROTECTED
        End Get
        Set(ByVal value As Boolean)
            If ((Me._ISPROTECTED = value) = False) Then
                Me._ISPROTECTED = value
            End If
        End Set
    End Property

    <Column(Storage:="_ISTRACKED", DbType:="Bit NOT NULL")>
    Public Property ISTRACKED() As Boolean
        Get
            Return Me._ISTRACKED
        End Get
        Set(ByVal value As Boolean)
            If ((Me._ISTRACKED = value) = False) Then
                Me._ISTRACKED = value
            End If
        End Set
    End Property

    <Column(Storage:="_ISREMOVEABLE", DbType:="Bit NOT NULL")>
    Public Property ISREMOVEABLE() As Boolean
        Get
            Return Me._ISREMOVEABLE
        End Get
        Set(ByVal value As Boolean)
            If ((Me._ISREMOVEABLE = value) = False) Then
                Me._ISREMOVEABLE = value
            End If
        End Set
    End Property

    <Column(Storage:="_ISNULLABLE", DbType:="Bit NOT NULL")>
    Public Property ISNULLABLE() As Boolean
        Get
            Return Me._ISNULLABLE
        End Get
        Set(ByVal value As Boolean)
            If ((Me._ISNULLABLE = value) = False) Then
                Me._ISNULLABLE = value
            End If
        End Set
    End Property

    <Column(Storage:="_ISALLOWBLANK", DbType:="Bit NOT NULL")>
    Public Property ISALLOWBLANK() As Boolean
        Get
            Return Me._ISALLOWBLANK
        End Get
        Set(ByVal value As Boolean)
            If ((Me._ISALLOWBLANK = value) = False) Then
                Me._ISALLOWBLANK = value
            End If
        End Set
    End Property

    <Column(Storage:="_ALLOWDATATYPECHANGE", DbType:="Bit NOT NULL")>
    Public Property ALLOWDATATYPECHANGE() As Boolean
        Get
            Return Me._ALLOWDATATYPECHANGE
        End Get
        Set(ByVal value As Boolean)
            If ((Me._ALLOWDATATYPECHANGE = value) = False) Then
                Me._ALLOWDATATYPECHANGE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' LENGTH is a nullable SmallInt and, unlike ORDINAL, can be absent. Read it through HasValue
    ''' or GetValueOrDefault, because .Value on a NULL row throws InvalidOperationException.
    ''' </summary>
    <Column(Storage:="_LENGTH", DbType:="SmallInt")>
    Public Property LENGTH() As System.Nullable(Of Short)
        Get
            Return Me._LENGTH
        End Get
        Set(ByVal value As System.Nullable(Of Short))
            If (Me._LENGTH.Equals(value) = False) Then
                Me._LENGTH = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' DECIMALPRECISION is a nullable TinyInt and follows the same Equals-based setter rule as
    ''' LENGTH.
    ''' </summary>
    <Column(Storage:="_DECIMALPRECISION", DbType:="TinyInt")>
    Public Property DECIMALPRECISION() As System.Nullable(Of Byte)
        Get
            Return Me._DECIMALPRECISION
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            If (Me._DECIMALPRECISION.Equals(value) = False) Then
                Me._DECIMALPRECISION = value
            End If
        End Set
    End Property

    <Column(Storage:="_DEFAULTVALUE", DbType:="NVarChar(500)")>
    Public Property DEFAULTVALUE() As String
        Get
            Return Me._DEFAULTVALUE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DEFAULTVALUE, value) = False) Then
                Me._DEFAULTVALUE = value
            End If
        End Set
    End Property

    <Column(Storage:="_REF_REALCOLUMN", DbType:="NVarChar(64)")>
    Public Property REF_REALCOLUMN() As String
        Get
            Return Me._REF_REALCOLUMN
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._REF_REALCOLUMN, value) = False) Then
                Me._REF_REALCOLUMN = value
            End If
        End Set
    End Property

    <Column(Storage:="_REF_REALCOLUMNID", DbType:="UniqueIdentifier")>
    Public Property REF_REALCOLUMNID() As System.Nullable(Of System.Guid)
        Get
            Return Me._REF_REALCOLUMNID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._REF_REALCOLUMNID.Equals(value) = False) Then
                Me._REF_REALCOLUMNID = value
            End If
        End Set
    End Property

    <Column(Storage:="_REF_TYPEID", DbType:="UniqueIdentifier")>
    Public Property REF_TYPEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._REF_TYPEID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._REF_TYPEID.Equals(value) = False) Then
                Me._REF_TYPEID = value
            End If
        End Set
    End Property

    <Column(Storage:="_FIELDFORMAT", DbType:="NVarChar(500)")>
    Public Property FIELDFORMAT() As String
        Get
            Return Me._FIELDFORMAT
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._FIELDFORMAT, value) = False) Then
                Me._FIELDFORMAT = value
            End If
        End Set
    End Property

    <Column(Storage:="_EVENTONFOCUS", DbType:="NVarChar(512)")>
    Public Property EVENTONFOCUS() As String
        Get
            Return Me._EVENTONFOCUS
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._EVENTONFOCUS, value) = False) Then
                Me._EVENTONFOCUS = value
            End If
        End Set
    End Property

    <Column(Storage:="_EVENTONLOSTFOCUS", DbType:="NVarChar(512)")>
    Public Property EVENTONLOSTFOCUS() As String
        Get
            Return Me._EVENTONLOSTFOCUS
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._EVENTONLOSTFOCUS, value) = False) Then
                Me._EVENTONLOSTFOCUS = value
            End If
        End Set
    End Property

    <Column(Storage:="_EVENTONCHANGE", DbType:="NVarChar(512)")>
    Public Property EVENTONCHANGE() As String
        Get
            Return Me._EVENTONCHANGE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._EVENTONCHANGE, value) = False) Then
                Me._EVENTONCHANGE = value
            End If
        End Set
    End Property

    <Column(Storage:="_PICKLIST", DbType:="NVarChar(64)")>
    Public Property PICKLIST() As String
        Get
            Return Me._PICKLIST
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PICKLIST, value) = False) Then
                Me._PICKLIST = value
            End If
        End Set
    End Property

    <Column(Storage:="_TABLEDESCRIPTION", DbType:="NVarChar(512)")>
    Public Property TABLEDESCRIPTION() As String
        Get
            Return Me._TABLEDESCRIPTION
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TABLEDESCRIPTION, value) = False) Then
                Me._TABLEDESCRIPTION = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' UpdateCheck.Never leaves this column out of the optimistic-concurrency WHERE clause that
    ''' LINQ to SQL builds for an update. Every other column in the class keeps the default check.
    ''' It is also the only unbounded column here, NVarChar(MAX), and it may be NULL.
    ''' </summary>
    <Column(Storage:="_COLUMNDESCRIPTION", DbType:="NVarChar(MAX)", UpdateCheck:=UpdateCheck.Never)>
    Public Property COLUMNDESCRIPTION() As String
        Get
            Return Me._COLUMNDESCRIPTION
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COLUMNDESCRIPTION, value) = False) Then
                Me._COLUMNDESCRIPTION = value
            End If
        End Set
    End Property

    <Column(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>
    Public Property CREATEUSERID() As System.Guid
        Get
            Return Me._CREATEUSERID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._CREATEUSERID = value) = False) Then
                Me._CREATEUSERID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SQL DateTime starts in 1753 and stores time in steps of about 3 milliseconds. A Date written
    ''' and read back can differ in its last milliseconds, and a Date left at its default cannot be
    ''' sent to this column type.
    ''' </summary>
    <Column(Storage:="_CREATEDATE", DbType:="DateTime NOT NULL")>
    Public Property CREATEDATE() As Date
        Get
            Return Me._CREATEDATE
        End Get
        Set(ByVal value As Date)
            If ((Me._CREATEDATE = value) = False) Then
                Me._CREATEDATE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' EDITUSERID and EDITDATE are nullable while CREATEUSERID and CREATEDATE are not, so a row can
    ''' carry creation values with no edit values.
    ''' </summary>
    <Column(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>
    Public Property EDITUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._EDITUSERID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._EDITUSERID.Equals(value) = False) Then
                Me._EDITUSERID = value
            End If
        End Set
    End Property

    <Column(Storage:="_EDITDATE", DbType:="DateTime")>
    Public Property EDITDATE() As System.Nullable(Of Date)
        Get
            Return Me._EDITDATE
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._EDITDATE.Equals(value) = False) Then
                Me._EDITDATE = value
            End If
        End Set
    End Property
End Class
#End Region

#Region "VWX_COMPANY_ALPHAHIERSORT"
''' <summary>
''' Maps one row of the company view. Like VWX_COLUMNINFO it declares no key member, so it can only
''' be read through queries.
''' </summary>
<Table(Name:="dbo.VWX_COMPANY_ALPHAHIERSORT")>
Public Class VWX_COMPANY_ALPHAHIERSORT
    Private _COMPANYID As System.Guid

    Private _NAME As String

    Private _ALPHA_HIER_SORT As String

    Private _HIERPATH As String

    ''' <summary>
    ''' An Int column maps to Integer. The Nullable wrapper lets a NULL HIERLEVEL come through as
    ''' Nothing.
    ''' </summary>
    Private _HIERLEVEL As System.Nullable(Of Integer)

    <Column(Storage:="_COMPANYID", DbType:="UniqueIdentifier NOT NULL")>
    Public Property COMPANYID() As System.Guid
        Get
            Return Me._COMPANYID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._COMPANYID = value) = False) Then
                Me._COMPANYID = value
            End If
        End Set
    End Property

    <Column(Storage:="_NAME", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)>
    Public Property NAME() As String
        Get
            Return Me._NAME
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAME, value) = False) Then
                Me._NAME = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Comparisons and ordering on this column inside a LINQ query run in SQL Server under the
    ''' column's collation. Comparisons on loaded objects use .NET string rules instead, so an order
    ''' built in memory can differ from one the database returns.
    ''' </summary>
    <Column(Storage:="_ALPHA_HIER_SORT", DbType:="NVarChar(1934) NOT NULL", CanBeNull:=False)>
    Public Property ALPHA_HIER_SORT() As String
        Get
            Return Me._ALPHA_HIER_SORT
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ALPHA_HIER_SORT, value) = False) Then
                Me._ALPHA_HIER_SORT = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' HIERPATH is a nullable VarChar(556), unlike NAME and ALPHA_HIER_SORT, which are NOT NULL
    ''' NVarChar columns.
    ''' </summary>
    <Column(Storage:="_HIERPATH", DbType:="VarChar(556)")>
    Public Property HIERPATH() As String
        Get
            Return Me._HIERPATH
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._HIERPATH, value) = False) Then
                Me._HIERPATH = value
            End If
        End Set
    End Property

    <Column(Storage:="_HIERLEVEL", DbType:="Int")>
    Public Property HIERLEVEL() As System.Nullable(Of Integer)
        Get
            Return Me._HIERLEVEL
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Equals is needed here for the same reason as in the nullable setters of
            ' VWX_COLUMNINFO. With =, assigning 2 over Nothing would evaluate to Nothing, and the
            ' new level would never be stored.
            If (Me._HIERLEVEL.Equals(value) = False) Then
                Me._HIERLEVEL = value
            End If
        End Set
    End Property
End Class
#End Region

#Region "VWX_COMPANY_USER_ENUM"
''' <summary>
''' Each row pairs one COMPANYID with one USERID and that user's login. A company linked to three
''' users yields three independent objects that share the same COMPANYID value.
''' </summary>
<Table(Name:="dbo.VWX_COMPANY_USER_ENUM")>
Public Class VWX_COMPANY_USER_ENUM
    Private _COMPANYID As System.Guid

    Private _USERID As System.Guid

    Private _USERLOGIN As String

    <Column(Storage:="_COMPANYID", DbType:="UniqueIdentifier NOT NULL")>
    Public Property COMPANYID() As System.Guid
        Get
            Return Me._COMPANYID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._COMPANYID = value) = False) Then
                Me._COMPANYID = value
            End If
        End Set
    End Property

    <Column(Storage:="_USERID", DbType:="UniqueIdentifier NOT NULL")>
    Public Property USERID() As System.Guid
        Get
            Return Me._USERID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._USERID = value) = False) Then
                Me._USERID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' USERLOGIN is NVarChar(128) NOT NULL, but the setter also accepts longer strings and Nothing.
    ''' </summary>
    <Column(Storage:="_USERLOGIN", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)>
    Public Property USERLOGIN() As String
        Get
            Return Me._USERLOGIN
        End Get
        Set(ByVal value As String)
            ' Because the comparison is ordinal, changing only the letter case of a login counts
            ' as a new value and is stored.
            If (String.Equals(Me._USERLOGIN, value) = False) Then
                Me._USERLOGIN = value
            End If
        End Set
    End Property
End Class
#End Region
