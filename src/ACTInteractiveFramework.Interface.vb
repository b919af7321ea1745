''' <summary>
''' Maps five SQL Server tables in the dbo schema to plain classes that LINQ to SQL can fill from
''' query results. Each class pairs private backing fields with public properties, and each
''' ColumnAttribute names its field through Storage, so LINQ to SQL writes the field directly when
''' it reads a row, and the setters run only when other code assigns a value. No column is marked
''' IsPrimaryKey, and LINQ to SQL treats a mapped table without a primary key as read-only for
''' SubmitChanges. The setters compare only for equality, so the lengths and NOT NULL rules in each
''' DbType are enforced by the database alone.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.ACT_DATABASE_CONFIG")>  _
Public Class ACT_DATABASE_CONFIG
    
    ''' <summary>
    ''' Backing field for SECTION; through the Storage setting a value loaded from the database
    ''' lands here without passing through the setter.
    ''' </summary>
    Private _SECTION As String
    
    Private _NAME As String
    
    Private _DISPLAYNAME As String
    
    Private _CONFIGVALUE As String
    
    Private _DESCRIPTION As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' SECTION is the only column of this class declared NOT NULL with CanBeNull false, but the
    ''' setter itself still accepts Nothing, so that rule lives only in the mapping.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECTION", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
    Public Property SECTION() As String
        Get
            Return Me._SECTION
        End Get
        Set
            ' The shared String.Equals is null-safe and ordinal, so Nothing equals Nothing,
            ' Nothing differs from "", and "Abc" differs from "abc". A change of letter case alone
            ' is therefore still stored. The branch only skips assigning an equal value, so the
            ' property returns the same result either way.
            If (String.Equals(Me._SECTION, value) = false) Then
                Me._SECTION = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(72)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DISPLAYNAME", DbType:="NVarChar(3000)")>  _
    Public Property DISPLAYNAME() As String
        Get
            Return Me._DISPLAYNAME
        End Get
        Set
            If (String.Equals(Me._DISPLAYNAME, value) = false) Then
                Me._DISPLAYNAME = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The setter enforces no length; the 4000-character bound on CONFIGVALUE comes only from the
    ''' column type, the widest in this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONFIGVALUE", DbType:="NVarChar(4000)")>  _
    Public Property CONFIGVALUE() As String
        Get
            Return Me._CONFIGVALUE
        End Get
        Set
            If (String.Equals(Me._CONFIGVALUE, value) = false) Then
                Me._CONFIGVALUE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(1024)")>  _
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
End Class

''' <summary>
''' Holds a referencing table, column and column GUID beside a referenced table, column and column
''' GUID, plus two constraint names and a SmallInt ORDINAL, all declared NOT NULL.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.ACT_FOREIGN_KEYS")>  _
Public Class ACT_FOREIGN_KEYS
    
    Private _FK_TABLE_NAME As String
    
    Private _FK_COLUMN_NAME As String
    
    ''' <summary>
    ''' Guid is a value type, so this field cannot hold Nothing, which matches the NOT NULL column;
    ''' a new instance keeps the default Guid until a value is assigned.
    ''' </summary>
    Private _FK_COLUMN_GUID As System.Guid
    
    Private _ORDINAL As Short
    
    Private _FK_NAME As String
    
    Private _PK_TABLE_NAME As String
    
    Private _PK_COLUMN_NAME As String
    
    Private _PK_COLUMN_GUID As System.Guid
    
    Private _PK_NAME As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FK_TABLE_NAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property FK_TABLE_NAME() As String
        Get
            Return Me._FK_TABLE_NAME
        End Get
        Set
            If (String.Equals(Me._FK_TABLE_NAME, value) = false) Then
                Me._FK_TABLE_NAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FK_COLUMN_NAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property FK_COLUMN_NAME() As String
        Get
            Return Me._FK_COLUMN_NAME
        End Get
        Set
            If (String.Equals(Me._FK_COLUMN_NAME, value) = false) Then
                Me._FK_COLUMN_NAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FK_COLUMN_GUID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property FK_COLUMN_GUID() As System.Guid
        Get
            Return Me._FK_COLUMN_GUID
        End Get
        Set
            ' The = operator on Guid compares values, not references, so assigning a Guid parsed
            ' from the same text as the current one counts as no change.
            If ((Me._FK_COLUMN_GUID = value)  _
                        = false) Then
                Me._FK_COLUMN_GUID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Short spans -32768 to 32767, the same range as SQL Server SmallInt, so every stored ORDINAL
    ''' fits; converting an Integer such as 40000 to Short throws OverflowException in Visual Basic.
    ''' </summary>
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
    
    ''' <summary>
    ''' FK_NAME and PK_NAME are independent strings; nothing in this class links PK_NAME to the
    ''' PK_NAME of ACT_PRIMARY_KEYS, so any such join has to be written in the query.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FK_NAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property FK_NAME() As String
        Get
            Return Me._FK_NAME
        End Get
        Set
            If (String.Equals(Me._FK_NAME, value) = false) Then
                Me._FK_NAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PK_TABLE_NAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property PK_TABLE_NAME() As String
        Get
            Return Me._PK_TABLE_NAME
        End Get
        Set
            If (String.Equals(Me._PK_TABLE_NAME, value) = false) Then
                Me._PK_TABLE_NAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PK_COLUMN_NAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property PK_COLUMN_NAME() As String
        Get
            Return Me._PK_COLUMN_NAME
        End Get
        Set
            If (String.Equals(Me._PK_COLUMN_NAME, value) = false) Then
                Me._PK_COLUMN_NAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PK_COLUMN_GUID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property PK_COLUMN_GUID() As System.Guid
        Get
            Return Me._PK_COLUMN_GUID
        End Get
        Set
            If ((Me._PK_COLUMN_GUID = value)  _
                        = false) Then
                Me._PK_COLUMN_GUID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PK_NAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property PK_NAME() As String
        Get
            Return Me._PK_NAME
        End Get
        Set
            If (String.Equals(Me._PK_NAME, value) = false) Then
                Me._PK_NAME = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' STRINGKEY may be null while STRINGVALUE may not, and no key column is declared. Finding a value
