''' <summary>
'''   A record from SYSCOLUMN that contains all columns.
''' </summary>
Public Class [JALTAREX_SYSCOLUMNResult]
    ''' <summary>
    ''' Each backing field holds one mapped result column, and the Storage argument on the matching
    ''' property names it. LINQ to SQL therefore writes the value straight into the field when it
    ''' builds a row and does not call the setter. String fields start as Nothing and Nullable
    ''' fields start with no value, so any field that is never filled reads back as Nothing.
    ''' </summary>
    Private _SYSCOLUMNALIASNAME As String
    Private _SYSCOLUMNCALCDEFINITION As String
    Private _SYSCOLUMNCALCDISPLAY As String
    ''' <summary>
    ''' A Nullable(Of Boolean) mirrors a Bit column that can hold NULL, so every flag here has three
    ''' states: Nothing, True and False. Code that reads it has to handle Nothing separately from
    ''' False.
    ''' </summary>
    Private _SYSCOLUMNCanDelete As System.Nullable(Of Boolean)
    Private _SYSCOLUMNCanResize As System.Nullable(Of Boolean)
    Private _SYSCOLUMNChangeDatatype As System.Nullable(Of Boolean)
    ''' <summary>
    ''' Nullable(Of Guid) mirrors a UniqueIdentifier column. Nothing stands for a database NULL and
    ''' is distinct from Guid.Empty.
    ''' </summary>
    Private _SYSCOLUMNCOLUMNID As System.Nullable(Of System.Guid)
    Private _SYSCOLUMNCOLUMNNAME As String
    ''' <summary>
    ''' Nullable(Of Byte) mirrors TinyInt. Both types cover exactly 0 to 255, so every stored value
    ''' fits without conversion loss.
    ''' </summary>
    Private _SYSCOLUMNCOLUMNTYPE As System.Nullable(Of Byte)
    ''' <summary>
    ''' Nullable(Of Date) mirrors the DateTime column type. The .NET Date type holds dates before
    ''' 1753, but the SQL DateTime type does not.
    ''' </summary>
    Private _SYSCOLUMNCreateDate As System.Nullable(Of Date)
    Private _SYSCOLUMNCREATEUSERID As System.Nullable(Of System.Guid)
    Private _SYSCOLUMNDATATYPEID As System.Nullable(Of Byte)
    Private _SYSCOLUMNDecimalPrecision As System.Nullable(Of Byte)
    Private _SYSCOLUMNDefaultValue As String
    Private _SYSCOLUMNDescription As String
    Private _SYSCOLUMNDISPLAYNAME As String
    Private _SYSCOLUMNEditDate As System.Nullable(Of Date)
    Private _SYSCOLUMNEDITUSERID As System.Nullable(Of System.Guid)
    Private _SYSCOLUMNEventOnChange As String
    Private _SYSCOLUMNEventOnFocus As String
    Private _SYSCOLUMNEventOnLostFocus As String
    Private _SYSCOLUMNFieldFormat As String
    Private _SYSCOLUMNIsAllowBlanks As System.Nullable(Of Boolean)
    Private _SYSCOLUMNIsCustom As System.Nullable(Of Boolean)
    Private _SYSCOLUMNIsPrimaryField As System.Nullable(Of Boolean)
    Private _SYSCOLUMNIsProtected As System.Nullable(Of Boolean)
    Private _SYSCOLUMNIsTracked As System.Nullable(Of Boolean)
    Private _SYSCOLUMNISDEFINEFIELD As System.Nullable(Of Boolean)
    Private _SYSCOLUMNISDISPLAYED As System.Nullable(Of Boolean)
    Private _SYSCOLUMNISNULLABLE As System.Nullable(Of Boolean)
    Private _SYSCOLUMNITEM As System.Nullable(Of System.Guid)
    ''' <summary>
    ''' Nullable(Of Short) mirrors SmallInt. Both cover -32768 to 32767.
    ''' </summary>
    Private _SYSCOLUMNLENGTH As System.Nullable(Of Short)
    Private _SYSCOLUMNMinColumnLength As System.Nullable(Of Short)
    Private _SYSCOLUMNOLEDBNAME As String
    Private _SYSCOLUMNOLEDBTYPENUM As System.Nullable(Of Byte)
    Private _SYSCOLUMNORDINAL As System.Nullable(Of Short)
    ''' <summary>
    ''' Unlike the Guid-typed id fields, this one is a String, matching its NVarChar(64) mapping.
    ''' Its contents are therefore compared as text, not as a Guid.
    ''' </summary>
    Private _SYSCOLUMNPICKLISTID_COLUMNID As String
    Private _SYSCOLUMNRECORDIDENTIFIER As System.Nullable(Of Byte)
    Private _SYSCOLUMNREF_JOINCOLUMN As String
    Private _SYSCOLUMNREF_REALCOLUMN As String
    ''' <summary>
    ''' This field is a Guid, while SYSCOLUMNREF_REALCOLUMN is a String. The class keeps them as two
    ''' independent fields, so setting one leaves the other unchanged.
    ''' </summary>
    Private _SYSCOLUMNREF_REALCOLUMNID As System.Nullable(Of System.Guid)
    Private _SYSCOLUMNSYNCTYPENUM As System.Nullable(Of Byte)
    Private _SYSCOLUMNTABLEID As System.Nullable(Of System.Guid)
    Private _SYSCOLUMNUPDATETYPE As System.Nullable(Of Byte)
    Private _SYSCOLUMNVALIDACCESSLEVELS As System.Nullable(Of Byte)

    ''' <summary>
    ''' The parameterless constructor only runs the Object base constructor. LINQ to SQL needs a
    ''' public parameterless constructor so it can create an empty result object before it fills the
    ''' fields named by Storage.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub


    ''' <summary>
    ''' Name has to match the result column name exactly, including the space after SYSCOLUMN.
    ''' DbType describes the database column as NVarChar(64), but nothing in the setter limits the
    ''' string, so a 70-character value is kept in memory unchanged.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN ALIASNAME", Storage:="_SYSCOLUMNALIASNAME", DbType:="NVarChar(64)")> _
    Public Property SYSCOLUMNALIASNAME() As String
        Get
            Return Me._SYSCOLUMNALIASNAME
        End Get
        Set(ByVal value As String)
            ' This uses the shared String.Equals(String, String) overload, so Nothing is accepted
            ' on either side. Nothing against Nothing counts as equal and skips the write, while
            ' Nothing against an empty string does not. The comparison is ordinal and
            ' case-sensitive, so replacing "Name" with "NAME" stores the new value.
            If Not String.Equals(Me._SYSCOLUMNALIASNAME, value) Then
                Me._SYSCOLUMNALIASNAME = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(500) is the declared database width for the calculation definition text. Neither
    ''' the getter nor the setter trims or checks it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN CALCDEFINITION", Storage:="_SYSCOLUMNCALCDEFINITION", DbType:="NVarChar(500)")> _
    Public Property SYSCOLUMNCALCDEFINITION() As String
        Get
            Return Me._SYSCOLUMNCALCDEFINITION
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._SYSCOLUMNCALCDEFINITION, value) Then
                Me._SYSCOLUMNCALCDEFINITION = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This property uses the same NVarChar(500) width and the same compare-then-assign setter as
    ''' SYSCOLUMNCALCDEFINITION. The two strings are stored independently of each other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN CALCDISPLAY", Storage:="_SYSCOLUMNCALCDISPLAY", DbType:="NVarChar(500)")> _
    Public Property SYSCOLUMNCALCDISPLAY() As String
        Get
            Return Me._SYSCOLUMNCALCDISPLAY
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._SYSCOLUMNCALCDISPLAY, value) Then
                Me._SYSCOLUMNCALCDISPLAY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN Can Delete", Storage:="_SYSCOLUMNCanDelete", DbType:="Bit")> _
    Public Property SYSCOLUMNCanDelete() As System.Nullable(Of Boolean)
        Get
            Return Me._SYSCOLUMNCanDelete
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            ' Equals is called on the Nullable field itself, which works even when the field has
            ' no value. The argument is boxed for the call, so Nothing against Nothing is equal
            ' and skips the write, while a field of Nothing set to False differs and stores False.
            If Not Me._SYSCOLUMNCanDelete.Equals(value) Then
                Me._SYSCOLUMNCanDelete = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN Can Resize", Storage:="_SYSCOLUMNCanResize", DbType:="Bit")> _
    Public Property SYSCOLUMNCanResize() As System.Nullable(Of Boolean)
        Get
            Return Me._SYSCOLUMNCanResize
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            ' This uses the same three-state comparison. True over True skips the write, and True
            ' over False or over Nothing stores the value.
            If Not Me._SYSCOLUMNCanResize.Equals(value) Then
                Me._SYSCOLUMNCanResize = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN Change Datatype", Storage:="_SYSCOLUMNChangeDatatype", DbType:="Bit")> _
    Public Property SYSCOLUMNChangeDatatype() As System.Nullable(Of Boolean)
        Get
            Return Me._SYSCOLUMNChangeDatatype
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If Not Me._SYSCOLUMNChangeDatatype.Equals(value) Then
                Me._SYSCOLUMNChangeDatatype = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Guid equality compares all 128 bits. Setting the same identifier again skips the write,
    ''' while any differing value, including Guid.Empty over Nothing, is stored.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN COLUMNID", Storage:="_SYSCOLUMNCOLUMNID", DbType:="UniqueIdentifier")> _
    Public Property SYSCOLUMNCOLUMNID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYSCOLUMNCOLUMNID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            ' A Nullable Guid with a value is never equal to Nothing. Clearing the field by
            ' assigning Nothing therefore always takes effect when it currently holds an id.
            If Not Me._SYSCOLUMNCOLUMNID.Equals(value) Then
                Me._SYSCOLUMNCOLUMNID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column name is capped at NVarChar(64) in the database, like SYSCOLUMNALIASNAME. Only the
    ''' mapping declares that cap, and the property itself does not enforce it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN COLUMNNAME", Storage:="_SYSCOLUMNCOLUMNNAME", DbType:="NVarChar(64)")> _
    Public Property SYSCOLUMNCOLUMNNAME() As String
        Get
            Return Me._SYSCOLUMNCOLUMNNAME
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._SYSCOLUMNCOLUMNNAME, value) Then
                Me._SYSCOLUMNCOLUMNNAME = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt maps to Byte, so the column type is a number from 0 to 255. An explicit CByte(300)
    ''' at the caller throws OverflowException before this setter runs.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN COLUMNTYPE", Storage:="_SYSCOLUMNCOLUMNTYPE", DbType:="TinyInt")> _
    Public Property SYSCOLUMNCOLUMNTYPE() As System.Nullable(Of Byte)
        Get
            Return Me._SYSCOLUMNCOLUMNTYPE
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            If Not Me._SYSCOLUMNCOLUMNTYPE.Equals(value) Then
                Me._SYSCOLUMNCOLUMNTYPE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Name value contains spaces ("SYSCOLUMN Create Date"), so the query has to return a
    ''' column with that exact spaced name for the mapping to match.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN Create Date", Storage:="_SYSCOLUMNCreateDate", DbType:="DateTime")> _
    Public Property SYSCOLUMNCreateDate() As System.Nullable(Of Date)
        Get
            Return Me._SYSCOLUMNCreateDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' DateTime equality compares ticks only and ignores Kind. A UTC value with the same
            ' ticks as the stored local value counts as equal, so the write is skipped and the
            ' stored value keeps its original Kind.
            If Not Me._SYSCOLUMNCreateDate.Equals(value) Then
                Me._SYSCOLUMNCreateDate = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN CREATEUSERID", Storage:="_SYSCOLUMNCREATEUSERID", DbType:="UniqueIdentifier")> _
    Public Property SYSCOLUMNCREATEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYSCOLUMNCREATEUSERID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If Not Me._SYSCOLUMNCREATEUSERID.Equals(value) Then
                Me._SYSCOLUMNCREATEUSERID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is a Byte identifier, typed the same way as SYSDATATYPEDATATYPEID in
    ''' JALTAREX_SYSDATATYPEResult. No code in this file links the two values.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN DATATYPEID", Storage:="_SYSCOLUMNDATATYPEID", DbType:="TinyInt")> _
    Public Property SYSCOLUMNDATATYPEID() As System.Nullable(Of Byte)
        Get
            Return Me._SYSCOLUMNDATATYPEID
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            If Not Me._SYSCOLUMNDATATYPEID.Equals(value) Then
                Me._SYSCOLUMNDATATYPEID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal precision is stored as TinyInt/Byte, so values run from 0 to 255. Nothing here
    ''' checks it against SYSCOLUMNLENGTH or SYSCOLUMNDATATYPEID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN Decimal Precision", Storage:="_SYSCOLUMNDecimalPrecision", DbType:="TinyInt")> _
    Public Property SYSCOLUMNDecimalPrecision() As System.Nullable(Of Byte)
        Get
            Return Me._SYSCOLUMNDecimalPrecision
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            If Not Me._SYSCOLUMNDecimalPrecision.Equals(value) Then
                Me._SYSCOLUMNDecimalPrecision = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The default value is kept as NVarChar(500) text whatever the column's data type. No
    ''' conversion or parsing happens in this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN Default Value", Storage:="_SYSCOLUMNDefaultValue", DbType:="NVarChar(500)")> _
    Public Property SYSCOLUMNDefaultValue() As String
        Get
            Return Me._SYSCOLUMNDefaultValue
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._SYSCOLUMNDefaultValue, value) Then
                Me._SYSCOLUMNDefaultValue = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(MAX) has no fixed width, so this is the only string here whose DbType gives no
    ''' length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN Description", Storage:="_SYSCOLUMNDescription", DbType:="NVarChar(MAX)")> _
    Public Property SYSCOLUMNDescription() As String
        Get
            Return Me._SYSCOLUMNDescription
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._SYSCOLUMNDescription, value) Then
                Me._SYSCOLUMNDescription = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The display name allows NVarChar(192), three times the 64 characters given to
    ''' SYSCOLUMNCOLUMNNAME. The two names are stored separately.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN DISPLAYNAME", Storage:="_SYSCOLUMNDISPLAYNAME", DbType:="NVarChar(192)")> _
    Public Property SYSCOLUMNDISPLAYNAME() As String
        Get
            Return Me._SYSCOLUMNDISPLAYNAME
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._SYSCOLUMNDISPLAYNAME, value) Then
                Me._SYSCOLUMNDISPLAYNAME = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The edit timestamp follows the same Kind-insensitive tick comparison as SYSCOLUMNCreateDate.
    ''' No code here requires it to be later than the create date.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN Edit Date", Storage:="_SYSCOLUMNEditDate", DbType:="DateTime")> _
    Public Property SYSCOLUMNEditDate() As System.Nullable(Of Date)
        Get
            Return Me._SYSCOLUMNEditDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Assigning Nothing over a stored date always writes, because a Nullable with a value
            ' never equals a boxed Nothing.
            If Not Me._SYSCOLUMNEditDate.Equals(value) Then
                Me._SYSCOLUMNEditDate = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The edit user id is a Guid, like SYSCOLUMNCREATEUSERID, and the two are set independently.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN EDITUSERID", Storage:="_SYSCOLUMNEDITUSERID", DbType:="UniqueIdentifier")> _
    Public Property SYSCOLUMNEDITUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYSCOLUMNEDITUSERID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If Not Me._SYSCOLUMNEDITUSERID.Equals(value) Then
                Me._SYSCOLUMNEDITUSERID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Each of the three event strings is declared as NVarChar(512), and each uses the same
    ''' ordinal, case-sensitive comparison in its setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN Event On Change", Storage:="_SYSCOLUMNEventOnChange", DbType:="NVarChar(512)")> _
    Public Property SYSCOLUMNEventOnChange() As String
        Get
            Return Me._SYSCOLUMNEventOnChange
        End Get
        Set(ByVal value As String)
            ' Whitespace counts in the comparison, so "x" and "x " differ and the second value is
            ' stored.
            If Not String.Equals(Me._SYSCOLUMNEventOnChange, value) Then
                Me._SYSCOLUMNEventOnChange = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN Event On Focus", Storage:="_SYSCOLUMNEventOnFocus", DbType:="NVarChar(512)")> _
    Public Property SYSCOLUMNEventOnFocus() As String
        Get
            Return Me._SYSCOLUMNEventOnFocus
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._SYSCOLUMNEventOnFocus, value) Then
                Me._SYSCOLUMNEventOnFocus = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN Event On Lost Focus", Storage:="_SYSCOLUMNEventOnLostFocus", DbType:="NVarChar(512)")> _
    Public Property SYSCOLUMNEventOnLostFocus() As String
        Get
            Return Me._SYSCOLUMNEventOnLostFocus
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._SYSCOLUMNEventOnLostFocus, value) Then
                Me._SYSCOLUMNEventOnLostFocus = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The field format is held as NVarChar(500) text and is not parsed or applied anywhere in this
    ''' class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN Field Format", Storage:="_SYSCOLUMNFieldFormat", DbType:="NVarChar(500)")> _
    Public Property SYSCOLUMNFieldFormat() As String
        Get
            Return Me._SYSCOLUMNFieldFormat
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._SYSCOLUMNFieldFormat, value) Then
                Me._SYSCOLUMNFieldFormat = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Like every Bit-mapped flag in this class, it starts as Nothing until a value is assigned or
    ''' materialized.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN Is Allow Blanks", Storage:="_SYSCOLUMNIsAllowBlanks", DbType:="Bit")> _
    Public Property SYSCOLUMNIsAllowBlanks() As System.Nullable(Of Boolean)
        Get
            Return Me._SYSCOLUMNIsAllowBlanks
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            ' Because the comparison is three-state, moving this flag from Nothing to False is a
            ' real change and writes False.
            If Not Me._SYSCOLUMNIsAllowBlanks.Equals(value) Then
                Me._SYSCOLUMNIsAllowBlanks = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN Is Custom", Storage:="_SYSCOLUMNIsCustom", DbType:="Bit")> _
    Public Property SYSCOLUMNIsCustom() As System.Nullable(Of Boolean)
        Get
            Return Me._SYSCOLUMNIsCustom
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If Not Me._SYSCOLUMNIsCustom.Equals(value) Then
                Me._SYSCOLUMNIsCustom = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A primary-field flag is held per row. No code in this class checks how many rows of a table
    ''' set it to True.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN Is Primary Field", Storage:="_SYSCOLUMNIsPrimaryField", DbType:="Bit")> _
    Public Property SYSCOLUMNIsPrimaryField() As System.Nullable(Of Boolean)
        Get
            Return Me._SYSCOLUMNIsPrimaryField
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If Not Me._SYSCOLUMNIsPrimaryField.Equals(value) Then
                Me._SYSCOLUMNIsPrimaryField = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN Is Protected", Storage:="_SYSCOLUMNIsProtected", DbType:="Bit")> _
    Public Property SYSCOLUMNIsProtected() As System.Nullable(Of Boolean)
        Get
            Return Me._SYSCOLUMNIsProtected
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If Not Me._SYSCOLUMNIsProtected.Equals(value) Then
                Me._SYSCOLUMNIsProtected = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN Is Tracked", Storage:="_SYSCOLUMNIsTracked", DbType:="Bit")> _
    Public Property SYSCOLUMNIsTracked() As System.Nullable(Of Boolean)
        Get
            Return Me._SYSCOLUMNIsTracked
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If Not Me._SYSCOLUMNIsTracked.Equals(value) Then
                Me._SYSCOLUMNIsTracked = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN ISDEFINEFIELD", Storage:="_SYSCOLUMNISDEFINEFIELD", DbType:="Bit")> _
    Public Property SYSCOLUMNISDEFINEFIELD() As System.Nullable(Of Boolean)
        Get
            Return Me._SYSCOLUMNISDEFINEFIELD
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            ' The field name is written in capitals as ISDEFINEFIELD, while the Is flags above use
            ' mixed case (IsTracked). The Storage string must match that spelling exactly, or the
            ' mapping does not find the field.
            If Not Me._SYSCOLUMNISDEFINEFIELD.Equals(value) Then
                Me._SYSCOLUMNISDEFINEFIELD = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN ISDISPLAYED", Storage:="_SYSCOLUMNISDISPLAYED", DbType:="Bit")> _
    Public Property SYSCOLUMNISDISPLAYED() As System.Nullable(Of Boolean)
        Get
            Return Me._SYSCOLUMNISDISPLAYED
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If Not Me._SYSCOLUMNISDISPLAYED.Equals(value) Then
                Me._SYSCOLUMNISDISPLAYED = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This flag is data only. Setting it to False does not stop the other Nullable properties of
    ''' this object from holding Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN ISNULLABLE", Storage:="_SYSCOLUMNISNULLABLE", DbType:="Bit")> _
    Public Property SYSCOLUMNISNULLABLE() As System.Nullable(Of Boolean)
        Get
            Return Me._SYSCOLUMNISNULLABLE
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If Not Me._SYSCOLUMNISNULLABLE.Equals(value) Then
                Me._SYSCOLUMNISNULLABLE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The item is a Guid and is compared the same way as SYSCOLUMNCOLUMNID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN ITEM", Storage:="_SYSCOLUMNITEM", DbType:="UniqueIdentifier")> _
    Public Property SYSCOLUMNITEM() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYSCOLUMNITEM
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If Not Me._SYSCOLUMNITEM.Equals(value) Then
                Me._SYSCOLUMNITEM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A Short holds -32768 to 32767, matching SmallInt. An explicit CShort(40000) at the caller
    ''' throws OverflowException, so no value outside that range can reach this field.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN LENGTH", Storage:="_SYSCOLUMNLENGTH", DbType:="SmallInt")> _
    Public Property SYSCOLUMNLENGTH() As System.Nullable(Of Short)
        Get
            Return Me._SYSCOLUMNLENGTH
        End Get
        Set(ByVal value As System.Nullable(Of Short))
            If Not Me._SYSCOLUMNLENGTH.Equals(value) Then
                Me._SYSCOLUMNLENGTH = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The minimum length is stored separately from SYSCOLUMNLENGTH, and no code ties the two
    ''' together. For example, a minimum of 10 is accepted alongside a length of 5.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN Min Column Length", Storage:="_SYSCOLUMNMinColumnLength", DbType:="SmallInt")> _
    Public Property SYSCOLUMNMinColumnLength() As System.Nullable(Of Short)
        Get
            Return Me._SYSCOLUMNMinColumnLength
        End Get
        Set(ByVal value As System.Nullable(Of Short))
            If Not Me._SYSCOLUMNMinColumnLength.Equals(value) Then
                Me._SYSCOLUMNMinColumnLength = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The NVarChar(96) width is wider than most of the name columns here. As elsewhere, it is not
    ''' enforced in memory.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN OLEDBNAME", Storage:="_SYSCOLUMNOLEDBNAME", DbType:="NVarChar(96)")> _
    Public Property SYSCOLUMNOLEDBNAME() As String
        Get
            Return Me._SYSCOLUMNOLEDBNAME
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._SYSCOLUMNOLEDBNAME, value) Then
                Me._SYSCOLUMNOLEDBNAME = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is a TinyInt/Byte number from 0 to 255, stored as given and compared by value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN OLEDBTYPENUM", Storage:="_SYSCOLUMNOLEDBTYPENUM", DbType:="TinyInt")> _
    Public Property SYSCOLUMNOLEDBTYPENUM() As System.Nullable(Of Byte)
        Get
            Return Me._SYSCOLUMNOLEDBTYPENUM
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            If Not Me._SYSCOLUMNOLEDBTYPENUM.Equals(value) Then
                Me._SYSCOLUMNOLEDBTYPENUM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The ordinal is a SmallInt/Short. Setting 3 when the field already holds 3 skips the write,
    ''' and setting 4 stores it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN ORDINAL", Storage:="_SYSCOLUMNORDINAL", DbType:="SmallInt")> _
    Public Property SYSCOLUMNORDINAL() As System.Nullable(Of Short)
        Get
            Return Me._SYSCOLUMNORDINAL
        End Get
        Set(ByVal value As System.Nullable(Of Short))
            ' No code here keeps ordinals unique or contiguous across rows, so two objects can
            ' both hold 3.
            If Not Me._SYSCOLUMNORDINAL.Equals(value) Then
                Me._SYSCOLUMNORDINAL = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN PICKLISTID_COLUMNID", Storage:="_SYSCOLUMNPICKLISTID_COLUMNID", DbType:="NVarChar(64)")> _
    Public Property SYSCOLUMNPICKLISTID_COLUMNID() As String
        Get
            Return Me._SYSCOLUMNPICKLISTID_COLUMNID
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._SYSCOLUMNPICKLISTID_COLUMNID, value) Then
                Me._SYSCOLUMNPICKLISTID_COLUMNID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This TinyInt/Byte value uses the same nullable compare-and-assign as the other Byte
    ''' properties.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN RECORDIDENTIFIER", Storage:="_SYSCOLUMNRECORDIDENTIFIER", DbType:="TinyInt")> _
    Public Property SYSCOLUMNRECORDIDENTIFIER() As System.Nullable(Of Byte)
        Get
            Return Me._SYSCOLUMNRECORDIDENTIFIER
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            If Not Me._SYSCOLUMNRECORDIDENTIFIER.Equals(value) Then
                Me._SYSCOLUMNRECORDIDENTIFIER = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The join column is a name string of up to NVarChar(64), compared ordinally like the other
    ''' names.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN REF_JOINCOLUMN", Storage:="_SYSCOLUMNREF_JOINCOLUMN", DbType:="NVarChar(64)")> _
    Public Property SYSCOLUMNREF_JOINCOLUMN() As String
        Get
            Return Me._SYSCOLUMNREF_JOINCOLUMN
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._SYSCOLUMNREF_JOINCOLUMN, value) Then
                Me._SYSCOLUMNREF_JOINCOLUMN = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN REF_REALCOLUMN", Storage:="_SYSCOLUMNREF_REALCOLUMN", DbType:="NVarChar(64)")> _
    Public Property SYSCOLUMNREF_REALCOLUMN() As String
        Get
            Return Me._SYSCOLUMNREF_REALCOLUMN
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._SYSCOLUMNREF_REALCOLUMN, value) Then
                Me._SYSCOLUMNREF_REALCOLUMN = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' REF_REALCOLUMNID holds a Guid, while SYSCOLUMNREF_REALCOLUMN holds a name. Assigning one
    ''' does not update the other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN REF_REALCOLUMNID", Storage:="_SYSCOLUMNREF_REALCOLUMNID", DbType:="UniqueIdentifier")> _
    Public Property SYSCOLUMNREF_REALCOLUMNID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYSCOLUMNREF_REALCOLUMNID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If Not Me._SYSCOLUMNREF_REALCOLUMNID.Equals(value) Then
                Me._SYSCOLUMNREF_REALCOLUMNID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This TinyInt/Byte property uses the same three-state comparison, so Nothing and 0 are
    ''' distinct values.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN SYNCTYPENUM", Storage:="_SYSCOLUMNSYNCTYPENUM", DbType:="TinyInt")> _
    Public Property SYSCOLUMNSYNCTYPENUM() As System.Nullable(Of Byte)
        Get
            Return Me._SYSCOLUMNSYNCTYPENUM
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            If Not Me._SYSCOLUMNSYNCTYPENUM.Equals(value) Then
                Me._SYSCOLUMNSYNCTYPENUM = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The table id is a Guid. It is Nothing on a new instance until a value is assigned or
    ''' materialized.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN TABLEID", Storage:="_SYSCOLUMNTABLEID", DbType:="UniqueIdentifier")> _
    Public Property SYSCOLUMNTABLEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYSCOLUMNTABLEID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If Not Me._SYSCOLUMNTABLEID.Equals(value) Then
                Me._SYSCOLUMNTABLEID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nothing and 0 are distinct here. Setting 0 over Nothing writes 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN UPDATETYPE", Storage:="_SYSCOLUMNUPDATETYPE", DbType:="TinyInt")> _
    Public Property SYSCOLUMNUPDATETYPE() As System.Nullable(Of Byte)
        Get
            Return Me._SYSCOLUMNUPDATETYPE
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            If Not Me._SYSCOLUMNUPDATETYPE.Equals(value) Then
                Me._SYSCOLUMNUPDATETYPE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The access-level value is a single TinyInt/Byte. Any value from 0 to 255 is stored as given,
    ''' with no range check.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN VALIDACCESSLEVELS", Storage:="_SYSCOLUMNVALIDACCESSLEVELS", DbType:="TinyInt")> _
    Public Property SYSCOLUMNVALIDACCESSLEVELS() As System.Nullable(Of Byte)
        Get
            Return Me._SYSCOLUMNVALIDACCESSLEVELS
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            If Not Me._SYSCOLUMNVALIDACCESSLEVELS.Equals(value) Then
                Me._SYSCOLUMNVALIDACCESSLEVELS = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Two Guid columns pair an accessor id with a column id, each with its own backing field. The
