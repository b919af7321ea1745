' Holds plain row classes for LINQ to SQL, which fills them from the rows that stored procedure
' calls return. Each public property carries a ColumnAttribute: Storage names the private field
' the mapper writes, DbType describes the server column, and Name, when given, is the result
' column name to match. No class has behavior beyond storing values, and no setter raises a change
' notification, so instances share no state and need no call order. Two styles appear: explicit
' fields with compare-then-assign setters, and auto-implemented properties whose
' compiler-generated backing fields carry the underscore names that Storage points at.
#Region "Generic Result Classes"

''' <summary>
''' Describes one user-session row. Every column is nullable, so a NULL from the server arrives as
''' Nothing rather than failing the load; the two identifiers are separate nullable Guids.
''' </summary>
Public Class PRC_GET_USERSESSIONResult
    
    ''' <summary>
    ''' The mapper writes this field directly because Storage names it, so loading a row bypasses
    ''' the setter below; the setter runs only when other code assigns the property.
    ''' </summary>
    Private _USERSESSIONID As System.Nullable(Of System.Guid)
    
    Private _ACCESSORID As System.Nullable(Of System.Guid)
    
    Private _NAME As String
    
    Private _HOSTNAME As String
    
    Private _APPLICATION As String
    
    Private _LOGIN_TIME As System.Nullable(Of Date)

    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERSESSIONID", DbType:="UniqueIdentifier")>  _
    Public Property USERSESSIONID() As System.Nullable(Of System.Guid)
        Get
            Return Me._USERSESSIONID
        End Get
        Set
            ' Nullable(Of Guid).Equals treats two empty values as equal, and an empty value as
            ' unequal to any Guid. So assigning Nothing over Nothing skips the write, while
            ' assigning Nothing over a stored Guid clears it.
            If (Me._USERSESSIONID.Equals(value) = false) Then
                Me._USERSESSIONID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORID", DbType:="UniqueIdentifier")>  _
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
    
    ''' <summary>
    ''' NVarChar(128) only states the server column width. The setter accepts a string of any
    ''' length, so nothing in this class truncates or rejects a longer value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(128)")>  _
    Public Property NAME() As String
        Get
            Return Me._NAME
        End Get
        Set
            ' The shared String.Equals is null-safe and ordinal, so case counts: assigning "Admin"
            ' over a stored "admin" writes the new value, and assigning Nothing over Nothing is
            ' skipped.
            If (String.Equals(Me._NAME, value) = false) Then
                Me._NAME = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' HOSTNAME is declared 64 wide, while NAME and APPLICATION are 128. These limits describe the
    ''' server columns, not checks made here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HOSTNAME", DbType:="NVarChar(64)")>  _
    Public Property HOSTNAME() As String
        Get
            Return Me._HOSTNAME
        End Get
        Set
            If (String.Equals(Me._HOSTNAME, value) = false) Then
                Me._HOSTNAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_APPLICATION", DbType:="NVarChar(128)")>  _
    Public Property APPLICATION() As String
        Get
            Return Me._APPLICATION
        End Get
        Set
            If (String.Equals(Me._APPLICATION, value) = false) Then
                Me._APPLICATION = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' LOGIN_TIME is the only date in this shape; like the other columns it may be Nothing when the
    ''' server returns NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LOGIN_TIME", DbType:="DateTime")>  _
    Public Property LOGIN_TIME() As System.Nullable(Of Date)
        Get
            Return Me._LOGIN_TIME
        End Get
        Set
            ' DateTime equality compares ticks only, so a value with the same instant but a
            ' different Kind counts as equal and is not stored. The field keeps whatever Kind it
            ' already held.
            If (Me._LOGIN_TIME.Equals(value) = false) Then
                Me._LOGIN_TIME = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' A single-column shape. USED_MB here is Float mapped to Double, while the column of the same name
''' in PRC_MAINT_DBSIZEResult2 is Decimal(10,2) mapped to Decimal, so code that combines the two
''' must convert between them.
''' </summary>
Public Class PRC_MAINT_DBSIZEResult1
    
    Private _USED_MB As System.Nullable(Of Double)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USED_MB", DbType:="Float")>  _
    Public Property USED_MB() As System.Nullable(Of Double)
        Get
            Return Me._USED_MB
        End Get
        Set
            ' Double.Equals counts NaN as equal to NaN, so a NaN assigned over a stored NaN is
            ' skipped. This differs from the = operator, under which NaN never equals itself.
            If (Me._USED_MB.Equals(value) = false) Then
                Me._USED_MB = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' One row per NAME, with two size columns. NAME is declared NVarChar(3000), far wider than the