''' means filtering on STRINGKEY in a query, and this class does nothing to prevent two rows with
''' the same key.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.ACT_LOCALSTRING")>  _
Public Class ACT_LOCALSTRING
    
    Private _STRINGKEY As String
    
    Private _STRINGVALUE As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STRINGKEY", DbType:="NVarChar(128)")>  _
    Public Property STRINGKEY() As String
        Get
            Return Me._STRINGKEY
        End Get
        Set
            If (String.Equals(Me._STRINGKEY, value) = false) Then
                Me._STRINGKEY = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Up to 3000 characters and NOT NULL, while the key above may be null, so a row can carry text
    ''' with no key.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STRINGVALUE", DbType:="NVarChar(3000) NOT NULL", CanBeNull:=false)>  _
    Public Property STRINGVALUE() As String
        Get
            Return Me._STRINGVALUE
        End Get
        Set
            If (String.Equals(Me._STRINGVALUE, value) = false) Then
                Me._STRINGVALUE = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Same column shape as the referencing side of ACT_FOREIGN_KEYS: table, column, column GUID,
''' SmallInt ORDINAL and constraint name, all NOT NULL.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.ACT_PRIMARY_KEYS")>  _
Public Class ACT_PRIMARY_KEYS
    
    Private _TABLE_NAME As String
    
    Private _COLUMN_NAME As String
    
    Private _COLUMN_GUID As System.Guid
    
    Private _ORDINAL As Short
    
    Private _PK_NAME As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLE_NAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property TABLE_NAME() As String
        Get
            Return Me._TABLE_NAME
        End Get
        Set
            If (String.Equals(Me._TABLE_NAME, value) = false) Then
                Me._TABLE_NAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMN_NAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property COLUMN_NAME() As String
        Get
            Return Me._COLUMN_NAME
        End Get
        Set
            If (String.Equals(Me._COLUMN_NAME, value) = false) Then
                Me._COLUMN_NAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMN_GUID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property COLUMN_GUID() As System.Guid
        Get
            Return Me._COLUMN_GUID
        End Get
        Set
            If ((Me._COLUMN_GUID = value)  _
                        = false) Then
                Me._COLUMN_GUID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORDINAL", DbType:="SmallInt NOT NULL")>  _
    Public Property ORDINAL() As Short
        Get
            Return Me._ORDINAL
        End Get
        Set
            ' Short is compared by value: replacing an ORDINAL of 2 with 2 skips the assignment,
            ' while replacing 2 with 3 stores 3.
            If ((Me._ORDINAL = value)  _
                        = false) Then
                Me._ORDINAL = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PK_NAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property PK_NAME() As String
        Get
            Return Me._PK_NAME
        End Get
        Set
            If (String.Equals(Me._PK_NAME, value) = false) Then
                Me._PK_NAME = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Pairs two required view names, PROVIDER_VIEWNAME and VIEWNAME, with a required ISDISPLAYED bit
''' and optional display text and description.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.ACT_TABLES")>  _
Public Class ACT_TABLES
    
    Private _PROVIDER_VIEWNAME As String
    
    Private _VIEWNAME As String
    
    Private _ISDISPLAYED As Boolean
    
    Private _DISPLAYNAME As String
    
    Private _DESCRIPTION As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PROVIDER_VIEWNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property PROVIDER_VIEWNAME() As String
        Get
            Return Me._PROVIDER_VIEWNAME
        End Get
        Set
            If (String.Equals(Me._PROVIDER_VIEWNAME, value) = false) Then
                Me._PROVIDER_VIEWNAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VIEWNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property VIEWNAME() As String
        Get
            Return Me._VIEWNAME
        End Get
        Set
            If (String.Equals(Me._VIEWNAME, value) = false) Then
                Me._VIEWNAME = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Boolean maps to a Bit NOT NULL column, so a stored 1 reads as True and 0 as False; a new
    ''' instance starts as False.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISDISPLAYED", DbType:="Bit NOT NULL")>  _
    Public Property ISDISPLAYED() As Boolean
        Get
            Return Me._ISDISPLAYED
        End Get
        Set
            ' For a Boolean the check reduces to assigning only when the value flips, for example
            ' True over False.
            If ((Me._ISDISPLAYED = value)  _
                        = false) Then
                Me._ISDISPLAYED = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This DISPLAYNAME allows 64 characters, against 3000 for the DISPLAYNAME of
    ''' ACT_DATABASE_CONFIG, so text copied from that class can exceed this column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DISPLAYNAME", DbType:="NVarChar(64)")>  _
    Public Property DISPLAYNAME() As String
        Get
            Return Me._DISPLAYNAME
        End Get
        Set
            If (String.Equals(Me._DISPLAYNAME, value) = false) Then
                Me._DISPLAYNAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(1024)")>  _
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
End Class