''' column id is typed like SYSCOLUMNCOLUMNID, but nothing in this class links the two.
''' </summary>
Public Class JALTAREX_SYSCOLUMN_ACLResult
    Private _SYSCOLUMNACLACCESSORID As System.Nullable(Of System.Guid)
    Private _SYSCOLUMNACLCOLUMNID As System.Nullable(Of System.Guid)

    ''' <summary>
    ''' A public parameterless constructor lets LINQ to SQL create the object before it fills both
    ''' Guid fields.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub


    ''' <summary>
    ''' The Name value uses spaces ("SYSCOLUMN ACL ACCESSORID"), so the query's column alias has to
    ''' match that text exactly.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN ACL ACCESSORID", Storage:="_SYSCOLUMNACLACCESSORID", DbType:="UniqueIdentifier")> _
    Public Property SYSCOLUMNACLACCESSORID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYSCOLUMNACLACCESSORID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            ' The guard skips the write when the same accessor id is assigned again. Nothing
            ' against Nothing also counts as equal.
            If Not Me._SYSCOLUMNACLACCESSORID.Equals(value) Then
                Me._SYSCOLUMNACLACCESSORID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCOLUMN ACL COLUMNID", Storage:="_SYSCOLUMNACLCOLUMNID", DbType:="UniqueIdentifier")> _
    Public Property SYSCOLUMNACLCOLUMNID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYSCOLUMNACLCOLUMNID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            ' Assigning Nothing clears a stored column id, because a Nullable Guid with a value is
            ' never equal to Nothing.
            If Not Me._SYSCOLUMNACLCOLUMNID.Equals(value) Then
                Me._SYSCOLUMNACLCOLUMNID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' This result holds a single String column. The region groups its field, constructor and property