''' names in the sibling shapes.
''' </summary>
Public Class PRC_MAINT_DBSIZEResult2
    
    Private _NAME As String
    
    ''' <summary>
    ''' Decimal(10,2) allows at most eight digits before the point and two after, so the largest
    ''' value the server can supply is 99999999.99. The .NET Decimal field has far more range than
    ''' that.
    ''' </summary>
    Private _RESERVED_MB As System.Nullable(Of Decimal)
    
    Private _USED_MB As System.Nullable(Of Decimal)
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(3000)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RESERVED_MB", DbType:="Decimal(10,2)")>  _
    Public Property RESERVED_MB() As System.Nullable(Of Decimal)
        Get
            Return Me._RESERVED_MB
        End Get
        Set
            ' Decimal equality ignores trailing zeros, so assigning 5.00 over a stored 5.0 is
            ' skipped. The field keeps one decimal place, which shows when the value is formatted
            ' with ToString.
            If (Me._RESERVED_MB.Equals(value) = false) Then
                Me._RESERVED_MB = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USED_MB", DbType:="Decimal(10,2)")>  _
    Public Property USED_MB() As System.Nullable(Of Decimal)
        Get
            Return Me._USED_MB
        End Get
        Set
            If (Me._USED_MB.Equals(value) = false) Then
                Me._USED_MB = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' One row per TABLEDOMAIN, with four Decimal(10,2) size columns that can each be Nothing on its
''' own. Nothing here checks how RESERVED relates to DATA, INDEXSIZE or FREESPACE.
''' </summary>
Public Class PRC_MAINT_DBSIZEResult3
    
    Private _TABLEDOMAIN As String
    
    Private _RESERVED As System.Nullable(Of Decimal)
    
    Private _DATA As System.Nullable(Of Decimal)
    
    Private _INDEXSIZE As System.Nullable(Of Decimal)
    
    Private _FREESPACE As System.Nullable(Of Decimal)

    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLEDOMAIN", DbType:="NVarChar(64)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RESERVED", DbType:="Decimal(10,2)")>  _
    Public Property RESERVED() As System.Nullable(Of Decimal)
        Get
            Return Me._RESERVED
        End Get
        Set
            ' Same scale rule as the other Decimal setters: 12.50 assigned over 12.5 counts as
            ' equal and leaves 12.5 in place.
            If (Me._RESERVED.Equals(value) = false) Then
                Me._RESERVED = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATA", DbType:="Decimal(10,2)")>  _
    Public Property DATA() As System.Nullable(Of Decimal)
        Get
            Return Me._DATA
        End Get
        Set
            If (Me._DATA.Equals(value) = false) Then
                Me._DATA = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_INDEXSIZE", DbType:="Decimal(10,2)")>  _
    Public Property INDEXSIZE() As System.Nullable(Of Decimal)
        Get
            Return Me._INDEXSIZE
        End Get
        Set
            If (Me._INDEXSIZE.Equals(value) = false) Then
                Me._INDEXSIZE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FREESPACE", DbType:="Decimal(10,2)")>  _
    Public Property FREESPACE() As System.Nullable(Of Decimal)
        Get
            Return Me._FREESPACE
        End Get
        Set
            If (Me._FREESPACE.Equals(value) = false) Then
                Me._FREESPACE = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' The Name values contain spaces, for example "RETAIN DAYS", so the result column names differ
''' from the property names. The mapper matches on Name, while the properties and fields drop the
''' space.
''' </summary>
Public Class PRC_MAINT_PURGE_EVENTLOGSResult
    Private _RETAINDAYS As System.Nullable(Of Integer)
    ''' <summary>
    ''' This class declares DateTime where the others use Date; in Visual Basic both name
    ''' System.DateTime, so the types are identical.
    ''' </summary>
    Private _CUTOFFDATE As System.Nullable(Of DateTime)
    Private _SYNCDATE As System.Nullable(Of DateTime)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RETAINDAYS", DbType:="Int", Name:="RETAIN DAYS")>  _
    Public Property RETAINDAYS() As System.Nullable(Of Integer)
        Get
            Return Me._RETAINDAYS
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable(Of Integer).Equals compares the wrapped values, so assigning 30 over a
            ' stored 30 is skipped, while assigning Nothing over 30 stores Nothing.
            If (Me._RETAINDAYS.Equals(value) = False) Then
                Me._RETAINDAYS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CUTOFFDATE", DbType:="DateTime", Name:="CUTOFF DATE")>  _
    Public Property CUTOFFDATE() As System.Nullable(Of DateTime)
        Get
            Return Me._CUTOFFDATE
        End Get
        Set(ByVal value As System.Nullable(Of DateTime))
            If (Me._CUTOFFDATE.Equals(value) = False) Then
                Me._CUTOFFDATE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDATE", DbType:="DateTime", Name:="SYNC DATE")>  _
    Public Property SYNCDATE() As System.Nullable(Of DateTime)
        Get
            Return Me._SYNCDATE
        End Get
        Set(ByVal value As System.Nullable(Of DateTime))
            If (Me._SYNCDATE.Equals(value) = False) Then
                Me._SYNCDATE = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Every property here is auto-implemented. Visual Basic names each hidden backing field with an
