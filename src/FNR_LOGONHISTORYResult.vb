' Holds one logon-history row from a LINQ to SQL result. Its columns are a Guid key, seven
' NVarChar(64) text columns, logon and logoff DateTime values, a user Guid and a TinyInt status.
' Each property maps by ColumnAttribute to a private Storage field that LINQ to SQL writes
' directly, and its column name is the property's own name. All columns are nullable, and setters
' assign only when the value changes.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq

Partial Public Class FNR_LOGONHISTORYResult

    ''' <summary>
    ''' The Storage string on LOGONHISTORYID's attribute must keep matching this field name.
    ''' </summary>
    Private _LOGONHISTORYID As Global.System.Nullable(Of Global.System.Guid)

    Private _APPLICATION_NAME As String

    Private _APPLICATION_VERSION As String

    Private _CLIENT_IP_ADDRESS As String

    Private _CLIENT_MACHINE As String

    Private _CLIENT_USERNAME As String

    Private _DATABASE_NAME As String

    Private _DATABASE_SERVER As String

    Private _LOGOFF_DATE As Global.System.Nullable(Of Global.System.DateTime)

    Private _LOGON_DATE As Global.System.Nullable(Of Global.System.DateTime)

    Private _LOGONHISTORY_USERID As Global.System.Nullable(Of Global.System.Guid)

    Private _STATUSNUM As Global.System.Nullable(Of Byte)

    ''' <summary>
    ''' A public parameterless constructor is required so that LINQ to SQL can create the object for
    ''' each row.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LOGONHISTORYID", DbType:="UniqueIdentifier")> _
    Public Property LOGONHISTORYID() As Global.System.Nullable(Of Global.System.Guid)
        Get
            Return Me._LOGONHISTORYID
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Guid))
            ' Nullable.Equals treats empty over empty as no change, so the store happens only for
            ' a new Guid or a change to or from empty.
            If (Me._LOGONHISTORYID.Equals(value) = False) Then
                Me._LOGONHISTORYID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Each of the seven text columns here is NVarChar(64), and no setter checks that limit.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_APPLICATION_NAME", DbType:="NVarChar(64)")> _
    Public Property APPLICATION_NAME() As String
        Get
            Return Me._APPLICATION_NAME
        End Get
        Set(value As String)
            If (String.Equals(Me._APPLICATION_NAME, value) = False) Then
                Me._APPLICATION_NAME = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_APPLICATION_VERSION", DbType:="NVarChar(64)")> _
    Public Property APPLICATION_VERSION() As String
        Get
            Return Me._APPLICATION_VERSION
        End Get
        Set(value As String)
            If (String.Equals(Me._APPLICATION_VERSION, value) = False) Then
                Me._APPLICATION_VERSION = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CLIENT_IP_ADDRESS is plain text, and nothing here parses or validates it as an address.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CLIENT_IP_ADDRESS", DbType:="NVarChar(64)")> _
    Public Property CLIENT_IP_ADDRESS() As String
        Get
            Return Me._CLIENT_IP_ADDRESS
        End Get
        Set(value As String)
            If (String.Equals(Me._CLIENT_IP_ADDRESS, value) = False) Then
                Me._CLIENT_IP_ADDRESS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CLIENT_MACHINE", DbType:="NVarChar(64)")> _
    Public Property CLIENT_MACHINE() As String
        Get
            Return Me._CLIENT_MACHINE
        End Get
        Set(value As String)
            If (String.Equals(Me._CLIENT_MACHINE, value) = False) Then
                Me._CLIENT_MACHINE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CLIENT_USERNAME", DbType:="NVarChar(64)")> _
    Public Property CLIENT_USERNAME() As String
        Get
            Return Me._CLIENT_USERNAME
        End Get
        Set(value As String)
            ' The ordinal, case-sensitive comparison means a user name that differs only in case
            ' is stored as a change.
            If (String.Equals(Me._CLIENT_USERNAME, value) = False) Then
                Me._CLIENT_USERNAME = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATABASE_NAME", DbType:="NVarChar(64)")> _
    Public Property DATABASE_NAME() As String
        Get
            Return Me._DATABASE_NAME
        End Get
        Set(value As String)
            If (String.Equals(Me._DATABASE_NAME, value) = False) Then
                Me._DATABASE_NAME = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATABASE_SERVER", DbType:="NVarChar(64)")> _
    Public Property DATABASE_SERVER() As String
        Get
            Return Me._DATABASE_SERVER
        End Get
        Set(value As String)
            If (String.Equals(Me._DATABASE_SERVER, value) = False) Then
                Me._DATABASE_SERVER = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' LOGOFF_DATE and LOGON_DATE are set independently, and either may be empty. Nothing here
    ''' checks that logoff follows logon.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LOGOFF_DATE", DbType:="DateTime")> _
    Public Property LOGOFF_DATE() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._LOGOFF_DATE
        End Get
        Set(value As Global.System.Nullable(Of Global.System.DateTime))
            If (Me._LOGOFF_DATE.Equals(value) = False) Then
                Me._LOGOFF_DATE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LOGON_DATE", DbType:="DateTime")> _
    Public Property LOGON_DATE() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._LOGON_DATE
        End Get
        Set(value As Global.System.Nullable(Of Global.System.DateTime))
            If (Me._LOGON_DATE.Equals(value) = False) Then
                Me._LOGON_DATE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' LOGONHISTORY_USERID is a separate Guid from the LOGONHISTORYID key, and a null column leaves
    ''' it empty.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LOGONHISTORY_USERID", DbType:="UniqueIdentifier")> _
    Public Property LOGONHISTORY_USERID() As Global.System.Nullable(Of Global.System.Guid)
        Get
            Return Me._LOGONHISTORY_USERID
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Guid))
            If (Me._LOGONHISTORY_USERID.Equals(value) = False) Then
                Me._LOGONHISTORY_USERID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' STATUSNUM is a TinyInt held as a Byte from 0 to 255. The setter accepts any Byte and gives
    ''' no meaning to the values.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUSNUM", DbType:="TinyInt")> _
    Public Property STATUSNUM() As Global.System.Nullable(Of Byte)
        Get
            Return Me._STATUSNUM
        End Get
        Set(value As Global.System.Nullable(Of Byte))
            If (Me._STATUSNUM.Equals(value) = False) Then
                Me._STATUSNUM = value
            End If
        End Set
    End Property
End Class
