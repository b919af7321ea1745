Option Strict Off
Option Explicit On

Public Class JALTAREX_LOGONHISTORYResult
    
    Private _LOGONHISTORYApplicationName As String
    
    Private _LOGONHISTORYApplicationVersion As String
    
    Private _LOGONHISTORYClientIPAddress As String
    
    Private _LOGONHISTORYClientMachine As String
    
    Private _LOGONHISTORYClientUsername As String
    
    Private _LOGONHISTORYDatabaseName As String
    
    Private _LOGONHISTORYDatabaseServer As String
    
    Private _LOGONHISTORYLogoffDate As System.Nullable(Of Date)
    
    Private _LOGONHISTORYLogonDate As System.Nullable(Of Date)
    
    Private _LOGONHISTORYLogonStatus As System.Nullable(Of Byte)
    
    Private _LOGONHISTORYLOGONHISTORYID As System.Nullable(Of System.Guid)
    
    Private _LOGONHISTORYUSERID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="LOGON HISTORY Application Name", Storage:="_LOGONHISTORYApplicationName", DbType:="NVarChar(64)")>  _
    Public Property LOGONHISTORYApplicationName() As String
        Get
            Return Me._LOGONHISTORYApplicationName
        End Get
        Set
            If (String.Equals(Me._LOGONHISTORYApplicationName, value) = false) Then
                Me._LOGONHISTORYApplicationName = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="LOGON HISTORY Application Version", Storage:="_LOGONHISTORYApplicationVersion", DbType:="NVarChar(64)")>  _
    Public Property LOGONHISTORYApplicationVersion() As String
        Get
            Return Me._LOGONHISTORYApplicationVersion
        End Get
        Set
            If (String.Equals(Me._LOGONHISTORYApplicationVersion, value) = false) Then
                Me._LOGONHISTORYApplicationVersion = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="LOGON HISTORY Client IP Address", Storage:="_LOGONHISTORYClientIPAddress", DbType:="NVarChar(64)")>  _
    Public Property LOGONHISTORYClientIPAddress() As String
        Get
            Return Me._LOGONHISTORYClientIPAddress
        End Get
        Set
            If (String.Equals(Me._LOGONHISTORYClientIPAddress, value) = false) Then
                Me._LOGONHISTORYClientIPAddress = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="LOGON HISTORY Client Machine", Storage:="_LOGONHISTORYClientMachine", DbType:="NVarChar(64)")>  _
    Public Property LOGONHISTORYClientMachine() As String
        Get
            Return Me._LOGONHISTORYClientMachine
        End Get
        Set
            If (String.Equals(Me._LOGONHISTORYClientMachine, value) = false) Then
                Me._LOGONHISTORYClientMachine = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="LOGON HISTORY Client Username", Storage:="_LOGONHISTORYClientUsername", DbType:="NVarChar(64)")>  _
    Public Property LOGONHISTORYClientUsername() As String
        Get
            Return Me._LOGONHISTORYClientUsername
        End Get
        Set
            If (String.Equals(Me._LOGONHISTORYClientUsername, value) = false) Then
                Me._LOGONHISTORYClientUsername = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="LOGON HISTORY Database Name", Storage:="_LOGONHISTORYDatabaseName", DbType:="NVarChar(64)")>  _
    Public Property LOGONHISTORYDatabaseName() As String
        Get
            Return Me._LOGONHISTORYDatabaseName
        End Get
        Set
            If (String.Equals(Me._LOGONHISTORYDatabaseName, value) = false) Then
                Me._LOGONHISTORYDatabaseName = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="LOGON HISTORY Database Server", Storage:="_LOGONHISTORYDatabaseServer", DbType:="NVarChar(64)")>  _
    Public Property LOGONHISTORYDatabaseServer() As String
        Get
            Return Me._LOGONHISTORYDatabaseServer
        End Get
        Set
            If (String.Equals(Me._LOGONHISTORYDatabaseServer, value) = false) Then
                Me._LOGONHISTORYDatabaseServer = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="LOGON HISTORY Logoff Date", Storage:="_LOGONHISTORYLogoffDate", DbType:="DateTime")>  _
    Public Property LOGONHISTORYLogoffDate() As System.Nullable(Of Date)
        Get
            Return Me._LOGONHISTORYLogoffDate
        End Get
        Set
            If (Me._LOGONHISTORYLogoffDate.Equals(value) = false) Then
                Me._LOGONHISTORYLogoffDate = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="LOGON HISTORY Logon Date", Storage:="_LOGONHISTORYLogonDate", DbType:="DateTime")>  _
    Public Property LOGONHISTORYLogonDate() As System.Nullable(Of Date)
        Get
            Return Me._LOGONHISTORYLogonDate
        End Get
        Set
            If (Me._LOGONHISTORYLogonDate.Equals(value) = false) Then
                Me._LOGONHISTORYLogonDate = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="LOGON HISTORY Logon Status", Storage:="_LOGONHISTORYLogonStatus", DbType:="TinyInt")>  _
    Public Property LOGONHISTORYLogonStatus() As System.Nullable(Of Byte)
        Get
            Return Me._LOGONHISTORYLogonStatus
        End Get
        Set
            If (Me._LOGONHISTORYLogonStatus.Equals(value) = false) Then
                Me._LOGONHISTORYLogonStatus = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="LOGONHISTORY LOGONHISTORYID", Storage:="_LOGONHISTORYLOGONHISTORYID", DbType:="UniqueIdentifier")>  _
    Public Property LOGONHISTORYLOGONHISTORYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._LOGONHISTORYLOGONHISTORYID
        End Get
        Set
            If (Me._LOGONHISTORYLOGONHISTORYID.Equals(value) = false) Then
                Me._LOGONHISTORYLOGONHISTORYID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="LOGONHISTORY USERID", Storage:="_LOGONHISTORYUSERID", DbType:="UniqueIdentifier")>  _
    Public Property LOGONHISTORYUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._LOGONHISTORYUSERID
        End Get
        Set
            If (Me._LOGONHISTORYUSERID.Equals(value) = false) Then
                Me._LOGONHISTORYUSERID = value
            End If
        End Set
    End Property
End Class