''' underscore before the property name (TABLENAME gets _TABLENAME), which is exactly the field each
''' Storage value names. Renaming a property renames its field, so the Storage string must change
''' with it or the mapper cannot find the field. These setters assign without any equality check.
''' </summary>
Public Class PRC_MAINT_REINDEXCHECKResult
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLENAME", DbType:="NVarChar(255)")>  _
    Public Property TABLENAME() As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBJECTID", DbType:="Int")>  _
    Public Property OBJECTID() As System.Nullable(Of Integer)
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_INDEXNAME", DbType:="NVarChar(255)")>  _
    Public Property INDEXNAME() As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_INDEXID", DbType:="Int")>  _
    Public Property INDEXID() As System.Nullable(Of Integer)
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_INDEXTYPE", DbType:="NVarChar(32)")>  _
    Public Property INDEXTYPE() As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUS", DbType:="Int")>  _
    Public Property STATUS() As System.Nullable(Of Integer)
    ''' <summary>
    ''' Name gives the lower-case column avg_fragmentation_in_percent, while the property and its
    ''' backing field begin with a capital A. Float maps to Double and NULL maps to Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Avg_fragmentation_in_percent", DbType:="Float", Name:="avg_fragmentation_in_percent")>  _
    Public Property Avg_fragmentation_in_percent() As System.Nullable(Of Double)
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Avg_fragment_size_in_pages", DbType:="Float", Name:="avg_fragment_size_in_pages")>  _
    Public Property Avg_fragment_size_in_pages() As System.Nullable(Of Double)
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Fragment_count", DbType:="Int", Name:="fragment_count")>  _
    Public Property Fragment_count() As System.Nullable(Of Integer)
    ''' <summary>
    ''' record_count and page_count are Int, so they hold values up to 2147483647. A larger server
    ''' value would not fit an Integer.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Record_count", DbType:="Int", Name:="record_count")>  _
    Public Property Record_count() As System.Nullable(Of Integer)
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Page_count", DbType:="Int", Name:="page_count")>  _
    Public Property Page_count() As System.Nullable(Of Integer)
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Fill_factor", DbType:="Int", Name:="fill_factor")>  _
    Public Property Fill_factor() As System.Nullable(Of Integer)
End Class