''' together.
''' </summary>
Public Class JALTAREX_SYSCONSTANTResult
#Region " _SYSCONSTANTCONSTANTNAME"
    Private _SYSCONSTANTCONSTANTNAME As String

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' NVarChar(64) is the declared width of the constant name, and the property does not limit the
    ''' length of the string.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCONSTANT CONSTANTNAME", Storage:="_SYSCONSTANTCONSTANTNAME", DbType:="NVarChar(64)")> _
    Public Property SYSCONSTANTCONSTANTNAME() As String
        Get
            Return Me._SYSCONSTANTCONSTANTNAME
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing, so a first assignment of Nothing to a new
            ' instance is treated as unchanged.
            If Not String.Equals(Me._SYSCONSTANTCONSTANTNAME, value) Then
                Me._SYSCONSTANTCONSTANTNAME = value
            End If
        End Set
    End Property
#End Region

End Class


''' <summary>
''' This result holds a Byte identifier plus create and edit stamps. It has the same creation fields
''' as JALTAREX_SYSDOMAINResult, together with the edit pair that one lacks.
''' </summary>
Public Class JALTAREX_SYSDATATYPEResult
    Private _SYSDATATYPECreateDate As System.Nullable(Of Date)
    Private _SYSDATATYPECREATEUSERID As System.Nullable(Of System.Guid)
    Private _SYSDATATYPEDATATYPEID As System.Nullable(Of Byte)
    Private _SYSDATATYPEEditDate As System.Nullable(Of Date)
    Private _SYSDATATYPEEDITUSERID As System.Nullable(Of System.Guid)

    ''' <summary>
    ''' The constructor only runs the Object base constructor, so all five fields begin as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub


    ''' <summary>
    ''' The create and edit dates use the same DateTime mapping, and no ordering between them is
    ''' enforced.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSDATATYPE Create Date", Storage:="_SYSDATATYPECreateDate", DbType:="DateTime")> _
    Public Property SYSDATATYPECreateDate() As System.Nullable(Of Date)
        Get
            Return Me._SYSDATATYPECreateDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Date equality ignores Kind, so the same ticks with a different Kind leave the stored
            ' value untouched.
            If Not Me._SYSDATATYPECreateDate.Equals(value) Then
                Me._SYSDATATYPECreateDate = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSDATATYPE CREATEUSERID", Storage:="_SYSDATATYPECREATEUSERID", DbType:="UniqueIdentifier")> _
    Public Property SYSDATATYPECREATEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYSDATATYPECREATEUSERID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If Not Me._SYSDATATYPECREATEUSERID.Equals(value) Then
                Me._SYSDATATYPECREATEUSERID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The data type id is TinyInt/Byte, from 0 to 255, typed like SYSCOLUMNDATATYPEID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSDATATYPE DATATYPEID", Storage:="_SYSDATATYPEDATATYPEID", DbType:="TinyInt")> _
    Public Property SYSDATATYPEDATATYPEID() As System.Nullable(Of Byte)
        Get
            Return Me._SYSDATATYPEDATATYPEID
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            If Not Me._SYSDATATYPEDATATYPEID.Equals(value) Then
                Me._SYSDATATYPEDATATYPEID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSDATATYPE Edit Date", Storage:="_SYSDATATYPEEditDate", DbType:="DateTime")> _
    Public Property SYSDATATYPEEditDate() As System.Nullable(Of Date)
        Get
            Return Me._SYSDATATYPEEditDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Setting Nothing over a stored edit date writes Nothing, while setting Nothing over
            ' Nothing does not.
            If Not Me._SYSDATATYPEEditDate.Equals(value) Then
                Me._SYSDATATYPEEditDate = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSDATATYPE EDITUSERID", Storage:="_SYSDATATYPEEDITUSERID", DbType:="UniqueIdentifier")> _
    Public Property SYSDATATYPEEDITUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYSDATATYPEEDITUSERID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            ' The Guid comparison is by value, so assigning an equal Guid from another instance
            ' skips the write.
            If Not Me._SYSDATATYPEEDITUSERID.Equals(value) Then
                Me._SYSDATATYPEEDITUSERID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' A domain row with a Byte identifier and creation stamps only. Unlike JALTAREX_SYSDATATYPEResult,
