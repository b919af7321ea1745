' Maps one row of the dbo.CTL_SQLTRACE table to a LINQ to SQL entity whose public properties each
' front a private storage field. Each setter compares the incoming value with the stored one. Only
' when they differ does it raise PropertyChanging, write the field, and then raise PropertyChanged
' with the property's name. That order lets a tracking DataContext copy the original values before
' a field is overwritten. Because each Column attribute names a Storage field, loading from the
' database fills the fields directly, without running the setters or raising events.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions
Imports System.ComponentModel

<Table(Name:="dbo.CTL_SQLTRACE")> _
Public Class CTL_SQLTRACE
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared PropertyChangingEventArgs with an empty name serves every changing notification,
    ''' so no object is allocated per set; listeners therefore can't tell from it which property is
    ''' about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _SQLTRACEID As Integer

    Private _OBJECTNAME As String

    Private _MISC_INFO As String

    Private _STMT_TIME As Date

    Private _SPID As Integer

    Private _SQL_LOGIN As String

    Private _CLIENTMACHINE As String

    Private _CLIENTADDRESS As String

    Private _NUMREADS As System.Nullable(Of Integer)

    Private _NUMWRITES As System.Nullable(Of Integer)

    Private _SQLSTMT As String

    Public Sub New()
        MyBase.New()
    End Sub
    ''' <summary>
    ''' SQLTRACEID is the identity key: the database assigns it on insert and AutoSync.OnInsert
    ''' copies it back into _SQLTRACEID after SubmitChanges, so a value set here before insert is
    ''' not the one that gets stored.
    ''' </summary>
    <Column(Storage:="_SQLTRACEID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>  _
    Public Property SQLTRACEID() As Integer
        Get
            Return Me._SQLTRACEID
        End Get
        Set(ByVal value As Integer)
            ' Equality guard used the same way by every setter: assigning the current value raises
            ' no events, so a tracker records no change.
            If ((Me._SQLTRACEID = value)  _
                        = False) Then
                Me.SendPropertyChanging
                Me._SQLTRACEID = value
                Me.SendPropertyChanged("SQLTRACEID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The setter doesn't check the length against VarChar(64); an overlong value passes here and
    ''' only meets the column limit when the row is written.
    ''' </summary>
    <Column(Storage:="_OBJECTNAME", DbType:="VarChar(64)")>  _
    Public Property OBJECTNAME() As String
        Get
            Return Me._OBJECTNAME
        End Get
        Set(ByVal value As String)
            ' String.Equals treats Nothing and an empty string as different, so changing Nothing
            ' to "" or back raises both events.
            If (String.Equals(Me._OBJECTNAME, value) = False) Then
                Me.SendPropertyChanging
                Me._OBJECTNAME = value
                Me.SendPropertyChanged("OBJECTNAME")
            End If
        End Set
    End Property
    
    <Column(Storage:="_MISC_INFO", DbType:="NVarChar(2048)")>  _
    Public Property MISC_INFO() As String
        Get
            Return Me._MISC_INFO
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MISC_INFO, value) = False) Then
                Me.SendPropertyChanging
                Me._MISC_INFO = value
                Me.SendPropertyChanged("MISC_INFO")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' A non-nullable Date that was never set holds Date.MinValue, which lies below the range of
    ''' the SQL DateTime type, so this needs a real value before insert.
    ''' </summary>
    <Column(Storage:="_STMT_TIME", DbType:="DateTime NOT NULL")>  _
    Public Property STMT_TIME() As Date
        Get
            Return Me._STMT_TIME
        End Get
        Set(ByVal value As Date)
            If ((Me._STMT_TIME = value) _
                        = False) Then
                Me.SendPropertyChanging
                Me._STMT_TIME = value
                Me.SendPropertyChanged("STMT_TIME")
            End If
        End Set
    End Property
    
    <Column(Storage:="_SPID", DbType:="Int NOT NULL")>  _
    Public Property SPID() As Integer
        Get
            Return Me._SPID
        End Get
        Set(ByVal value As Integer)
            If ((Me._SPID = value)  _
                        = False) Then
                Me.SendPropertyChanging
                Me._SPID = value
                Me.SendPropertyChanged("SPID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' CanBeNull false tells the mapping the column is required, but the setter still accepts
    ''' Nothing; the NOT NULL rule only applies when the row is written.
    ''' </summary>
    <Column(Storage:="_SQL_LOGIN", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
    Public Property SQL_LOGIN() As String
        Get
            Return Me._SQL_LOGIN
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SQL_LOGIN, value) = False) Then
                Me.SendPropertyChanging
                Me._SQL_LOGIN = value
                Me.SendPropertyChanged("SQL_LOGIN")
            End If
        End Set
    End Property
    
    <Column(Storage:="_CLIENTMACHINE", DbType:="NVarChar(64)")>  _
    Public Property CLIENTMACHINE() As String
        Get
            Return Me._CLIENTMACHINE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CLIENTMACHINE, value) = False) Then
                Me.SendPropertyChanging
                Me._CLIENTMACHINE = value
                Me.SendPropertyChanged("CLIENTMACHINE")
            End If
        End Set
    End Property
    
    <Column(Storage:="_CLIENTADDRESS", DbType:="NVarChar(48)")>  _
    Public Property CLIENTADDRESS() As String
        Get
            Return Me._CLIENTADDRESS
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CLIENTADDRESS, value) = False) Then
                Me.SendPropertyChanging
                Me._CLIENTADDRESS = value
                Me.SendPropertyChanged("CLIENTADDRESS")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Equals counts two empty values as equal, so setting Nothing over Nothing raises
    ''' nothing, while changing Nothing to 0 raises both events.
    ''' </summary>
    <Column(Storage:="_NUMREADS", DbType:="Int")>  _
    Public Property NUMREADS() As System.Nullable(Of Integer)
        Get
            Return Me._NUMREADS
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._NUMREADS.Equals(value) = False) Then
                Me.SendPropertyChanging
                Me._NUMREADS = value
                Me.SendPropertyChanged("NUMREADS")
            End If
        End Set
    End Property
    
    <Column(Storage:="_NUMWRITES", DbType:="Int")>  _
    Public Property NUMWRITES() As System.Nullable(Of Integer)
        Get
            Return Me._NUMWRITES
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._NUMWRITES.Equals(value) = False) Then
                Me.SendPropertyChanging
                Me._NUMWRITES = value
                Me.SendPropertyChanged("NUMWRITES")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' UpdateCheck.Never leaves this NVarChar(MAX) text out of the optimistic concurrency check, so
    ''' an update matches on the other columns, which keep the default check.
    ''' </summary>
    <Column(Storage:="_SQLSTMT", DbType:="NVarChar(MAX)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property SQLSTMT() As String
        Get
            Return Me._SQLSTMT
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SQLSTMT, value) = False) Then
                Me.SendPropertyChanging
                Me._SQLSTMT = value
                Me.SendPropertyChanged("SQLSTMT")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raised before the field is overwritten and skipped when no handler is attached; Overridable
    ''' so a subclass can hook notification.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Raised after the field holds the new value and carries the property name, e.g. "SPID" once
    ''' SPID goes from 51 to 52.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