''' <summary>
''' Auto-implemented like PRC_MAINT_REINDEXCHECKResult, so its setters always assign. Login,
''' HostName and Program carry no Name, so the mapper matches them by the property name itself.
''' </summary>
Public Class PRC_MAINT_WHOLOCKResult1
    ''' <summary>
    ''' SmallInt maps to Short, which holds -32768 to 32767.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Spid", DbType:="SmallInt", Name:="spid")>  _
    Public Property Spid() As System.Nullable(Of Short)
    ''' <summary>
    ''' "Blocked By" contains a space, so only the Name value links the column to BlockedBy.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BlockedBy", DbType:="SmallInt", Name:="Blocked By")>  _
    Public Property BlockedBy() As System.Nullable(Of Short)
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Status", DbType:="NVarChar(15)", Name:="status")>  _
    Public Property Status() As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Login", DbType:="NVarChar(20)")>  _
    Public Property Login() As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HostName", DbType:="NVarChar(15)")>  _
    Public Property HostName() As String
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Program", DbType:="NVarChar(30)")>  _
    Public Property Program() As String
    ''' <summary>
    ''' NChar(16) is fixed width, so SQL Server pads shorter values with spaces: a six-character
    ''' command arrives as those six characters followed by ten spaces. Comparisons against Cmd
    ''' therefore need a Trim first.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Cmd", DbType:="NChar(16)", Name:="cmd")>  _
    Public Property Cmd() As String
End Class

''' <summary>
''' Unlike PRC_MAINT_WHOLOCKResult1, this shape uses explicit fields, so its setters skip
''' assignments of an equal value.
''' </summary>
Public Class PRC_MAINT_WHOLOCKResult2
    
    Private _Table As String
    
    Private _ResourceType As String
    
    Private _LockMode As String
    
    Private _Req_spid As System.Nullable(Of Integer)
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Table", DbType:="NVarChar(30)")>  _
    Public Property Table() As String
        Get
            Return Me._Table
        End Get
        Set
            If (String.Equals(Me._Table, value) = false) Then
                Me._Table = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' VarChar is non-Unicode on the server, but the value still arrives as a .NET String. The
    ''' column name "Resource Type" contains a space, as does "Lock Mode".
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ResourceType", DbType:="VarChar(11)", Name:="Resource Type")>  _
    Public Property ResourceType() As String
        Get
            Return Me._ResourceType
        End Get
        Set
            If (String.Equals(Me._ResourceType, value) = false) Then
                Me._ResourceType = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LockMode", DbType:="VarChar(23)", Name:="Lock Mode")>  _
    Public Property LockMode() As String
        Get
            Return Me._LockMode
        End Get
        Set
            If (String.Equals(Me._LockMode, value) = false) Then
                Me._LockMode = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' req_spid is Int, while spid in PRC_MAINT_WHOLOCKResult1 is SmallInt. Matching the two means
    ''' widening the Short to Integer; both are Nothing when the server returns NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Req_spid", DbType:="Int", Name:="req_spid")>  _
    Public Property Req_spid() As System.Nullable(Of Integer)
        Get
            Return Me._Req_spid
        End Get
        Set
            ' Assigning an Integer equal to the stored one is skipped; any other value, including
            ' Nothing over a number, is written.
            If (Me._Req_spid.Equals(value) = false) Then
                Me._Req_spid = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Four columns. PRC_SYNC_CHECK4CHANGEResult2 has the same four with the same types, plus
''' APPLYDATE.
''' </summary>
Public Class PRC_SYNC_CHECK4CHANGEResult1
    
    Private _TABLENAME As String
    
    ''' <summary>
    ''' ROWID1 and ROWID2 are independent nullable Guids, so either one may be Nothing while the
    ''' other holds a value.
    ''' </summary>
    Private _ROWID1 As System.Nullable(Of Guid)
    
    Private _ROWID2 As System.Nullable(Of Guid)
    
    Private _ACTIONDATE As System.Nullable(Of Date)
    ''' <summary>
    ''' NVarChar(32) is the server width only; any string length is accepted on assignment.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLENAME", DbType:="NVarChar(32)")>  _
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
    Public Property ROWID1() As System.Nullable(Of Guid)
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
    Public Property ROWID2() As System.Nullable(Of Guid)
        Get
            Return Me._ROWID2
        End Get
        Set
            If (Me._ROWID2.Equals(value) = false) Then
                Me._ROWID2 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIONDATE", DbType:="DateTime")>  _
    Public Property ACTIONDATE() As System.Nullable(Of Date)
        Get
            Return Me._ACTIONDATE
        End Get
        Set
            If (Me._ACTIONDATE.Equals(value) = false) Then
                Me._ACTIONDATE = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' The same columns and types as PRC_SYNC_CHECK4CHANGEResult1, plus APPLYDATE. A Result1 row's
