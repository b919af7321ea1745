' Maps rows of the dbo.LOGON_HISTORY table to objects through LINQ to SQL attribute mapping, with
' one property per column, each backed by a private field. Each Column attribute names its field
' as Storage, so a DataContext filling an object from a row writes the fields directly and skips
' the setters. A setter assigns only when the new value differs from the current one, and it
' raises no change notification. No column is marked IsPrimaryKey, so LINQ to SQL treats the type
' as read-only: it can be queried, but SubmitChanges cannot insert, update or delete it.
Option Explicit On
Option Infer Off
Imports System.Data.Linq.Mapping

''' <summary>
''' No Name is given on any Column attribute, so each column name is taken from its property name,
''' and renaming a property changes the column the query reads.
''' </summary>
<Table(Name:="dbo.LOGON_HISTORY")> _
Public Class LOGON_HISTORY
   ''' <summary>
   ''' The SQL UniqueIdentifier maps to a non-nullable Guid, so a new object holds Guid.Empty here
   ''' until a row or the caller sets it.
   ''' </summary>
   <Column(Storage:="_USERID", DbType:="UniqueIdentifier NOT NULL")> _
        Public Property USERID() As Guid
        Get
            Return Me._USERID
        End Get
        Set(ByVal value As Guid)
            ' Guid's = operator compares values. An equal value leaves the field untouched, and
            ' because nothing is notified, skipping or making the write looks the same from
            ' outside.
            If ((Me._USERID = value) = False) Then
                Me._USERID = value

            End If
        End Set
    End Property
    ''' <summary>
    ''' The Storage string must match this field name exactly, because LINQ to SQL finds the field
    ''' by that name through reflection.
    ''' </summary>
    Private _USERID As Guid

    <Column(Storage:="_CONTACTID", DbType:="UniqueIdentifier NOT NULL")> _
        Public Property CONTACTID() As Guid
        Get
            Return Me._CONTACTID
        End Get
        Set(ByVal value As Guid)
            If ((Me._CONTACTID = value) = False) Then
                Me._CONTACTID = value

            End If
        End Set
    End Property
    Private _CONTACTID As Guid

    ''' <summary>
    ''' Bit NOT NULL maps to Boolean, so a database 1 reads as True and 0 as False, and a new object
    ''' starts at False.
    ''' </summary>
    <Column(Storage:="_IS_ALLOW_PASSWORD_CHANGE", DbType:="Bit NOT NULL")> _
        Public Property IS_ALLOW_PASSWORD_CHANGE() As Boolean
        Get
            Return Me._IS_ALLOW_PASSWORD_CHANGE
        End Get
        Set(ByVal value As Boolean)
            If ((Me._IS_ALLOW_PASSWORD_CHANGE = value) = False) Then
                Me._IS_ALLOW_PASSWORD_CHANGE = value

            End If
        End Set
    End Property
    Private _IS_ALLOW_PASSWORD_CHANGE As Boolean

    <Column(Storage:="_IS_CASE_SENSITIVE_PASSWORD", DbType:="Bit NOT NULL")> _
        Public Property IS_CASE_SENSITIVE_PASSWORD() As Boolean
        Get
            Return Me._IS_CASE_SENSITIVE_PASSWORD
        End Get
        Set(ByVal value As Boolean)
            If ((Me._IS_CASE_SENSITIVE_PASSWORD = value) = False) Then
                Me._IS_CASE_SENSITIVE_PASSWORD = value

            End If
        End Set
    End Property
    Private _IS_CASE_SENSITIVE_PASSWORD As Boolean

    <Column(Storage:="_IS_FORCE_PASSWORD_CHANGE", DbType:="Bit NOT NULL")> _
        Public Property IS_FORCE_PASSWORD_CHANGE() As Boolean
        Get
            Return Me._IS_FORCE_PASSWORD_CHANGE
        End Get
        Set(ByVal value As Boolean)
            If ((Me._IS_FORCE_PASSWORD_CHANGE = value) = False) Then
                Me._IS_FORCE_PASSWORD_CHANGE = value

            End If
        End Set
    End Property
    Private _IS_FORCE_PASSWORD_CHANGE As Boolean

    <Column(Storage:="_IS_PASSWORD_NEVER_EXPIRES", DbType:="Bit NOT NULL")> _
        Public Property IS_PASSWORD_NEVER_EXPIRES() As Boolean
        Get
            Return Me._IS_PASSWORD_NEVER_EXPIRES
        End Get
        Set(ByVal value As Boolean)
            If ((Me._IS_PASSWORD_NEVER_EXPIRES = value) = False) Then
                Me._IS_PASSWORD_NEVER_EXPIRES = value

            End If
        End Set
    End Property
    Private _IS_PASSWORD_NEVER_EXPIRES As Boolean

    <Column(Storage:="_IS_USEPERSONALFILES", DbType:="Bit NOT NULL")> _
        Public Property IS_USEPERSONALFILES() As Boolean
        Get
            Return Me._IS_USEPERSONALFILES
        End Get
        Set(ByVal value As Boolean)
            If ((Me._IS_USEPERSONALFILES = value) = False) Then
                Me._IS_USEPERSONALFILES = value

            End If
        End Set
    End Property
    Private _IS_USEPERSONALFILES As Boolean

    <Column(Storage:="_IS_VERIFIED", DbType:="Bit NOT NULL")> _
        Public Property IS_VERIFIED() As Boolean
        Get
            Return Me._IS_VERIFIED
        End Get
        Set(ByVal value As Boolean)
            If ((Me._IS_VERIFIED = value) = False) Then
                Me._IS_VERIFIED = value

            End If
        End Set
    End Property
    Private _IS_VERIFIED As Boolean

    ''' <summary>
    ''' Because this column has no NOT NULL, it maps to Nullable(Of Guid), and a database NULL
    ''' arrives as Nothing rather than Guid.Empty.
    ''' </summary>
    <Column(Storage:="_LAST_LOGONHISTORYID", DbType:="UniqueIdentifier")> _
        Public Property LAST_LOGONHISTORYID() As Global.System.Nullable(Of Guid)
        Get
            Return Me._LAST_LOGONHISTORYID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Guid))
            ' Nullable.Equals counts two empty values as equal. Setting Nothing over Nothing
            ' therefore skips the write, while Nothing over a Guid assigns.
            If (Me._LAST_LOGONHISTORYID.Equals(value) = False) Then
                Me._LAST_LOGONHISTORYID = value

            End If
        End Set
    End Property
    Private _LAST_LOGONHISTORYID As Global.System.Nullable(Of Guid)

    ''' <summary>
    ''' CanBeNull:=False records in the mapping that this String column never holds NULL, which
    ''' agrees with the NOT NULL in its DbType.
    ''' </summary>
    <Column(Storage:="_LOGIN", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)> _
        Public Property LOGIN() As String
        Get
            Return Me._LOGIN
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side and compares ordinally.
            ' "Admin" over "admin" is treated as a change and assigned, but Nothing over Nothing
            ' is not.
            If (String.Equals(Me._LOGIN, value) = False) Then
                Me._LOGIN = value

            End If
        End Set
    End Property
    Private _LOGIN As String

    <Column(Storage:="_ROLEID", DbType:="UniqueIdentifier NOT NULL")> _
        Public Property ROLEID() As Guid
        Get
            Return Me._ROLEID
        End Get
        Set(ByVal value As Guid)
            If ((Me._ROLEID = value) = False) Then
                Me._ROLEID = value

            End If
        End Set
    End Property
    Private _ROLEID As Guid

    ''' <summary>
    ''' SmallInt maps to Short, so any value read lies between -32768 and 32767, and a NULL column
    ''' gives Nothing.
    ''' </summary>
    <Column(Storage:="_UTC_OFFSET", DbType:="SmallInt")> _
        Public Property UTC_OFFSET() As Global.System.Nullable(Of Short)
        Get
            Return Me._UTC_OFFSET
        End Get
        Set(ByVal value As Global.System.Nullable(Of Short))
            If (Me._UTC_OFFSET.Equals(value) = False) Then
                Me._UTC_OFFSET = value

            End If
        End Set
    End Property
    Private _UTC_OFFSET As Global.System.Nullable(Of Short)

    ''' <summary>
    ''' Although the name suggests an identifier, this column carries no IsPrimaryKey, so LINQ to
    ''' SQL does not use it for identity tracking.
    ''' </summary>
    <Column(Storage:="_LOGONHISTORYID", DbType:="UniqueIdentifier NOT NULL")> _
        Public Property LOGONHISTORYID() As Guid
        Get
            Return Me._LOGONHISTORYID
        End Get
        Set(ByVal value As Guid)
            If ((Me._LOGONHISTORYID = value) = False) Then
                Me._LOGONHISTORYID = value

            End If
        End Set
    End Property
    Private _LOGONHISTORYID As Guid

    <Column(Storage:="_APPLICATION_NAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=False)> _
        Public Property APPLICATION_NAME() As String
        Get
            Return Me._APPLICATION_NAME
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._APPLICATION_NAME, value) = False) Then
                Me._APPLICATION_NAME = value

            End If
        End Set
    End Property
    Private _APPLICATION_NAME As String

    ''' <summary>
    ''' NVarChar(64) without NOT NULL or CanBeNull:=False leaves this String free to be Nothing when
    ''' the column is NULL.
    ''' </summary>
    <Column(Storage:="_APPLICATION_VERSION", DbType:="NVarChar(64)")> _
        Public Property APPLICATION_VERSION() As String
        Get
            Return Me._APPLICATION_VERSION
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._APPLICATION_VERSION, value) = False) Then
                Me._APPLICATION_VERSION = value

            End If
        End Set
    End Property
    Private _APPLICATION_VERSION As String

    ''' <summary>
    ''' The 64 in the DbType limits only the database column. The setter accepts a string of any
    ''' length.
    ''' </summary>
    <Column(Storage:="_CLIENT_IP_ADDRESS", DbType:="NVarChar(64)")> _
        Public Property CLIENT_IP_ADDRESS() As String
        Get
            Return Me._CLIENT_IP_ADDRESS
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CLIENT_IP_ADDRESS, value) = False) Then
                Me._CLIENT_IP_ADDRESS = value

            End If
        End Set
    End Property
    Private _CLIENT_IP_ADDRESS As String

    <Column(Storage:="_CLIENT_MACHINE", DbType:="NVarChar(64) NOT NULL", CanBeNull:=False)> _
        Public Property CLIENT_MACHINE() As String
        Get
            Return Me._CLIENT_MACHINE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CLIENT_MACHINE, value) = False) Then
                Me._CLIENT_MACHINE = value

            End If
        End Set
    End Property
    Private _CLIENT_MACHINE As String

    <Column(Storage:="_CLIENT_USERNAME", DbType:="NVarChar(64)")> _
        Public Property CLIENT_USERNAME() As String
        Get
            Return Me._CLIENT_USERNAME
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CLIENT_USERNAME, value) = False) Then
                Me._CLIENT_USERNAME = value

            End If
        End Set
    End Property
    Private _CLIENT_USERNAME As String

    <Column(Storage:="_DATABASE_NAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=False)> _
        Public Property DATABASE_NAME() As String
        Get
            Return Me._DATABASE_NAME
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DATABASE_NAME, value) = False) Then
                Me._DATABASE_NAME = value

            End If
        End Set
    End Property
    Private _DATABASE_NAME As String

    <Column(Storage:="_DATABASE_SERVER", DbType:="NVarChar(64) NOT NULL", CanBeNull:=False)> _
        Public Property DATABASE_SERVER() As String
        Get
            Return Me._DATABASE_SERVER
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DATABASE_SERVER, value) = False) Then
                Me._DATABASE_SERVER = value

            End If
        End Set
    End Property
    Private _DATABASE_SERVER As String

    ''' <summary>
    ''' DateTime without NOT NULL maps to Nullable(Of Date), so a NULL column is Nothing here
    ''' instead of a default date.
    ''' </summary>
    <Column(Storage:="_LOGOFF_DATE", DbType:="DateTime")> _
        Public Property LOGOFF_DATE() As Global.System.Nullable(Of Date)
        Get
            Return Me._LOGOFF_DATE
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ' Nullable.Equals compares both HasValue and the stored Date, so a Date that differs
            ' only in ticks still counts as a change.
            If (Me._LOGOFF_DATE.Equals(value) = False) Then
                Me._LOGOFF_DATE = value

            End If
        End Set
    End Property
    Private _LOGOFF_DATE As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' This column is non-nullable, so a new object holds Date.MinValue (year 1), which is earlier
    ''' than any value a SQL DateTime column can store.
    ''' </summary>
    <Column(Storage:="_LOGON_DATE", DbType:="DateTime NOT NULL")> _
        Public Property LOGON_DATE() As Date
        Get
            Return Me._LOGON_DATE
        End Get
        Set(ByVal value As Date)
            If ((Me._LOGON_DATE = value) = False) Then
                Me._LOGON_DATE = value

            End If
        End Set
    End Property
    Private _LOGON_DATE As Date

    <Column(Storage:="_LOGONHISTORY_USERID", DbType:="UniqueIdentifier NOT NULL")> _
        Public Property LOGONHISTORY_USERID() As Guid
        Get
            Return Me._LOGONHISTORY_USERID
        End Get
        Set(ByVal value As Guid)
            If ((Me._LOGONHISTORY_USERID = value) = False) Then
                Me._LOGONHISTORY_USERID = value

            End If
        End Set
    End Property
    Private _LOGONHISTORY_USERID As Guid

    ''' <summary>
    ''' TinyInt maps to Byte, so values read lie from 0 to 255.
    ''' </summary>
    <Column(Storage:="_STATUSNUM", DbType:="TinyInt NOT NULL")> _
        Public Property STATUSNUM() As Byte
        Get
            Return Me._STATUSNUM
        End Get
        Set(ByVal value As Byte)
            ' Byte = compares numeric values directly, so for example 3 over 3 skips the
            ' assignment.
            If ((Me._STATUSNUM = value) = False) Then
                Me._STATUSNUM = value

            End If
        End Set
    End Property
    Private _STATUSNUM As Byte

    ''' <summary>
    ''' The square brackets only escape the identifier, so the property and its mapped column are
    ''' still named STATUS. NVarChar(12) limits the column to 12 characters, which the setter does
    ''' not check.
    ''' </summary>
    <Column(Storage:="_STATUS", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property [STATUS]() As String
        Get
            Return Me._STATUS
        End Get
        Set(ByVal value As String)
            ' The same ordinal, null-tolerant comparison applies here, so a change in letter case
            ' alone counts as a new value.
            If (String.Equals(Me._STATUS, value) = False) Then
                Me._STATUS = value

            End If
        End Set
    End Property
    Private _STATUS As String
End Class