''' it carries no edit date or edit user.
''' </summary>
Public Class JALTAREX_SYSDOMAINResult
    Private _SYSDOMAINCreateDate As System.Nullable(Of Date)
    Private _SYSDOMAINCREATEUSERID As System.Nullable(Of System.Guid)
    Private _SYSDOMAINDOMAINID As System.Nullable(Of Byte)

    ''' <summary>
    ''' The constructor only runs the Object base constructor, so all three fields start without a
    ''' value until LINQ to SQL or the caller sets them.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub


    ''' <summary>
    ''' This mapping matches the create-date mapping of JALTAREX_SYSDATATYPEResult except for the
    ''' "SYSDOMAIN" prefix in Name and Storage.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSDOMAIN Create Date", Storage:="_SYSDOMAINCreateDate", DbType:="DateTime")> _
    Public Property SYSDOMAINCreateDate() As System.Nullable(Of Date)
        Get
            Return Me._SYSDOMAINCreateDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If Not Me._SYSDOMAINCreateDate.Equals(value) Then
                Me._SYSDOMAINCreateDate = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSDOMAIN CREATEUSERID", Storage:="_SYSDOMAINCREATEUSERID", DbType:="UniqueIdentifier")> _
    Public Property SYSDOMAINCREATEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYSDOMAINCREATEUSERID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If Not Me._SYSDOMAINCREATEUSERID.Equals(value) Then
                Me._SYSDOMAINCREATEUSERID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The domain id is TinyInt/Byte, so at most 256 distinct non-Nothing ids fit in this field.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSDOMAIN DOMAINID", Storage:="_SYSDOMAINDOMAINID", DbType:="TinyInt")> _
    Public Property SYSDOMAINDOMAINID() As System.Nullable(Of Byte)
        Get
            Return Me._SYSDOMAINDOMAINID
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            ' Nothing and 0 compare as different, so setting 0 on a new instance stores it.
            If Not Me._SYSDOMAINDOMAINID.Equals(value) Then
                Me._SYSDOMAINDOMAINID = value
            End If
        End Set
    End Property
End Class