''' values can be copied across one by one, with APPLYDATE staying Nothing unless set.
''' </summary>
Public Class PRC_SYNC_CHECK4CHANGEResult2
    
    Private _TABLENAME As String
    
    Private _ROWID1 As System.Nullable(Of Guid)
    
    Private _ROWID2 As System.Nullable(Of Guid)
    
    Private _ACTIONDATE As System.Nullable(Of Date)
    
    ''' <summary>
    ''' APPLYDATE follows the same rule as ACTIONDATE: equality compares ticks only, so an
    ''' assignment differing only in Kind is skipped.
    ''' </summary>
    Private _APPLYDATE As System.Nullable(Of Date)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLENAME", DbType:="NVarChar(32)")>  _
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
    Public Property ROWID1() As System.Nullable(Of Guid)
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
    Public Property ROWID2() As System.Nullable(Of Guid)
        Get
            Return Me._ROWID2
        End Get
        Set
            If (Me._ROWID2.Equals(value) = false) Then
                Me._ROWID2 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIONDATE", DbType:="DateTime")>  _
    Public Property ACTIONDATE() As System.Nullable(Of Date)
        Get
            Return Me._ACTIONDATE
        End Get
        Set
            If (Me._ACTIONDATE.Equals(value) = false) Then
                Me._ACTIONDATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_APPLYDATE", DbType:="DateTime")>  _
    Public Property APPLYDATE() As System.Nullable(Of Date)
        Get
            Return Me._APPLYDATE
        End Get
        Set
            If (Me._APPLYDATE.Equals(value) = false) Then
                Me._APPLYDATE = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' A file-oriented shape with no row identifiers. FILENAME allows 512 characters and PATH 256 on
''' the server side.
''' </summary>
Public Class PRC_SYNC_CHECK4CHANGEResult3
    
    Private _FILENAME As String
    
    Private _PATH As String
    
    Private _ACTIONDATE As System.Nullable(Of Date)
    
    Private _ACTIONCODE As String

    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FILENAME", DbType:="NVarChar(512)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIONDATE", DbType:="DateTime")>  _
    Public Property ACTIONDATE() As System.Nullable(Of Date)
        Get
            Return Me._ACTIONDATE
        End Get
        Set
            If (Me._ACTIONDATE.Equals(value) = false) Then
                Me._ACTIONDATE = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NVarChar(2) caps server values at two characters, but the setter takes any length. The
    ''' ordinal String.Equals means "a" assigned over "A" is stored.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIONCODE", DbType:="NVarChar(2)")>  _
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
End Class

''' <summary>
''' The widest shape of the CHECK4CHANGE group, with eight columns. It adds ROWEXCEPTIONID,
''' SESSIONID, STATUSNUM and DETAILS to the table and row identifiers; each may be Nothing.
''' </summary>
Public Class PRC_SYNC_CHECK4CHANGEResult4
    
    Private _TABLENAME As String
    
    Private _ROWEXCEPTIONID As System.Nullable(Of Integer)
    
    Private _SESSIONID As System.Nullable(Of Integer)
    
    Private _ROWID1 As System.Nullable(Of Guid)
    
    Private _ROWID2 As System.Nullable(Of Guid)
    
    ''' <summary>
    ''' TinyInt maps to Byte, so the server can only supply 0 through 255, or NULL as Nothing.
    ''' </summary>
    Private _STATUSNUM As System.Nullable(Of Byte)
    
    Private _ACTIONDATE As System.Nullable(Of Date)
    
    Private _DETAILS As String

    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLENAME", DbType:="NVarChar(32)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWEXCEPTIONID", DbType:="Int")>  _
    Public Property ROWEXCEPTIONID() As System.Nullable(Of Integer)
        Get
            Return Me._ROWEXCEPTIONID
        End Get
        Set
            If (Me._ROWEXCEPTIONID.Equals(value) = false) Then
                Me._ROWEXCEPTIONID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SESSIONID", DbType:="Int")>  _
    Public Property SESSIONID() As System.Nullable(Of Integer)
        Get
            Return Me._SESSIONID
        End Get
        Set
            If (Me._SESSIONID.Equals(value) = false) Then
                Me._SESSIONID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID1", DbType:="UniqueIdentifier")>  _
    Public Property ROWID1() As System.Nullable(Of Guid)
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
    Public Property ROWID2() As System.Nullable(Of Guid)
        Get
            Return Me._ROWID2
        End Get
        Set
            If (Me._ROWID2.Equals(value) = false) Then
                Me._ROWID2 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUSNUM", DbType:="TinyInt")>  _
    Public Property STATUSNUM() As System.Nullable(Of Byte)
        Get
            Return Me._STATUSNUM
        End Get
        Set
            ' Nullable(Of Byte).Equals compares numerically, so 3 over a stored 3 is skipped.
            If (Me._STATUSNUM.Equals(value) = false) Then
                Me._STATUSNUM = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIONDATE", DbType:="DateTime")>  _
    Public Property ACTIONDATE() As System.Nullable(Of Date)
        Get
            Return Me._ACTIONDATE
        End Get
        Set
            If (Me._ACTIONDATE.Equals(value) = false) Then
                Me._ACTIONDATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DETAILS", DbType:="NVarChar(32)")>  _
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
End Class

