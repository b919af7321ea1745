''' <summary>
''' Maps six SQL Server tables under dbo onto flat LINQ to SQL entity classes, one class per table,
''' with each column bound through ColumnAttribute to the private backing field named in Storage.
''' When a DataContext reads rows, it builds each object with the parameterless constructor and
''' writes column values straight into those fields, so the property setters run only when other
''' code assigns values. Each setter stores a value only if it differs from the current one and
''' raises no change notification. No class shares state with another or declares associations, so
''' matching ids such as SYNCSETID in different classes are linked only by queries. No column is
''' marked IsPrimaryKey, so LINQ to SQL can query these classes but will not insert, update or
''' delete them through SubmitChanges.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.SYNC_LOG_EXCEPTION")>  _
Public Class SYNC_LOG_EXCEPTION
    
    ''' <summary>
    ''' Holds the Int column value exactly as read; an object built with New starts at 0 here until
    ''' a row fills it.
    ''' </summary>
    Private _ROWEXCEPTIONID As Integer
    
    Private _ACTION_CODE As String
    
    ''' <summary>
    ''' Date defaults to its minimum value, which lies below the lowest value SQL Server's DateTime
    ''' type can hold, so an unfilled instance has a date the column could not store.
    ''' </summary>
    Private _ACTION_DATE As Date
    
    ''' <summary>
    ''' Nullable so that a NULL DB_ERROR_NUM column stays distinct from an error number of 0.
    ''' </summary>
    Private _DB_ERROR_NUM As System.Nullable(Of Integer)
    
    Private _DETAILS As String
    
    Private _REF_ROW_EXCEPTIONID As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' The one row id that is always present; the two fields that follow are Nullable and may be
    ''' empty.
    ''' </summary>
    Private _ROWID1 As System.Guid
    
    Private _ROWID2 As System.Nullable(Of System.Guid)
    
    Private _ROWID3 As System.Nullable(Of System.Guid)
    
    Private _SESSIONID As Integer
    
    Private _STATUSNUM As Byte
    
    Private _SYNCDBMAPID As Short
    
    Private _SYNCROWID As System.Nullable(Of Integer)
    
    Private _TABLELUID As Short
    
    Private _TABLE_NAME As String
    
    Private _TABLE_DISPLAY As String
    
    Private _ENTITY_NAME As String
    
    Private _ENTITY_DISPLAY As String
    
    ''' <summary>
    ''' LINQ to SQL needs this parameterless constructor to create one instance per row; every field
    ''' keeps its type default here, such as 0, Guid.Empty, Nothing or an empty Nullable, until the
    ''' row's values are written in.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Plain Int NOT NULL column without IsPrimaryKey, so LINQ to SQL treats it as ordinary data
    ''' rather than as the row's identity.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWEXCEPTIONID", DbType:="Int NOT NULL")>  _
    Public Property ROWEXCEPTIONID() As Integer
        Get
            Return Me._ROWEXCEPTIONID
        End Get
        Set
            ' Skips the write when the new number equals the stored one; since no event fires
            ' either way, the check only avoids a redundant assignment.
            If ((Me._ROWEXCEPTIONID = value)  _
                        = false) Then
                Me._ROWEXCEPTIONID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Char(2) is fixed width, so SQL Server pads a one-character code with a trailing space and
    ''' the property returns two characters; compare with the code trimmed or padded to match.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTION_CODE", DbType:="Char(2) NOT NULL", CanBeNull:=false)>  _
    Public Property ACTION_CODE() As String
        Get
            Return Me._ACTION_CODE
        End Get
        Set
            ' Static String.Equals is ordinal and case-sensitive and accepts Nothing on either
            ' side: Nothing against Nothing counts as equal and is skipped, while "ab" against
            ' "AB" differs and is stored.
            If (String.Equals(Me._ACTION_CODE, value) = false) Then
                Me._ACTION_CODE = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' SQL DateTime keeps time only to about a three-hundredth of a second, so a value written with
    ''' finer precision can read back slightly different.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTION_DATE", DbType:="DateTime NOT NULL")>  _
    Public Property ACTION_DATE() As Date
        Get
            Return Me._ACTION_DATE
        End Get
        Set
            ' The Date = operator compares ticks and ignores Kind, so assigning the same instant
            ' tagged Utc over a Local value is skipped and the old Kind stays.
            If ((Me._ACTION_DATE = value)  _
                        = false) Then
                Me._ACTION_DATE = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' An Int column without NOT NULL maps to Nullable(Of Integer); check HasValue before Value,
    ''' since Value on an empty Nullable throws InvalidOperationException.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DB_ERROR_NUM", DbType:="Int")>  _
    Public Property DB_ERROR_NUM() As System.Nullable(Of Integer)
        Get
            Return Me._DB_ERROR_NUM
        End Get
        Set
            ' Nullable Equals treats two empty values as equal, so assigning Nothing to an empty
            ' field is skipped, while empty against 0 differs and 0 is stored.
            If (Me._DB_ERROR_NUM.Equals(value) = false) Then
                Me._DB_ERROR_NUM = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The 1000-character limit lives only in the DbType; the property accepts a string of any
    ''' length.
    ''' </summary>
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
    
    ''' <summary>
    ''' Same Int type as ROWEXCEPTIONID, but no AssociationAttribute joins the two, so matching them
    ''' takes an explicit query.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REF_ROW_EXCEPTIONID", DbType:="Int")>  _
    Public Property REF_ROW_EXCEPTIONID() As System.Nullable(Of Integer)
        Get
            Return Me._REF_ROW_EXCEPTIONID
        End Get
        Set
            If (Me._REF_ROW_EXCEPTIONID.Equals(value) = false) Then
                Me._REF_ROW_EXCEPTIONID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' UniqueIdentifier NOT NULL maps to a non-nullable Guid, so a row read from the table always
    ''' supplies this id, while ROWID2 and ROWID3 may be NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID1", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property ROWID1() As System.Guid
        Get
            Return Me._ROWID1
        End Get
        Set
            ' Guid = compares all sixteen bytes by value, so an equal Guid obtained from another
            ' source counts as unchanged.
            If ((Me._ROWID1 = value)  _
                        = false) Then
                Me._ROWID1 = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' A NULL ROWID2 reads as a Nullable(Of Guid) with HasValue False, which differs from
    ''' Guid.Empty.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID2", DbType:="UniqueIdentifier")>  _
    Public Property ROWID2() As System.Nullable(Of System.Guid)
        Get
            Return Me._ROWID2
        End Get
        Set
            ' Nullable Equals compares the inner Guids when both sides have values and treats two
            ' empty values as equal.
            If (Me._ROWID2.Equals(value) = false) Then
                Me._ROWID2 = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Mapped like ROWID2; the three row id properties are independent, and nothing here checks
    ''' that ROWID3 is set only when ROWID2 is.
    ''' </summary>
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
    
    ''' <summary>
    ''' Int NOT NULL matches Integer's full signed 32-bit range, so any Integer value fits the
    ''' column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SESSIONID", DbType:="Int NOT NULL")>  _
    Public Property SESSIONID() As Integer
        Get
            Return Me._SESSIONID
        End Get
        Set
            If ((Me._SESSIONID = value)  _
                        = false) Then
                Me._SESSIONID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TinyInt and Byte both cover 0 to 255; a caller converting a larger number, such as
    ''' CByte(300), gets an OverflowException before the setter is reached.
    ''' </summary>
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
    
    ''' <summary>
    ''' SmallInt maps to Short, whose range is -32768 to 32767.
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
    
    ''' <summary>
    ''' Nullable here, whereas SYNC_LOG_FILE and SYNC_LOG_UPDATE declare SYNCROWID as Int NOT NULL;
    ''' code that moves ids between these classes has to handle the empty case.
    ''' </summary>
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
    
    ''' <summary>
    ''' Stored beside TABLE_NAME and TABLE_DISPLAY, with nothing in this class keeping the three
    ''' consistent; each simply holds what the row supplied.
    ''' </summary>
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
    ''' CanBeNull false tells LINQ to SQL the column is never NULL, but the String property itself
    ''' still accepts Nothing, and the 32-character limit is not checked here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLE_NAME", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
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
    
    ''' <summary>
    ''' Allows twice the length of TABLE_NAME, 64 against 32 characters, so a display text may be
    ''' longer than the name it sits beside.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLE_DISPLAY", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property TABLE_DISPLAY() As String
        Get
            Return Me._TABLE_DISPLAY
        End Get
        Set
            If (String.Equals(Me._TABLE_DISPLAY, value) = false) Then
                Me._TABLE_DISPLAY = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Without NOT NULL or CanBeNull false, LINQ to SQL treats this column as nullable, and a NULL
    ''' reads as Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITY_NAME", DbType:="NVarChar(64)")>  _
    Public Property ENTITY_NAME() As String
        Get
            Return Me._ENTITY_NAME
        End Get
        Set
            If (String.Equals(Me._ENTITY_NAME, value) = false) Then
                Me._ENTITY_NAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITY_DISPLAY", DbType:="NVarChar(64)")>  _
    Public Property ENTITY_DISPLAY() As String
        Get
            Return Me._ENTITY_DISPLAY
        End Get
        Set
            ' Nothing and an empty string differ under String.Equals, so switching between them is
            ' stored rather than skipped.
            If (String.Equals(Me._ENTITY_DISPLAY, value) = false) Then
                Me._ENTITY_DISPLAY = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Maps dbo.SYNC_LOG_FILE rows: a file name, an optional path, a folder number, an optional Guid
''' and hash text, an action code and two dates. Unlike the exception and update classes, it carries
''' no table or entity display names.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.SYNC_LOG_FILE")>  _
Public Class SYNC_LOG_FILE
    
    Private _SYNCROWID As Integer
    
    Private _ACTION_DATE As Date
    
    Private _ACTIONCODE As String
    
    ''' <summary>
    ''' _APPLY_DATE and _ACTION_DATE are separate non-nullable Date fields, and nothing here orders
    ''' one before the other.
    ''' </summary>
    Private _APPLY_DATE As Date
    
    Private _FILEHASH As String
    
    Private _FILEID As System.Nullable(Of System.Guid)
    
    Private _FILENAME As String
    
    Private _FOLDERID As Byte
    
    Private _ORIGIN_SYNCDBID As Short
    
    Private _PATH As String
    
    Private _EXTENSIONS As String
    
    ''' <summary>
    ''' Builds an empty instance for LINQ to SQL to fill; FOLDERID and ORIGIN_SYNCDBID start at 0
    ''' and FILEID with no value.
    ''' </summary>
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
    
    ''' <summary>
    ''' DateTime NOT NULL maps to Date rather than Nullable(Of Date), so a row always supplies a
    ''' value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTION_DATE", DbType:="DateTime NOT NULL")>  _
    Public Property ACTION_DATE() As Date
        Get
            Return Me._ACTION_DATE
        End Get
        Set
            If ((Me._ACTION_DATE = value)  _
                        = false) Then
                Me._ACTION_DATE = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NVarChar(2) is variable width, so unlike the Char(2) ACTION_CODE in SYNC_LOG_EXCEPTION, a
    ''' one-character code reads back without padding; compare the two trimmed.
    ''' </summary>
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
    
    ''' <summary>
    ''' Set independently of ACTION_DATE; the class derives neither date from the other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_APPLY_DATE", DbType:="DateTime NOT NULL")>  _
    Public Property APPLY_DATE() As Date
        Get
            Return Me._APPLY_DATE
        End Get
        Set
            If ((Me._APPLY_DATE = value)  _
                        = false) Then
                Me._APPLY_DATE = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Char(34) is fixed width, so any shorter value reads back padded with spaces to 34
    ''' characters; the column is nullable, so a missing hash reads as Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FILEHASH", DbType:="Char(34)")>  _
    Public Property FILEHASH() As String
        Get
            Return Me._FILEHASH
        End Get
        Set
            ' The comparison is exact, so a padded value read back and the same text unpadded
            ' count as different, and the assignment is stored.
            If (String.Equals(Me._FILEHASH, value) = false) Then
                Me._FILEHASH = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Guid, so a file row can exist without this id; test HasValue before using it as a
    ''' lookup key.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FILEID", DbType:="UniqueIdentifier")>  _
    Public Property FILEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._FILEID
        End Get
        Set
            If (Me._FILEID.Equals(value) = false) Then
                Me._FILEID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Allows 512 characters while PATH allows 256, so a file name may be longer than the path
    ''' stored with it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FILENAME", DbType:="NVarChar(512) NOT NULL", CanBeNull:=false)>  _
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
    
    ''' <summary>
    ''' TinyInt NOT NULL mapped to Byte, so the folder number is limited to 0 through 255.
    ''' </summary>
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
    
    ''' <summary>
    ''' SmallInt NOT NULL mapped to Short, the same type as ORIGIN_SYNCDBID in SYNC_LOG_UPDATE.
    ''' </summary>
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
    
    ''' <summary>
    ''' Nullable, so a row may carry a file name with no path; the class never combines PATH and
    ''' FILENAME.
    ''' </summary>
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
    
    ''' <summary>
    ''' Held as one string of up to 1024 characters; the class does no splitting or parsing of its
    ''' content.
    ''' </summary>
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

''' <summary>
''' Maps dbo.SYNC_LOG_UPDATE as one flat record that combines row ids, table, column and user
''' details with their display texts; each property reads one column of the same row, and no nested
''' objects are loaded.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.SYNC_LOG_UPDATE")>  _
Public Class SYNC_LOG_UPDATE
    
    Private _SYNCROWID As Integer
    
    Private _ROWID1 As System.Guid
    
    Private _ROWID2 As System.Nullable(Of System.Guid)
    
    Private _ROWID3 As System.Nullable(Of System.Guid)
    
    Private _TABLELUID As Short
    
    ''' <summary>
    ''' A second non-nullable Int beside SYNCROWID; the two are separate columns, and the class
    ''' neither derives nor checks one from the other.
    ''' </summary>
    Private _UPDATECOLUMN_SYNCROWID As Integer
    
    Private _COLUMNLUID As Short
    
    Private _ACTION_DATE As Date
    
    ''' <summary>
    ''' The only Nullable(Of Short) field here, so a NULL SmallInt reads as an empty value rather
    ''' than 0.
    ''' </summary>
    Private _ACCESSORLUID As System.Nullable(Of Short)
    
    Private _APPLY_DATE As Date
    
    ''' <summary>
    ''' Nullable text of up to 500 characters; the class holds it as given and does no type
    ''' conversion.
    ''' </summary>
    Private _COLUMNVALUE As String
    
    Private _ORIGIN_SYNCDBID As Short
    
    Private _TABLE_NAME As String
    
    Private _TABLE_DISPLAY As String
    
    Private _ENTITY_NAME As String
    
    Private _ENTITY_DISPLAY As String
    
    ''' <summary>
    ''' Non-nullable Guid stored alongside the Short COLUMNLUID; each is filled from its own column,
    ''' and neither is computed from the other.
    ''' </summary>
    Private _COLUMNID As System.Guid
    
    Private _COLUMN_NAME As String
    
    Private _COLUMN_DISPLAY As String
    
    ''' <summary>
    ''' USERID and USER_NAME are both nullable and independent, so a row may carry a name without an
    ''' id or the reverse.
    ''' </summary>
    Private _USERID As System.Nullable(Of System.Guid)
    
    Private _USER_NAME As String
    
    ''' <summary>
    ''' Parameterless constructor that LINQ to SQL calls per row; COLUMNID and ROWID1 start as
    ''' Guid.Empty until filled.
    ''' </summary>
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
    
    ''' <summary>
    ''' Non-nullable like ROWID1 in SYNC_LOG_EXCEPTION, with ROWID2 and ROWID3 nullable in the same
    ''' pattern.
    ''' </summary>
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UPDATECOLUMN_SYNCROWID", DbType:="Int NOT NULL")>  _
    Public Property UPDATECOLUMN_SYNCROWID() As Integer
        Get
            Return Me._UPDATECOLUMN_SYNCROWID
        End Get
        Set
            If ((Me._UPDATECOLUMN_SYNCROWID = value)  _
                        = false) Then
                Me._UPDATECOLUMN_SYNCROWID = value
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTION_DATE", DbType:="DateTime NOT NULL")>  _
    Public Property ACTION_DATE() As Date
        Get
            Return Me._ACTION_DATE
        End Get
        Set
            If ((Me._ACTION_DATE = value)  _
                        = false) Then
                Me._ACTION_DATE = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable(Of Short).Equals compares the inner values when both are set, so setting 5 over 5
    ''' is skipped, while 5 over an empty value is stored.
    ''' </summary>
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
    
    ''' <summary>
    ''' Non-nullable here, unlike SUBSCRIBE_DATE and EDIT_DATE elsewhere in this file, so a default
    ''' Date means the object was never filled rather than that the column was NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_APPLY_DATE", DbType:="DateTime NOT NULL")>  _
    Public Property APPLY_DATE() As Date
        Get
            Return Me._APPLY_DATE
        End Get
        Set
            If ((Me._APPLY_DATE = value)  _
                        = false) Then
                Me._APPLY_DATE = value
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLE_NAME", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLE_DISPLAY", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property TABLE_DISPLAY() As String
        Get
            Return Me._TABLE_DISPLAY
        End Get
        Set
            If (String.Equals(Me._TABLE_DISPLAY, value) = false) Then
                Me._TABLE_DISPLAY = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITY_NAME", DbType:="NVarChar(64)")>  _
    Public Property ENTITY_NAME() As String
        Get
            Return Me._ENTITY_NAME
        End Get
        Set
            If (String.Equals(Me._ENTITY_NAME, value) = false) Then
                Me._ENTITY_NAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITY_DISPLAY", DbType:="NVarChar(64)")>  _
    Public Property ENTITY_DISPLAY() As String
        Get
            Return Me._ENTITY_DISPLAY
        End Get
        Set
            If (String.Equals(Me._ENTITY_DISPLAY, value) = false) Then
                Me._ENTITY_DISPLAY = value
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
    
    ''' <summary>
    ''' COLUMN_NAME allows 64 characters and COLUMN_DISPLAY 192, three times as many.
    ''' </summary>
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMN_DISPLAY", DbType:="NVarChar(192) NOT NULL", CanBeNull:=false)>  _
    Public Property COLUMN_DISPLAY() As String
        Get
            Return Me._COLUMN_DISPLAY
        End Get
        Set
            If (String.Equals(Me._COLUMN_DISPLAY, value) = false) Then
                Me._COLUMN_DISPLAY = value
            End If
        End Set
    End Property
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USER_NAME", DbType:="NVarChar(128)")>  _
    Public Property USER_NAME() As String
        Get
            Return Me._USER_NAME
        End Get
        Set
            If (String.Equals(Me._USER_NAME, value) = false) Then
                Me._USER_NAME = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Maps dbo.SYNC_SUBSCRIPTION, pairing a SYNCSETID with a CONTACTID, both non-nullable Guids, with
''' optional subscriber and date fields and two byte-sized numbers. No key or association is
''' declared, so linking to SYNCSET goes through SYNCSETID in a query.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.SYNC_SUBSCRIPTION")>  _
Public Class SYNC_SUBSCRIPTION
    
    Private _SYNCSETID As System.Guid
    
    Private _CONTACTID As System.Guid
    
    ''' <summary>
    ''' _SUBSCRIBE_BY_DBGUID and _SUBSCRIBE_BY_USERID are both Nullable, so either, both or neither
    ''' may be set; nothing here makes them exclusive.
    ''' </summary>
    Private _SUBSCRIBE_BY_DBGUID As System.Nullable(Of System.Guid)
    
    Private _SUBSCRIBE_BY_USERID As System.Nullable(Of System.Guid)
    
    ''' <summary>
    ''' The one nullable date in the log and subscription classes, so a NULL column reads as no
    ''' value rather than Date's default.
    ''' </summary>
    Private _SUBSCRIBE_DATE As System.Nullable(Of Date)
    
    Private _SUBSCRIBE_SOURCENUM As Byte
    
    Private _SUBSCRIBE_STATUSNUM As Byte
    
    ''' <summary>
    ''' SUBSCRIBE_SOURCENUM and SUBSCRIBE_STATUSNUM start at 0 until LINQ to SQL writes the row's
    ''' values.
    ''' </summary>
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property CONTACTID() As System.Guid
        Get
            Return Me._CONTACTID
        End Get
        Set
            If ((Me._CONTACTID = value)  _
                        = false) Then
                Me._CONTACTID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SUBSCRIBE_BY_DBGUID", DbType:="UniqueIdentifier")>  _
    Public Property SUBSCRIBE_BY_DBGUID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SUBSCRIBE_BY_DBGUID
        End Get
        Set
            If (Me._SUBSCRIBE_BY_DBGUID.Equals(value) = false) Then
                Me._SUBSCRIBE_BY_DBGUID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SUBSCRIBE_BY_USERID", DbType:="UniqueIdentifier")>  _
    Public Property SUBSCRIBE_BY_USERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SUBSCRIBE_BY_USERID
        End Get
        Set
            If (Me._SUBSCRIBE_BY_USERID.Equals(value) = false) Then
                Me._SUBSCRIBE_BY_USERID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SUBSCRIBE_DATE", DbType:="DateTime")>  _
    Public Property SUBSCRIBE_DATE() As System.Nullable(Of Date)
        Get
            Return Me._SUBSCRIBE_DATE
        End Get
        Set
            ' Nullable(Of Date).Equals defers to Date equality, which compares ticks only, so a
            ' value differing only in Kind is skipped.
            If (Me._SUBSCRIBE_DATE.Equals(value) = false) Then
                Me._SUBSCRIBE_DATE = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TinyInt NOT NULL read as Byte; the class does not restrict which of the 256 values occur.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SUBSCRIBE_SOURCENUM", DbType:="TinyInt NOT NULL")>  _
    Public Property SUBSCRIBE_SOURCENUM() As Byte
        Get
            Return Me._SUBSCRIBE_SOURCENUM
        End Get
        Set
            If ((Me._SUBSCRIBE_SOURCENUM = value)  _
                        = false) Then
                Me._SUBSCRIBE_SOURCENUM = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Second byte-sized number, set independently of SUBSCRIBE_SOURCENUM.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SUBSCRIBE_STATUSNUM", DbType:="TinyInt NOT NULL")>  _
    Public Property SUBSCRIBE_STATUSNUM() As Byte
        Get
            Return Me._SUBSCRIBE_STATUSNUM
        End Get
        Set
            If ((Me._SUBSCRIBE_STATUSNUM = value)  _
                        = false) Then
                Me._SUBSCRIBE_STATUSNUM = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Maps dbo.SYNCSET, with creation fields that are always present, edit and manager fields that may
''' be NULL, a Boolean flag, and both a numeric and a text type column.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.SYNCSET")>  _
Public Class SYNCSET
    
    Private _SYNCSETID As System.Guid
    
    Private _CREATE_DATE As Date
    
    Private _CREATEUSERID As System.Guid
    
    Private _DESCRIPTION As String
    
    Private _EDIT_DATE As System.Nullable(Of Date)
    
    ''' <summary>
    ''' _EDITUSERID and _EDIT_DATE are nullable while _CREATEUSERID and _CREATE_DATE are not; the
    ''' class does not require both edit fields to be set together.
    ''' </summary>
    Private _EDITUSERID As System.Nullable(Of System.Guid)
    
    Private _IS_ALL_USER_SYNCSET As Boolean
    
    Private _LAST_EDITED_BY As String
    
    Private _MANAGEUSERID As System.Nullable(Of System.Guid)
    
    Private _NAME As String
    
    Private _RECORD_CREATOR As String
    
    Private _RECORD_MANAGER As String
    
    Private _TYPENUM As Byte
    
    Private _SYNCSET_TYPE As String
    
    ''' <summary>
    ''' Leaves IS_ALL_USER_SYNCSET False and TYPENUM 0 until LINQ to SQL writes the row's values.
    ''' </summary>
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime NOT NULL")>  _
    Public Property CREATE_DATE() As Date
        Get
            Return Me._CREATE_DATE
        End Get
        Set
            If ((Me._CREATE_DATE = value)  _
                        = false) Then
                Me._CREATE_DATE = value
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
    ''' Optional text of up to 256 characters; a NULL reads as Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(256)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDIT_DATE", DbType:="DateTime")>  _
    Public Property EDIT_DATE() As System.Nullable(Of Date)
        Get
            Return Me._EDIT_DATE
        End Get
        Set
            If (Me._EDIT_DATE.Equals(value) = false) Then
                Me._EDIT_DATE = value
            End If
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' Bit NOT NULL maps to Boolean, so a stored 1 reads as True and 0 as False, and the column
    ''' never yields an empty value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_ALL_USER_SYNCSET", DbType:="Bit NOT NULL")>  _
    Public Property IS_ALL_USER_SYNCSET() As Boolean
        Get
            Return Me._IS_ALL_USER_SYNCSET
        End Get
        Set
            If ((Me._IS_ALL_USER_SYNCSET = value)  _
                        = false) Then
                Me._IS_ALL_USER_SYNCSET = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' LAST_EDITED_BY is text held apart from EDITUSERID; nothing here keeps the name and the id in
    ''' step.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_EDITED_BY", DbType:="NVarChar(128)")>  _
    Public Property LAST_EDITED_BY() As String
        Get
            Return Me._LAST_EDITED_BY
        End Get
        Set
            If (String.Equals(Me._LAST_EDITED_BY, value) = false) Then
                Me._LAST_EDITED_BY = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MANAGEUSERID", DbType:="UniqueIdentifier")>  _
    Public Property MANAGEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._MANAGEUSERID
        End Get
        Set
            If (Me._MANAGEUSERID.Equals(value) = false) Then
                Me._MANAGEUSERID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NAME allows 312 characters, the same limit as SYNCSET_TYPE.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(312) NOT NULL", CanBeNull:=false)>  _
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
    ''' RECORD_CREATOR is NOT NULL text while RECORD_MANAGER may be NULL, matching CREATEUSERID
    ''' being required and MANAGEUSERID optional.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORD_CREATOR", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)>  _
    Public Property RECORD_CREATOR() As String
        Get
            Return Me._RECORD_CREATOR
        End Get
        Set
            If (String.Equals(Me._RECORD_CREATOR, value) = false) Then
                Me._RECORD_CREATOR = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORD_MANAGER", DbType:="NVarChar(128)")>  _
    Public Property RECORD_MANAGER() As String
        Get
            Return Me._RECORD_MANAGER
        End Get
        Set
            If (String.Equals(Me._RECORD_MANAGER, value) = false) Then
                Me._RECORD_MANAGER = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' TYPENUM and SYNCSET_TYPE are separate columns, and setting one leaves the other unchanged.
    ''' </summary>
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCSET_TYPE", DbType:="NVarChar(312) NOT NULL", CanBeNull:=false)>  _
    Public Property SYNCSET_TYPE() As String
        Get
            Return Me._SYNCSET_TYPE
        End Get
        Set
            If (String.Equals(Me._SYNCSET_TYPE, value) = false) Then
                Me._SYNCSET_TYPE = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Maps dbo.SYNCSET_ACCESSOR, pairing a SYNCSETID with an ACCESSORID, together with a creation
''' date, a creator id and a creator name. With no key and no association, finding the rows for one
''' SYNCSETID means filtering on it in a query.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.SYNCSET_ACCESSOR")>  _
Public Class SYNCSET_ACCESSOR
    
    Private _SYNCSETID As System.Guid
    
    Private _ACCESSORID As System.Guid
    
    Private _CREATE_DATE As Date
    
    Private _CREATEUSERID As System.Guid
    
    Private _RECORD_CREATOR As String
    
    ''' <summary>
    ''' New sets nothing itself, so both Guid fields start as Guid.Empty and CREATE_DATE as Date's
    ''' minimum.
    ''' </summary>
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
    ''' Non-nullable Guid; this class has no Nullable members, and all five of its columns are
    ''' declared NOT NULL.
    ''' </summary>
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime NOT NULL")>  _
    Public Property CREATE_DATE() As Date
        Get
            Return Me._CREATE_DATE
        End Get
        Set
            If ((Me._CREATE_DATE = value)  _
                        = false) Then
                Me._CREATE_DATE = value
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
    ''' The String property has CanBeNull false, yet an object built with New still holds Nothing
    ''' here until it is filled.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORD_CREATOR", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)>  _
    Public Property RECORD_CREATOR() As String
        Get
            Return Me._RECORD_CREATOR
        End Get
        Set
            If (String.Equals(Me._RECORD_CREATOR, value) = false) Then
                Me._RECORD_CREATOR = value
            End If
        End Set
    End Property
End Class
