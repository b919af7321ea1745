' Maps one row of dbo.TBL_SYSCOLUMN to an object for LINQ to SQL, with one property per database
' column and one per foreign-key association. Every column setter follows the same order: compare
' with the stored value, raise PropertyChanging, write the field, then raise PropertyChanged. That
' order lets a DataContext listening to these events record the original values before the first
' change. Rows in other tables that point at this column live in EntitySet fields, whose attach
' and detach callbacks set the child's back-reference. The three parent links live in EntityRef
' fields, whose setters keep the matching key field and the parent's set in step. Once a parent
' reference is loaded or assigned, its raw key property refuses changes, so key and object cannot
' disagree.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

''' <summary>
''' The Name binds the class to dbo.TBL_SYSCOLUMN. No column here is marked IsVersion, so on update
''' and delete LINQ to SQL checks the original value of every column whose UpdateCheck is not Never.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_SYSCOLUMN")>  _
Public Class TBL_SYSCOLUMN
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One shared instance is reused for every PropertyChanging event, so no setter allocates for
    ''' it. It names no single property, so a listener learns only that this object is about to
    ''' change, not which member.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _COLUMNID As System.Guid
    
    Private _TABLEID As System.Guid
    
    Private _COLUMNNAME As String
    
    Private _DISPLAYNAME As String
    
    Private _TYPENUM As Byte
    
    Private _ISCUSTOM As Boolean
    
    Private _ISDISPLAYED As Boolean
    
    Private _ISDEFINEFIELD As Boolean
    
    Private _ORDINAL As Short
    
    Private _ISNULLABLE As Boolean
    
    Private _LENGTH As System.Nullable(Of Short)
    
    Private _DECIMALPRECISION As System.Nullable(Of Byte)
    
    Private _DATATYPEID As Byte
    
    Private _ISPRIMARY As Boolean
    
    Private _ISTRACKED As Boolean
    
    Private _ISALLOWBLANK As Boolean
    
    Private _ISREMOVEABLE As Boolean
    
    Private _ISPROTECTED As Boolean
    
    Private _ISRESIZEABLE As Boolean
    
    Private _MIN_COLUMNLENGTH As System.Nullable(Of Short)
    
    Private _VALIDACCESSLEVELS As Byte
    
    Private _DEFAULTVALUE As String
    
    Private _FIELDFORMAT As String
    
    Private _CALCDEFINITION As String
    
    Private _CALCDISPLAY As String
    
    Private _EVENTONFOCUS As String
    
    Private _EVENTONLOSTFOCUS As String
    
    Private _EVENTONCHANGE As String
    
    Private _REF_REALCOLUMN As String
    
    Private _REF_TYPECOLUMN As String
    
    Private _REF_TYPEID As System.Nullable(Of System.Guid)
    
    Private _REF_REALCOLUMNID As System.Nullable(Of System.Guid)
    
    Private _REF_JOINCOLUMN As String
    
    Private _UPDATETYPE As System.Nullable(Of Byte)
    
    Private _OLEDBNAME As String
    
    Private _OLEDBTYPENUM As Byte
    
    Private _SYNCTYPENUM As Byte
    
    Private _CREATEUSERID As System.Guid
    
    Private _CREATEDATE As Date
    
    Private _EDITUSERID As System.Nullable(Of System.Guid)
    
    Private _EDITDATE As System.Nullable(Of Date)
    
    Private _ALIASNAME As String
    
    Private _RECORDIDENTIFIER As System.Nullable(Of Byte)
    
    Private _DESCRIPTION As String
    
    Private _ALLOWDATATYPECHANGE As Boolean
    
    ''' <summary>
    ''' The EntitySet fields below hold rows of other tables whose key matches this COLUMNID. Each
    ''' is created in the constructor with its callbacks, so none of these fields is Nothing after
    ''' construction.
    ''' </summary>
    Private _CTL_ABL_FIELD As EntitySet(Of CTL_ABL_FIELD)
    
    Private _TBL_SYSCOLUMN_ACL As EntitySet(Of TBL_SYSCOLUMN_ACL)
    
    Private _TBL_COMPANYQUERY As EntitySet(Of TBL_COMPANYQUERY)
    
    Private _TBL_GROUPQUERY As EntitySet(Of TBL_GROUPQUERY)
    
    Private _CTL_OLEDBFUNCTION_SYSCOLUMN As EntitySet(Of CTL_OLEDBFUNCTION_SYSCOLUMN)
    
    Private _TBL_PICKLIST_SYSCOLUMN As EntitySet(Of TBL_PICKLIST_SYSCOLUMN)
    
    Private _TBL_SYNCSETQUERY As EntitySet(Of TBL_SYNCSETQUERY)
    
    Private _TBL_SYSCALCCOLUMN As EntitySet(Of TBL_SYSCALCCOLUMN)
    
    Private _SYSCALCCOLUMN_CALCCOLUMNID_FK As EntitySet(Of TBL_SYSCALCCOLUMN)
    
    ''' <summary>
    ''' EntityRef is a structure. Left at its default, it holds no entity and reports
    ''' HasLoadedOrAssignedValue as False, which is what still lets the matching raw key property be
    ''' changed directly.
    ''' </summary>
    Private _TBL_SYSDATATYPE As EntityRef(Of TBL_SYSDATATYPE)
    
    Private _SYSCOLUMN_REF_REALCOLUMNID_FK As EntityRef(Of TBL_SYSCOLUMN)
    
    ''' <summary>
    ''' This set is the other end of the self-reference held in _SYSCOLUMN_REF_REALCOLUMNID_FK. It
    ''' collects the TBL_SYSCOLUMN rows whose REF_REALCOLUMNID equals this row's COLUMNID.
    ''' </summary>
    Private _SYSCOLUMN_REF_REALCOLUMNID_FK1 As EntitySet(Of TBL_SYSCOLUMN)
    
    Private _TBL_SYSTABLE As EntityRef(Of TBL_SYSTABLE)
    
    Private _TBL_SYSTABLEKEY_SYSCOLUMN As EntitySet(Of TBL_SYSTABLEKEY_SYSCOLUMN)
    
    Private _CTL_USER_COLUMNACCESS As EntitySet(Of CTL_USER_COLUMNACCESS)
    
    ''' <summary>
    ''' Wires each EntitySet to a pair of callbacks on this object. EntitySet calls the first when
    ''' an item is added and the second when one is removed, so a child's back-reference follows
    ''' Add, Remove and Assign. The EntityRef fields are reset to the structure's default, so each
    ''' starts unassigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me._CTL_ABL_FIELD = New EntitySet(Of CTL_ABL_FIELD)(AddressOf Me.attach_CTL_ABL_FIELD, AddressOf Me.detach_CTL_ABL_FIELD)
        Me._TBL_SYSCOLUMN_ACL = New EntitySet(Of TBL_SYSCOLUMN_ACL)(AddressOf Me.attach_TBL_SYSCOLUMN_ACL, AddressOf Me.detach_TBL_SYSCOLUMN_ACL)
        Me._TBL_COMPANYQUERY = New EntitySet(Of TBL_COMPANYQUERY)(AddressOf Me.attach_TBL_COMPANYQUERY, AddressOf Me.detach_TBL_COMPANYQUERY)
        Me._TBL_GROUPQUERY = New EntitySet(Of TBL_GROUPQUERY)(AddressOf Me.attach_TBL_GROUPQUERY, AddressOf Me.detach_TBL_GROUPQUERY)
        Me._CTL_OLEDBFUNCTION_SYSCOLUMN = New EntitySet(Of CTL_OLEDBFUNCTION_SYSCOLUMN)(AddressOf Me.attach_CTL_OLEDBFUNCTION_SYSCOLUMN, AddressOf Me.detach_CTL_OLEDBFUNCTION_SYSCOLUMN)
        Me._TBL_PICKLIST_SYSCOLUMN = New EntitySet(Of TBL_PICKLIST_SYSCOLUMN)(AddressOf Me.attach_TBL_PICKLIST_SYSCOLUMN, AddressOf Me.detach_TBL_PICKLIST_SYSCOLUMN)
        Me._TBL_SYNCSETQUERY = New EntitySet(Of TBL_SYNCSETQUERY)(AddressOf Me.attach_TBL_SYNCSETQUERY, AddressOf Me.detach_TBL_SYNCSETQUERY)
        Me._TBL_SYSCALCCOLUMN = New EntitySet(Of TBL_SYSCALCCOLUMN)(AddressOf Me.attach_TBL_SYSCALCCOLUMN, AddressOf Me.detach_TBL_SYSCALCCOLUMN)
        Me._SYSCALCCOLUMN_CALCCOLUMNID_FK = New EntitySet(Of TBL_SYSCALCCOLUMN)(AddressOf Me.attach_SYSCALCCOLUMN_CALCCOLUMNID_FK, AddressOf Me.detach_SYSCALCCOLUMN_CALCCOLUMNID_FK)
        Me._TBL_SYSDATATYPE = CType(Nothing,EntityRef(Of TBL_SYSDATATYPE))
        Me._SYSCOLUMN_REF_REALCOLUMNID_FK = CType(Nothing,EntityRef(Of TBL_SYSCOLUMN))
        Me._SYSCOLUMN_REF_REALCOLUMNID_FK1 = New EntitySet(Of TBL_SYSCOLUMN)(AddressOf Me.attach_SYSCOLUMN_REF_REALCOLUMNID_FK1, AddressOf Me.detach_SYSCOLUMN_REF_REALCOLUMNID_FK1)
        Me._TBL_SYSTABLE = CType(Nothing,EntityRef(Of TBL_SYSTABLE))
        Me._TBL_SYSTABLEKEY_SYSCOLUMN = New EntitySet(Of TBL_SYSTABLEKEY_SYSCOLUMN)(AddressOf Me.attach_TBL_SYSTABLEKEY_SYSCOLUMN, AddressOf Me.detach_TBL_SYSTABLEKEY_SYSCOLUMN)
        Me._CTL_USER_COLUMNACCESS = New EntitySet(Of CTL_USER_COLUMNACCESS)(AddressOf Me.attach_CTL_USER_COLUMNACCESS, AddressOf Me.detach_CTL_USER_COLUMNACCESS)
    End Sub
    
    ''' <summary>
    ''' This is the primary key, so the DataContext identifies tracked objects by it. The setter
    ''' writes only this field and changes no key held by rows in the sets below. LINQ to SQL
    ''' refuses to submit a changed key for an object it already tracks.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property COLUMNID() As System.Guid
        Get
            Return Me._COLUMNID
        End Get
        Set
            ' Guid equality compares all 16 bytes. Assigning the value already held skips both
            ' events, so the entity is not marked as changed.
            If ((Me._COLUMNID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._COLUMNID = value
                Me.SendPropertyChanged("COLUMNID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This is the raw key behind the TBL_SYSTABLE association, and the two must always agree. The
    ''' association setter writes _TABLEID directly rather than going through this property.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLEID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property TABLEID() As System.Guid
        Get
            Return Me._TABLEID
        End Get
        Set
            If ((Me._TABLEID = value)  _
                        = false) Then
                ' Once TBL_SYSTABLE has been loaded or assigned, the key may change only through
                ' that object property. Editing the key alone would leave the reference on a table
                ' with another TABLEID. The guard sits inside the inequality test, so writing the
                ' same value again never throws.
                If Me._TBL_SYSTABLE.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._TABLEID = value
                Me.SendPropertyChanged("TABLEID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' CanBeNull:=false maps the column as NOT NULL, but the setter itself accepts Nothing. The
    ''' NVarChar(64) length is likewise left to the database; any string is stored here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property COLUMNNAME() As String
        Get
            Return Me._COLUMNNAME
        End Get
        Set
            ' The shared String.Equals accepts Nothing on either side and compares ordinally.
            ' Nothing to Nothing is no change, while Nothing to "A" and "Name" to "name" are both
            ' changes that raise the events.
            If (String.Equals(Me._COLUMNNAME, value) = false) Then
                Me.SendPropertyChanging
                Me._COLUMNNAME = value
                Me.SendPropertyChanged("COLUMNNAME")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Uses the same NOT NULL mapping as COLUMNNAME, but up to 192 characters. The bound belongs to
    ''' the database column, not to this setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DISPLAYNAME", DbType:="NVarChar(192) NOT NULL", CanBeNull:=false)>  _
    Public Property DISPLAYNAME() As String
        Get
            Return Me._DISPLAYNAME
        End Get
        Set
            If (String.Equals(Me._DISPLAYNAME, value) = false) Then
                Me.SendPropertyChanging
                Me._DISPLAYNAME = value
                Me.SendPropertyChanged("DISPLAYNAME")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TinyInt maps to Byte, so the range is 0 to 255. A caller converting 256 to Byte gets an
    ''' OverflowException before this setter runs.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPENUM", DbType:="TinyInt NOT NULL")>  _
    Public Property TYPENUM() As Byte
        Get
            Return Me._TYPENUM
        End Get
        Set
            If ((Me._TYPENUM = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._TYPENUM = value
                Me.SendPropertyChanged("TYPENUM")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Like every Bit NOT NULL flag in this class, this maps to a non-nullable Boolean. A new
    ''' object therefore starts False, and that False is inserted unless the caller sets it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISCUSTOM", DbType:="Bit NOT NULL")>  _
    Public Property ISCUSTOM() As Boolean
        Get
            Return Me._ISCUSTOM
        End Get
        Set
            If ((Me._ISCUSTOM = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISCUSTOM = value
                Me.SendPropertyChanged("ISCUSTOM")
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
                Me.SendPropertyChanging
                Me._ISDISPLAYED = value
                Me.SendPropertyChanged("ISDISPLAYED")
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
                Me.SendPropertyChanging
                Me._ISDEFINEFIELD = value
                Me.SendPropertyChanged("ISDEFINEFIELD")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' SmallInt maps to Short, range -32768 to 32767. The setter takes any Short, negative values
    ''' included, and checks no other column's ORDINAL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORDINAL", DbType:="SmallInt NOT NULL")>  _
    Public Property ORDINAL() As Short
        Get
            Return Me._ORDINAL
        End Get
        Set
            If ((Me._ORDINAL = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ORDINAL = value
                Me.SendPropertyChanged("ORDINAL")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISNULLABLE", DbType:="Bit NOT NULL")>  _
    Public Property ISNULLABLE() As Boolean
        Get
            Return Me._ISNULLABLE
        End Get
        Set
            If ((Me._ISNULLABLE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISNULLABLE = value
                Me.SendPropertyChanged("ISNULLABLE")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Equals treats two empty values as equal and an empty value as unequal to any
    ''' number. So Nothing to Nothing raises no event, while Nothing to 0 raises both and later
    ''' writes 0 instead of NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LENGTH", DbType:="SmallInt")>  _
    Public Property LENGTH() As System.Nullable(Of Short)
        Get
            Return Me._LENGTH
        End Get
        Set
            If (Me._LENGTH.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._LENGTH = value
                Me.SendPropertyChanged("LENGTH")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' When present the value is a Byte from 0 to 255. The same Nullable rule as LENGTH decides
    ''' whether the events fire.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DECIMALPRECISION", DbType:="TinyInt")>  _
    Public Property DECIMALPRECISION() As System.Nullable(Of Byte)
        Get
            Return Me._DECIMALPRECISION
        End Get
        Set
            If (Me._DECIMALPRECISION.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._DECIMALPRECISION = value
                Me.SendPropertyChanged("DECIMALPRECISION")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This is the raw key behind the TBL_SYSDATATYPE association. The column is NOT NULL, so
    ''' clearing that association writes the Byte default here rather than a null.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATATYPEID", DbType:="TinyInt NOT NULL")>  _
    Public Property DATATYPEID() As Byte
        Get
            Return Me._DATATYPEID
        End Get
        Set
            If ((Me._DATATYPEID = value)  _
                        = false) Then
                ' Same guard as TABLEID: after TBL_SYSDATATYPE is loaded or assigned, change the
                ' data type through that property instead.
                If Me._TBL_SYSDATATYPE.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._DATATYPEID = value
                Me.SendPropertyChanged("DATATYPEID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The setter stores the flag only. It touches no TBL_SYSTABLEKEY_SYSCOLUMN row or any other
    ''' object.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISPRIMARY", DbType:="Bit NOT NULL")>  _
    Public Property ISPRIMARY() As Boolean
        Get
            Return Me._ISPRIMARY
        End Get
        Set
            If ((Me._ISPRIMARY = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISPRIMARY = value
                Me.SendPropertyChanged("ISPRIMARY")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISTRACKED", DbType:="Bit NOT NULL")>  _
    Public Property ISTRACKED() As Boolean
        Get
            Return Me._ISTRACKED
        End Get
        Set
            If ((Me._ISTRACKED = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISTRACKED = value
                Me.SendPropertyChanged("ISTRACKED")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISALLOWBLANK", DbType:="Bit NOT NULL")>  _
    Public Property ISALLOWBLANK() As Boolean
        Get
            Return Me._ISALLOWBLANK
        End Get
        Set
            If ((Me._ISALLOWBLANK = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISALLOWBLANK = value
                Me.SendPropertyChanged("ISALLOWBLANK")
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
                Me.SendPropertyChanging
                Me._ISREMOVEABLE = value
                Me.SendPropertyChanged("ISREMOVEABLE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISPROTECTED", DbType:="Bit NOT NULL")>  _
    Public Property ISPROTECTED() As Boolean
        Get
            Return Me._ISPROTECTED
        End Get
        Set
            If ((Me._ISPROTECTED = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISPROTECTED = value
                Me.SendPropertyChanged("ISPROTECTED")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISRESIZEABLE", DbType:="Bit NOT NULL")>  _
    Public Property ISRESIZEABLE() As Boolean
        Get
            Return Me._ISRESIZEABLE
        End Get
        Set
            If ((Me._ISRESIZEABLE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISRESIZEABLE = value
                Me.SendPropertyChanged("ISRESIZEABLE")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Short with the same equality rule as LENGTH. The setter does not read LENGTH, so
    ''' the two are stored independently.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MIN_COLUMNLENGTH", DbType:="SmallInt")>  _
    Public Property MIN_COLUMNLENGTH() As System.Nullable(Of Short)
        Get
            Return Me._MIN_COLUMNLENGTH
        End Get
        Set
            If (Me._MIN_COLUMNLENGTH.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._MIN_COLUMNLENGTH = value
                Me.SendPropertyChanged("MIN_COLUMNLENGTH")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' A Byte stored as given. The setter inspects none of its bits, so any value from 0 to 255 is
    ''' accepted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VALIDACCESSLEVELS", DbType:="TinyInt NOT NULL")>  _
    Public Property VALIDACCESSLEVELS() As Byte
        Get
            Return Me._VALIDACCESSLEVELS
        End Get
        Set
            If ((Me._VALIDACCESSLEVELS = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._VALIDACCESSLEVELS = value
                Me.SendPropertyChanged("VALIDACCESSLEVELS")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Held as text whatever the column's data type. NVarChar(500) bounds it in the database, and
    ''' Nothing is written as NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DEFAULTVALUE", DbType:="NVarChar(500)")>  _
    Public Property DEFAULTVALUE() As String
        Get
            Return Me._DEFAULTVALUE
        End Get
        Set
            If (String.Equals(Me._DEFAULTVALUE, value) = false) Then
                Me.SendPropertyChanging
                Me._DEFAULTVALUE = value
                Me.SendPropertyChanged("DEFAULTVALUE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FIELDFORMAT", DbType:="NVarChar(500)")>  _
    Public Property FIELDFORMAT() As String
        Get
            Return Me._FIELDFORMAT
        End Get
        Set
            If (String.Equals(Me._FIELDFORMAT, value) = false) Then
                Me.SendPropertyChanging
                Me._FIELDFORMAT = value
                Me.SendPropertyChanged("FIELDFORMAT")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The text is stored as given, without being parsed.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CALCDEFINITION", DbType:="NVarChar(500)")>  _
    Public Property CALCDEFINITION() As String
        Get
            Return Me._CALCDEFINITION
        End Get
        Set
            If (String.Equals(Me._CALCDEFINITION, value) = false) Then
                Me.SendPropertyChanging
                Me._CALCDEFINITION = value
                Me.SendPropertyChanged("CALCDEFINITION")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CALCDISPLAY", DbType:="NVarChar(500)")>  _
    Public Property CALCDISPLAY() As String
        Get
            Return Me._CALCDISPLAY
        End Get
        Set
            If (String.Equals(Me._CALCDISPLAY, value) = false) Then
                Me.SendPropertyChanging
                Me._CALCDISPLAY = value
                Me.SendPropertyChanged("CALCDISPLAY")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The three EVENTON properties share NVarChar(512). Each raises PropertyChanged with its own
    ''' name, so a listener can tell them apart.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EVENTONFOCUS", DbType:="NVarChar(512)")>  _
    Public Property EVENTONFOCUS() As String
        Get
            Return Me._EVENTONFOCUS
        End Get
        Set
            If (String.Equals(Me._EVENTONFOCUS, value) = false) Then
                Me.SendPropertyChanging
                Me._EVENTONFOCUS = value
                Me.SendPropertyChanged("EVENTONFOCUS")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EVENTONLOSTFOCUS", DbType:="NVarChar(512)")>  _
    Public Property EVENTONLOSTFOCUS() As String
        Get
            Return Me._EVENTONLOSTFOCUS
        End Get
        Set
            If (String.Equals(Me._EVENTONLOSTFOCUS, value) = false) Then
                Me.SendPropertyChanging
                Me._EVENTONLOSTFOCUS = value
                Me.SendPropertyChanged("EVENTONLOSTFOCUS")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EVENTONCHANGE", DbType:="NVarChar(512)")>  _
    Public Property EVENTONCHANGE() As String
        Get
            Return Me._EVENTONCHANGE
        End Get
        Set
            If (String.Equals(Me._EVENTONCHANGE, value) = false) Then
                Me.SendPropertyChanging
                Me._EVENTONCHANGE = value
                Me.SendPropertyChanged("EVENTONCHANGE")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Like REF_TYPECOLUMN and REF_JOINCOLUMN, this is plain text with no association. Changing it
    ''' touches neither REF_REALCOLUMNID nor the SYSCOLUMN_REF_REALCOLUMNID_FK reference.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REF_REALCOLUMN", DbType:="NVarChar(64)")>  _
    Public Property REF_REALCOLUMN() As String
        Get
            Return Me._REF_REALCOLUMN
        End Get
        Set
            If (String.Equals(Me._REF_REALCOLUMN, value) = false) Then
                Me.SendPropertyChanging
                Me._REF_REALCOLUMN = value
                Me.SendPropertyChanged("REF_REALCOLUMN")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REF_TYPECOLUMN", DbType:="NVarChar(64)")>  _
    Public Property REF_TYPECOLUMN() As String
        Get
            Return Me._REF_TYPECOLUMN
        End Get
        Set
            If (String.Equals(Me._REF_TYPECOLUMN, value) = false) Then
                Me.SendPropertyChanging
                Me._REF_TYPECOLUMN = value
                Me.SendPropertyChanged("REF_TYPECOLUMN")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' No association is mapped on this key, so unlike REF_REALCOLUMNID it has no foreign-key guard
    ''' and can be changed at any time.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REF_TYPEID", DbType:="UniqueIdentifier")>  _
    Public Property REF_TYPEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._REF_TYPEID
        End Get
        Set
            If (Me._REF_TYPEID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._REF_TYPEID = value
                Me.SendPropertyChanged("REF_TYPEID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This is the raw key of the self-reference SYSCOLUMN_REF_REALCOLUMNID_FK. Nothing means this
    ''' column points at no other TBL_SYSCOLUMN row.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REF_REALCOLUMNID", DbType:="UniqueIdentifier")>  _
    Public Property REF_REALCOLUMNID() As System.Nullable(Of System.Guid)
        Get
            Return Me._REF_REALCOLUMNID
        End Get
        Set
            If (Me._REF_REALCOLUMNID.Equals(value) = false) Then
                ' Once the referenced column object is loaded or assigned, change it through
                ' SYSCOLUMN_REF_REALCOLUMNID_FK. The guard runs only when the Nullable value
                ' differs, so Nothing to Nothing never throws.
                If Me._SYSCOLUMN_REF_REALCOLUMNID_FK.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._REF_REALCOLUMNID = value
                Me.SendPropertyChanged("REF_REALCOLUMNID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REF_JOINCOLUMN", DbType:="NVarChar(64)")>  _
    Public Property REF_JOINCOLUMN() As String
        Get
            Return Me._REF_JOINCOLUMN
        End Get
        Set
            If (String.Equals(Me._REF_JOINCOLUMN, value) = false) Then
                Me.SendPropertyChanging
                Me._REF_JOINCOLUMN = value
                Me.SendPropertyChanged("REF_JOINCOLUMN")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Equals makes 0 and Nothing different values, so switching between them raises both
    ''' events.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UPDATETYPE", DbType:="TinyInt")>  _
    Public Property UPDATETYPE() As System.Nullable(Of Byte)
        Get
            Return Me._UPDATETYPE
        End Get
        Set
            If (Me._UPDATETYPE.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._UPDATETYPE = value
                Me.SendPropertyChanged("UPDATETYPE")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The database allows up to 96 characters, wider than COLUMNNAME. The setter keeps this value
    ''' independent of COLUMNNAME.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OLEDBNAME", DbType:="NVarChar(96)")>  _
    Public Property OLEDBNAME() As String
        Get
            Return Me._OLEDBNAME
        End Get
        Set
            If (String.Equals(Me._OLEDBNAME, value) = false) Then
                Me.SendPropertyChanging
                Me._OLEDBNAME = value
                Me.SendPropertyChanged("OLEDBNAME")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike UPDATETYPE, this TinyInt is NOT NULL and so is a plain Byte with no empty state. A
    ''' new object holds 0 until it is set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OLEDBTYPENUM", DbType:="TinyInt NOT NULL")>  _
    Public Property OLEDBTYPENUM() As Byte
        Get
            Return Me._OLEDBTYPENUM
        End Get
        Set
            If ((Me._OLEDBTYPENUM = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._OLEDBTYPENUM = value
                Me.SendPropertyChanged("OLEDBTYPENUM")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCTYPENUM", DbType:="TinyInt NOT NULL")>  _
    Public Property SYNCTYPENUM() As Byte
        Get
            Return Me._SYNCTYPENUM
        End Get
        Set
            If ((Me._SYNCTYPENUM = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._SYNCTYPENUM = value
                Me.SendPropertyChanged("SYNCTYPENUM")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' No constructor or setter in this class fills CREATEUSERID or CREATEDATE. A new row carries
    ''' whatever the caller assigns, or the type defaults.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property CREATEUSERID() As System.Guid
        Get
            Return Me._CREATEUSERID
        End Get
        Set
            If ((Me._CREATEUSERID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._CREATEUSERID = value
                Me.SendPropertyChanged("CREATEUSERID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' DateTime equality compares ticks only, so assigning the same instant with a different Kind
    ''' raises no event and keeps the old Kind. SQL DateTime also stores coarser precision than
    ''' Date, so a value read back may differ in its last milliseconds.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEDATE", DbType:="DateTime NOT NULL")>  _
    Public Property CREATEDATE() As Date
        Get
            Return Me._CREATEDATE
        End Get
        Set
            If ((Me._CREATEDATE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._CREATEDATE = value
                Me.SendPropertyChanged("CREATEDATE")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable, unlike CREATEUSERID. No other setter here updates EDITUSERID or EDITDATE, so an
    ''' edit leaves them as they were unless the caller sets them too.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
    Public Property EDITUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._EDITUSERID
        End Get
        Set
            If (Me._EDITUSERID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._EDITUSERID = value
                Me.SendPropertyChanged("EDITUSERID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' For two present values, Nullable Equals also compares ticks only, so the Kind rule of
    ''' CREATEDATE applies here as well.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITDATE", DbType:="DateTime")>  _
    Public Property EDITDATE() As System.Nullable(Of Date)
        Get
            Return Me._EDITDATE
        End Get
        Set
            If (Me._EDITDATE.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._EDITDATE = value
                Me.SendPropertyChanged("EDITDATE")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable text, unlike the NOT NULL COLUMNNAME and DISPLAYNAME. Nothing here is written as
    ''' NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ALIASNAME", DbType:="NVarChar(64)")>  _
    Public Property ALIASNAME() As String
        Get
            Return Me._ALIASNAME
        End Get
        Set
            If (String.Equals(Me._ALIASNAME, value) = false) Then
                Me.SendPropertyChanging
                Me._ALIASNAME = value
                Me.SendPropertyChanged("ALIASNAME")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORDIDENTIFIER", DbType:="TinyInt")>  _
    Public Property RECORDIDENTIFIER() As System.Nullable(Of Byte)
        Get
            Return Me._RECORDIDENTIFIER
        End Get
        Set
            If (Me._RECORDIDENTIFIER.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._RECORDIDENTIFIER = value
                Me.SendPropertyChanged("RECORDIDENTIFIER")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' UpdateCheck.Never leaves this column out of the optimistic-concurrency comparison. Another
    ''' user's change to the description alone does not make SubmitChanges report a conflict, and an
    ''' edit here overwrites it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(MAX)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property DESCRIPTION() As String
        Get
            Return Me._DESCRIPTION
        End Get
        Set
            If (String.Equals(Me._DESCRIPTION, value) = false) Then
                Me.SendPropertyChanging
                Me._DESCRIPTION = value
                Me.SendPropertyChanged("DESCRIPTION")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This is a stored flag only. Neither the DATATYPEID setter nor the TBL_SYSDATATYPE setter
    ''' reads it, so it blocks no data type change made through this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ALLOWDATATYPECHANGE", DbType:="Bit NOT NULL")>  _
    Public Property ALLOWDATATYPECHANGE() As Boolean
        Get
            Return Me._ALLOWDATATYPECHANGE
        End Get
        Set
            If ((Me._ALLOWDATATYPECHANGE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ALLOWDATATYPECHANGE = value
                Me.SendPropertyChanged("ALLOWDATATYPECHANGE")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Matches on ACT_COLUMNID in the child, not on COLUMNID. DeleteRule describes the database
    ''' constraint; LINQ to SQL issues no deletes for these child objects when this column is
    ''' deleted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_FIELD_ACT_COLUMNID_FK", Storage:="_CTL_ABL_FIELD", ThisKey:="COLUMNID", OtherKey:="ACT_COLUMNID", DeleteRule:="NO ACTION")>  _
    Public Property CTL_ABL_FIELD() As EntitySet(Of CTL_ABL_FIELD)
        Get
            Return Me._CTL_ABL_FIELD
        End Get
        Set
            ' Assign clears the set, calling the detach callback for each item, then adds the
            ' items of value, calling attach for each. Passing Nothing only empties it. The field
            ' itself is never replaced, so the callbacks stay wired.
            Me._CTL_ABL_FIELD.Assign(value)
        End Set
    End Property
    
    ''' <summary>
    ''' One of four CASCADE sets, with CTL_OLEDBFUNCTION_SYSCOLUMN, TBL_PICKLIST_SYSCOLUMN and
    ''' CTL_USER_COLUMNACCESS. Here the database removes the rows along with the column row. The
    ''' other eight sets use NO ACTION.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COLUMN_ACCESSOR_COLUMNID_FK", Storage:="_TBL_SYSCOLUMN_ACL", ThisKey:="COLUMNID", OtherKey:="COLUMNID", DeleteRule:="CASCADE")>  _
    Public Property TBL_SYSCOLUMN_ACL() As EntitySet(Of TBL_SYSCOLUMN_ACL)
        Get
            Return Me._TBL_SYSCOLUMN_ACL
        End Get
        Set
            Me._TBL_SYSCOLUMN_ACL.Assign(value)
        End Set
    End Property
    
    ''' <summary>
    ''' With NO ACTION, the database rejects deleting the column row while any such row still holds
    ''' this COLUMNID. Those rows must be deleted or repointed first.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANYQUERY_COLUMNID_FK", Storage:="_TBL_COMPANYQUERY", ThisKey:="COLUMNID", OtherKey:="COLUMNID", DeleteRule:="NO ACTION")>  _
    Public Property TBL_COMPANYQUERY() As EntitySet(Of TBL_COMPANYQUERY)
        Get
            Return Me._TBL_COMPANYQUERY
        End Get
        Set
            Me._TBL_COMPANYQUERY.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUPQUERY_COLUMNID_FK", Storage:="_TBL_GROUPQUERY", ThisKey:="COLUMNID", OtherKey:="COLUMNID", DeleteRule:="NO ACTION")>  _
    Public Property TBL_GROUPQUERY() As EntitySet(Of TBL_GROUPQUERY)
        Get
            Return Me._TBL_GROUPQUERY
        End Get
        Set
            Me._TBL_GROUPQUERY.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="OLEDBFUNCTION_SYSCOLUMN_COLUMNID_FK", Storage:="_CTL_OLEDBFUNCTION_SYSCOLUMN", ThisKey:="COLUMNID", OtherKey:="COLUMNID", DeleteRule:="CASCADE")>  _
    Public Property CTL_OLEDBFUNCTION_SYSCOLUMN() As EntitySet(Of CTL_OLEDBFUNCTION_SYSCOLUMN)
        Get
            Return Me._CTL_OLEDBFUNCTION_SYSCOLUMN
        End Get
        Set
            Me._CTL_OLEDBFUNCTION_SYSCOLUMN.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PICKLIST_SYSCOLUMN_COLUMNID_FK", Storage:="_TBL_PICKLIST_SYSCOLUMN", ThisKey:="COLUMNID", OtherKey:="COLUMNID", DeleteRule:="CASCADE")>  _
    Public Property TBL_PICKLIST_SYSCOLUMN() As EntitySet(Of TBL_PICKLIST_SYSCOLUMN)
        Get
            Return Me._TBL_PICKLIST_SYSCOLUMN
        End Get
        Set
            Me._TBL_PICKLIST_SYSCOLUMN.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCSETQUERY_COLUMNID_FK", Storage:="_TBL_SYNCSETQUERY", ThisKey:="COLUMNID", OtherKey:="COLUMNID", DeleteRule:="NO ACTION")>  _
    Public Property TBL_SYNCSETQUERY() As EntitySet(Of TBL_SYNCSETQUERY)
        Get
            Return Me._TBL_SYNCSETQUERY
        End Get
        Set
            Me._TBL_SYNCSETQUERY.Assign(value)
        End Set
    End Property
    
    ''' <summary>
    ''' Holds rows where this column is BASECOLUMNID. The SYSCALCCOLUMN_CALCCOLUMNID_FK set holds rows where it is
    ''' CALCCOLUMNID, so one TBL_SYSCALCCOLUMN row can appear in the sets of two different columns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSCALCCOLUMN_BASECOLUMNID_FK", Storage:="_TBL_SYSCALCCOLUMN", ThisKey:="COLUMNID", OtherKey:="BASECOLUMNID", DeleteRule:="NO ACTION")>  _
    Public Property TBL_SYSCALCCOLUMN() As EntitySet(Of TBL_SYSCALCCOLUMN)
        Get
            Return Me._TBL_SYSCALCCOLUMN
        End Get
        Set
            Me._TBL_SYSCALCCOLUMN.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSCALCCOLUMN_CALCCOLUMNID_FK", Storage:="_SYSCALCCOLUMN_CALCCOLUMNID_FK", ThisKey:="COLUMNID", OtherKey:="CALCCOLUMNID", DeleteRule:="NO ACTION")>  _
    Public Property SYSCALCCOLUMN_CALCCOLUMNID_FK() As EntitySet(Of TBL_SYSCALCCOLUMN)
        Get
            Return Me._SYSCALCCOLUMN_CALCCOLUMNID_FK
        End Get
        Set
            Me._SYSCALCCOLUMN_CALCCOLUMNID_FK.Assign(value)
        End Set
    End Property
    
    ''' <summary>
    ''' Reading it triggers deferred loading when a DataContext supplied the EntityRef. An object
    ''' created with New and never attached returns Nothing until a value is assigned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSCOLUMN_DATATYPEID_FK", Storage:="_TBL_SYSDATATYPE", ThisKey:="DATATYPEID", OtherKey:="DATATYPEID", IsForeignKey:=true)>  _
    Public Property TBL_SYSDATATYPE() As TBL_SYSDATATYPE
        Get
            Return Me._TBL_SYSDATATYPE.Entity
        End Get
        Set
            Dim previousValue As TBL_SYSDATATYPE = Me._TBL_SYSDATATYPE.Entity
            ' The body runs when the object differs, or when the reference was never loaded or
            ' assigned. So even assigning Nothing to a fresh object runs it, marks the reference
            ' as assigned, writes 0 to DATATYPEID, and from then on the DATATYPEID setter throws
            ' on any change.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_SYSDATATYPE.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    ' Entity is cleared before Remove. If the old data type's set calls back into
                    ' this setter while detaching, that call sees Nothing equal to Nothing on an
                    ' assigned reference and returns at once instead of looping.
                    Me._TBL_SYSDATATYPE.Entity = Nothing
                    previousValue.TBL_SYSCOLUMN.Remove(Me)
                End If
                ' Entity is set before Add, so a callback from that Add that assigns value back
                ' here finds it equal and does nothing.
                Me._TBL_SYSDATATYPE.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.TBL_SYSCOLUMN.Add(Me)
                    ' The key is written to the field, not through DATATYPEID, because that setter
                    ' would now throw with the reference just assigned. Only PropertyChanged for
                    ' TBL_SYSDATATYPE is raised, none for DATATYPEID.
                    Me._DATATYPEID = value.DATATYPEID
                Else
                    Me._DATATYPEID = CType(Nothing,Byte)
                End If
                Me.SendPropertyChanged("TBL_SYSDATATYPE")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Both ends of this self-reference are in this class. The reference holds the column this row
    ''' points at, and SYSCOLUMN_REF_REALCOLUMNID_FK1 holds the rows that point at it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSCOLUMN_REF_REALCOLUMNID_FK", Storage:="_SYSCOLUMN_REF_REALCOLUMNID_FK", ThisKey:="REF_REALCOLUMNID", OtherKey:="COLUMNID", IsForeignKey:=true)>  _
    Public Property SYSCOLUMN_REF_REALCOLUMNID_FK() As TBL_SYSCOLUMN
        Get
            Return Me._SYSCOLUMN_REF_REALCOLUMNID_FK.Entity
        End Get
        Set
            Dim previousValue As TBL_SYSCOLUMN = Me._SYSCOLUMN_REF_REALCOLUMNID_FK.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._SYSCOLUMN_REF_REALCOLUMNID_FK.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    ' Clearing first matters on Remove. The old target's
                    ' detach_SYSCOLUMN_REF_REALCOLUMNID_FK1 sets this property to Nothing, finds
                    ' Nothing already stored on an assigned reference, and returns without
                    ' recursing.
                    Me._SYSCOLUMN_REF_REALCOLUMNID_FK.Entity = Nothing
                    previousValue.SYSCOLUMN_REF_REALCOLUMNID_FK1.Remove(Me)
                End If
                Me._SYSCOLUMN_REF_REALCOLUMNID_FK.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    ' Trace: A.SYSCOLUMN_REF_REALCOLUMNID_FK = B stores B, then B's set Add(A)
                    ' runs B.attach_SYSCOLUMN_REF_REALCOLUMNID_FK1. That raises PropertyChanging
                    ' on B and sets A's reference to B again. The inner call sees B equal to B and
                    ' returns, and this line's caller then copies B.COLUMNID into A's
                    ' REF_REALCOLUMNID.
                    value.SYSCOLUMN_REF_REALCOLUMNID_FK1.Add(Me)
                    Me._REF_REALCOLUMNID = value.COLUMNID
                Else
                    ' Clearing the link stores a Nullable with no value, so REF_REALCOLUMNID is
                    ' written as NULL.
                    Me._REF_REALCOLUMNID = CType(Nothing,System.Nullable(Of System.Guid))
                End If
                Me.SendPropertyChanged("SYSCOLUMN_REF_REALCOLUMNID_FK")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The shared association Name pairs this set with the SYSCOLUMN_REF_REALCOLUMNID_FK reference.
    ''' The keys are reversed here: ThisKey is COLUMNID and OtherKey is REF_REALCOLUMNID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSCOLUMN_REF_REALCOLUMNID_FK", Storage:="_SYSCOLUMN_REF_REALCOLUMNID_FK1", ThisKey:="COLUMNID", OtherKey:="REF_REALCOLUMNID", DeleteRule:="NO ACTION")>  _
    Public Property SYSCOLUMN_REF_REALCOLUMNID_FK1() As EntitySet(Of TBL_SYSCOLUMN)
        Get
            Return Me._SYSCOLUMN_REF_REALCOLUMNID_FK1
        End Get
        Set
            Me._SYSCOLUMN_REF_REALCOLUMNID_FK1.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSCOLUMN_TABLEID_FK", Storage:="_TBL_SYSTABLE", ThisKey:="TABLEID", OtherKey:="TABLEID", IsForeignKey:=true)>  _
    Public Property TBL_SYSTABLE() As TBL_SYSTABLE
        Get
            Return Me._TBL_SYSTABLE.Entity
        End Get
        Set
            Dim previousValue As TBL_SYSTABLE = Me._TBL_SYSTABLE.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_SYSTABLE.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._TBL_SYSTABLE.Entity = Nothing
                    ' Moving a column from table T1 to T2 runs three steps in order. It removes
                    ' the column from T1's TBL_SYSCOLUMN set, adds it to T2's, and then copies
                    ' T2.TABLEID into _TABLEID.
                    previousValue.TBL_SYSCOLUMN.Remove(Me)
                End If
                Me._TBL_SYSTABLE.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.TBL_SYSCOLUMN.Add(Me)
                    Me._TABLEID = value.TABLEID
                Else
                    ' TABLEID is NOT NULL, so clearing the table writes the Guid default instead
                    ' of a null. That stored key then stays fixed while the reference counts as
                    ' assigned.
                    Me._TABLEID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_SYSTABLE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSTABLEKEY_SYSCOLUMN_COLUMNID_FK", Storage:="_TBL_SYSTABLEKEY_SYSCOLUMN", ThisKey:="COLUMNID", OtherKey:="COLUMNID", DeleteRule:="NO ACTION")>  _
    Public Property TBL_SYSTABLEKEY_SYSCOLUMN() As EntitySet(Of TBL_SYSTABLEKEY_SYSCOLUMN)
        Get
            Return Me._TBL_SYSTABLEKEY_SYSCOLUMN
        End Get
        Set
            Me._TBL_SYSTABLEKEY_SYSCOLUMN.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="USER_COLUMNACCESS_COLUMNID_FK", Storage:="_CTL_USER_COLUMNACCESS", ThisKey:="COLUMNID", OtherKey:="COLUMNID", DeleteRule:="CASCADE")>  _
    Public Property CTL_USER_COLUMNACCESS() As EntitySet(Of CTL_USER_COLUMNACCESS)
        Get
            Return Me._CTL_USER_COLUMNACCESS
        End Get
        Set
            Me._CTL_USER_COLUMNACCESS.Assign(value)
        End Set
    End Property
    
    ''' <summary>
    ''' A DataContext subscribes to these events when it starts tracking the object. An object that
    ''' was never attached may have no handlers, and the Send methods then raise nothing.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raised before every write so a tracker can snapshot the original values first.
    ''' PropertyChangingEvent is the event's hidden backing field and is Nothing while no handler is
    ''' attached. Overridable lets a subclass add work around the notification.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike SendPropertyChanging, this builds new args on each call, carrying a member name such
    ''' as "LENGTH" or "TBL_SYSTABLE". The association setters pass the association name, never the
    ''' key they also changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    ''' <summary>
    ''' Runs on Add and during Assign. This object announces a change first, then points the child's
    ''' TBL_SYSCOLUMN at itself, so the child's back-reference matches the set it joined.
    ''' </summary>
    Private Sub attach_CTL_ABL_FIELD(ByVal entity As CTL_ABL_FIELD)
        Me.SendPropertyChanging
        entity.TBL_SYSCOLUMN = Me
    End Sub
    
    ''' <summary>
    ''' Runs on Remove and when Assign clears the set. Setting the child's reference to Nothing
    ''' unlinks it in memory; this callback issues no delete for the child.
    ''' </summary>
    Private Sub detach_CTL_ABL_FIELD(ByVal entity As CTL_ABL_FIELD)
        Me.SendPropertyChanging
        entity.TBL_SYSCOLUMN = Nothing
    End Sub
    
    Private Sub attach_TBL_SYSCOLUMN_ACL(ByVal entity As TBL_SYSCOLUMN_ACL)
        Me.SendPropertyChanging
        entity.TBL_SYSCOLUMN = Me
    End Sub
    
    Private Sub detach_TBL_SYSCOLUMN_ACL(ByVal entity As TBL_SYSCOLUMN_ACL)
        Me.SendPropertyChanging
        entity.TBL_SYSCOLUMN = Nothing
    End Sub
    
    Private Sub attach_TBL_COMPANYQUERY(ByVal entity As TBL_COMPANYQUERY)
        Me.SendPropertyChanging
        entity.TBL_SYSCOLUMN = Me
    End Sub
    
    Private Sub detach_TBL_COMPANYQUERY(ByVal entity As TBL_COMPANYQUERY)
        Me.SendPropertyChanging
        entity.TBL_SYSCOLUMN = Nothing
    End Sub
    
    Private Sub attach_TBL_GROUPQUERY(ByVal entity As TBL_GROUPQUERY)
        Me.SendPropertyChanging
        entity.TBL_SYSCOLUMN = Me
    End Sub
    
    Private Sub detach_TBL_GROUPQUERY(ByVal entity As TBL_GROUPQUERY)
        Me.SendPropertyChanging
        entity.TBL_SYSCOLUMN = Nothing
    End Sub
    
    Private Sub attach_CTL_OLEDBFUNCTION_SYSCOLUMN(ByVal entity As CTL_OLEDBFUNCTION_SYSCOLUMN)
        Me.SendPropertyChanging
        entity.TBL_SYSCOLUMN = Me
    End Sub
    
    Private Sub detach_CTL_OLEDBFUNCTION_SYSCOLUMN(ByVal entity As CTL_OLEDBFUNCTION_SYSCOLUMN)
        Me.SendPropertyChanging
        entity.TBL_SYSCOLUMN = Nothing
    End Sub
    
    Private Sub attach_TBL_PICKLIST_SYSCOLUMN(ByVal entity As TBL_PICKLIST_SYSCOLUMN)
        Me.SendPropertyChanging
        entity.TBL_SYSCOLUMN = Me
    End Sub
    
    Private Sub detach_TBL_PICKLIST_SYSCOLUMN(ByVal entity As TBL_PICKLIST_SYSCOLUMN)
        Me.SendPropertyChanging
        entity.TBL_SYSCOLUMN = Nothing
    End Sub
    
    Private Sub attach_TBL_SYNCSETQUERY(ByVal entity As TBL_SYNCSETQUERY)
        Me.SendPropertyChanging
        entity.TBL_SYSCOLUMN = Me
    End Sub
    
    Private Sub detach_TBL_SYNCSETQUERY(ByVal entity As TBL_SYNCSETQUERY)
        Me.SendPropertyChanging
        entity.TBL_SYSCOLUMN = Nothing
    End Sub
    
    ''' <summary>
    ''' Targets the child's TBL_SYSCOLUMN, the BASECOLUMNID side, and leaves its CALCCOLUMN
    ''' reference alone.
    ''' </summary>
    Private Sub attach_TBL_SYSCALCCOLUMN(ByVal entity As TBL_SYSCALCCOLUMN)
        Me.SendPropertyChanging
        entity.TBL_SYSCOLUMN = Me
    End Sub
    
    Private Sub detach_TBL_SYSCALCCOLUMN(ByVal entity As TBL_SYSCALCCOLUMN)
        Me.SendPropertyChanging
        entity.TBL_SYSCOLUMN = Nothing
    End Sub
    
    ''' <summary>
    ''' This callback sets CALCCOLUMN rather than TBL_SYSCOLUMN, because the SYSCALCCOLUMN_CALCCOLUMNID_FK set is keyed on
    ''' CALCCOLUMNID.
    ''' </summary>
    Private Sub attach_SYSCALCCOLUMN_CALCCOLUMNID_FK(ByVal entity As TBL_SYSCALCCOLUMN)
        Me.SendPropertyChanging
        entity.CALCCOLUMN = Me
    End Sub
    
    Private Sub detach_SYSCALCCOLUMN_CALCCOLUMNID_FK(ByVal entity As TBL_SYSCALCCOLUMN)
        Me.SendPropertyChanging
        entity.CALCCOLUMN = Nothing
    End Sub
    
    ''' <summary>
    ''' For the self-reference, Me is the target and entity is the column that points at it.
    ''' SendPropertyChanging is raised on the target even though none of its own columns change.
    ''' </summary>
    Private Sub attach_SYSCOLUMN_REF_REALCOLUMNID_FK1(ByVal entity As TBL_SYSCOLUMN)
        Me.SendPropertyChanging
        entity.SYSCOLUMN_REF_REALCOLUMNID_FK = Me
    End Sub
    
    ''' <summary>
    ''' Setting the pointing column's reference to Nothing runs that column's setter, which also
    ''' writes a Nullable with no value into its REF_REALCOLUMNID. Removing an item here therefore
    ''' changes the other row's stored key.
    ''' </summary>
    Private Sub detach_SYSCOLUMN_REF_REALCOLUMNID_FK1(ByVal entity As TBL_SYSCOLUMN)
        Me.SendPropertyChanging
        entity.SYSCOLUMN_REF_REALCOLUMNID_FK = Nothing
    End Sub
    
    Private Sub attach_TBL_SYSTABLEKEY_SYSCOLUMN(ByVal entity As TBL_SYSTABLEKEY_SYSCOLUMN)
        Me.SendPropertyChanging
        entity.TBL_SYSCOLUMN = Me
    End Sub
    
    Private Sub detach_TBL_SYSTABLEKEY_SYSCOLUMN(ByVal entity As TBL_SYSTABLEKEY_SYSCOLUMN)
        Me.SendPropertyChanging
        entity.TBL_SYSCOLUMN = Nothing
    End Sub
    
    Private Sub attach_CTL_USER_COLUMNACCESS(ByVal entity As CTL_USER_COLUMNACCESS)
        Me.SendPropertyChanging
        entity.TBL_SYSCOLUMN = Me
    End Sub
    
    ''' <summary>
    ''' Each of the twelve detach callbacks raises SendPropertyChanging on this parent before
    ''' changing the child. The tracker therefore sees this object as touched even though only the
    ''' child's reference moves.
    ''' </summary>
    Private Sub detach_CTL_USER_COLUMNACCESS(ByVal entity As CTL_USER_COLUMNACCESS)
        Me.SendPropertyChanging
        entity.TBL_SYSCOLUMN = Nothing
    End Sub
End Class