''' <summary>
''' SERVERNAME, DATABASENAME, EXPIREDAYS, LAST_SUCCESSDATE and DAYS_LEFT all arrive as separate
''' columns. Nothing here derives DAYS_LEFT from the other two, and any of them can be Nothing.
''' </summary>
Public Class PRC_SYNC_EXPIREDATABASEResult
    
    Private _SERVERNAME As String
    
    Private _DATABASENAME As String
    
    ''' <summary>
    ''' SmallInt maps to Short, so EXPIREDAYS can be at most 32767, while DAYS_LEFT is a full
    ''' Integer.
    ''' </summary>
    Private _EXPIREDAYS As System.Nullable(Of Short)
    
    Private _LAST_SUCCESSDATE As System.Nullable(Of Date)
    
    Private _DAYS_LEFT As System.Nullable(Of Integer)

    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SERVERNAME", DbType:="NVarChar(64)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATABASENAME", DbType:="NVarChar(196)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EXPIREDAYS", DbType:="SmallInt")>  _
    Public Property EXPIREDAYS() As System.Nullable(Of Short)
        Get
            Return Me._EXPIREDAYS
        End Get
        Set
            If (Me._EXPIREDAYS.Equals(value) = false) Then
                Me._EXPIREDAYS = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_SUCCESSDATE", DbType:="DateTime")>  _
    Public Property LAST_SUCCESSDATE() As System.Nullable(Of Date)
        Get
            Return Me._LAST_SUCCESSDATE
        End Get
        Set
            If (Me._LAST_SUCCESSDATE.Equals(value) = false) Then
                Me._LAST_SUCCESSDATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DAYS_LEFT", DbType:="Int")>  _
    Public Property DAYS_LEFT() As System.Nullable(Of Integer)
        Get
            Return Me._DAYS_LEFT
        End Get
        Set
            If (Me._DAYS_LEFT.Equals(value) = false) Then
                Me._DAYS_LEFT = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Eleven columns in LAST_ and NEXT_ pairs of matching type: Int for the row ids and DateTime for
''' the dates. The setters declare their ByVal parameter explicitly, and otherwise behave like the
''' other explicit setters.
''' </summary>
Public Class PRC_SYNC_LOOKUPLASTSYNCResult1

    Private _Column1 As String

    Private _SYNCDBMAPID As System.Nullable(Of Short)

    Private _DBID As System.Nullable(Of Short)

    ''' <summary>
    ''' In Visual Basic, = between two Nullables yields Nothing when either side is Nothing, and an
    ''' If treats that as False. Comparing LAST_ADDSYNCROWID with NEXT_ADDSYNCROWID needs a HasValue
    ''' check when either may be NULL.
    ''' </summary>
    Private _LAST_ADDSYNCROWID As System.Nullable(Of Integer)

    Private _LAST_DELSYNCROWID As System.Nullable(Of Integer)

    Private _LAST_UPDSENDDATE As System.Nullable(Of Date)

    Private _LAST_SUCCESSDATE As System.Nullable(Of Date)

    Private _NEXT_ADDSYNCROWID As System.Nullable(Of Integer)

    Private _NEXT_DELSYNCROWID As System.Nullable(Of Integer)

    Private _NEXT_UPDSENDDATE As System.Nullable(Of Date)

    Private _NEXT_SUCCESSDATE As System.Nullable(Of Date)

    ''' <summary>
    ''' Column1 is the only property here whose attribute sets a Name; the other ten map by their
    ''' own names. VarChar(6) limits the server value to six characters.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Column1", DbType:="VarChar(6)", Name:="")>
    Public Property Column1() As String
        Get
            Return Me._Column1
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Column1, value) = False) Then
                Me._Column1 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPID", DbType:="SmallInt")>
    Public Property SYNCDBMAPID() As System.Nullable(Of Short)
        Get
            Return Me._SYNCDBMAPID
        End Get
        Set(ByVal value As System.Nullable(Of Short))
            ' SYNCDBMAPID and DBID are SmallInt mapped to Short; assigning the same Short again is
            ' skipped.
            If (Me._SYNCDBMAPID.Equals(value) = False) Then
                Me._SYNCDBMAPID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DBID", DbType:="SmallInt")>
    Public Property DBID() As System.Nullable(Of Short)
        Get
            Return Me._DBID
        End Get
        Set(ByVal value As System.Nullable(Of Short))
            If (Me._DBID.Equals(value) = False) Then
                Me._DBID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_ADDSYNCROWID", DbType:="Int")>
    Public Property LAST_ADDSYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._LAST_ADDSYNCROWID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._LAST_ADDSYNCROWID.Equals(value) = False) Then
                Me._LAST_ADDSYNCROWID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_DELSYNCROWID", DbType:="Int")>
    Public Property LAST_DELSYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._LAST_DELSYNCROWID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._LAST_DELSYNCROWID.Equals(value) = False) Then
                Me._LAST_DELSYNCROWID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_UPDSENDDATE", DbType:="DateTime")>
    Public Property LAST_UPDSENDDATE() As System.Nullable(Of Date)
        Get
            Return Me._LAST_UPDSENDDATE
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._LAST_UPDSENDDATE.Equals(value) = False) Then
                Me._LAST_UPDSENDDATE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_SUCCESSDATE", DbType:="DateTime")>
    Public Property LAST_SUCCESSDATE() As System.Nullable(Of Date)
        Get
            Return Me._LAST_SUCCESSDATE
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._LAST_SUCCESSDATE.Equals(value) = False) Then
                Me._LAST_SUCCESSDATE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEXT_ADDSYNCROWID", DbType:="Int")>
    Public Property NEXT_ADDSYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._NEXT_ADDSYNCROWID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._NEXT_ADDSYNCROWID.Equals(value) = False) Then
                Me._NEXT_ADDSYNCROWID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEXT_DELSYNCROWID", DbType:="Int")>
    Public Property NEXT_DELSYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._NEXT_DELSYNCROWID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._NEXT_DELSYNCROWID.Equals(value) = False) Then
                Me._NEXT_DELSYNCROWID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEXT_UPDSENDDATE", DbType:="DateTime")>
    Public Property NEXT_UPDSENDDATE() As System.Nullable(Of Date)
        Get
            Return Me._NEXT_UPDSENDDATE
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._NEXT_UPDSENDDATE.Equals(value) = False) Then
                Me._NEXT_UPDSENDDATE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEXT_SUCCESSDATE", DbType:="DateTime")>
    Public Property NEXT_SUCCESSDATE() As System.Nullable(Of Date)
        Get
            Return Me._NEXT_SUCCESSDATE
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Same tick-only date comparison as LAST_SUCCESSDATE, so a NEXT_SUCCESSDATE assignment
            ' that differs only in Kind leaves the field unchanged.
            If (Me._NEXT_SUCCESSDATE.Equals(value) = False) Then
                Me._NEXT_SUCCESSDATE = value
            End If
        End Set
    End Property
End Class

#End Region
