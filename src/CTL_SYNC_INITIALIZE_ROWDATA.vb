' Maps one row of dbo.CTL_SYNC_INITIALIZE_ROWDATA to a LINQ to SQL entity that uses the same
' setter pattern: compare, raise changing, write, raise changed. The key combines ORDINAL, a
' rowversion that the database generates and that is read back on insert, with SYNCDBMAPID.
' ORDINAL is also the version column, and every other column is marked UpdateCheck.Never, so
' updates and deletes match on the key and ORDINAL. Apart from ORDINAL, no column is
' database-generated, so callers fill the others before insert.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions
Imports System.ComponentModel

<Table(Name:="dbo.CTL_SYNC_INITIALIZE_ROWDATA")> _
Public Class CTL_SYNC_INITIALIZE_ROWDATA
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Binary wraps the rowversion bytes; it stays Nothing until an insert or a load fills it.
    ''' </summary>
    Private _ORDINAL As Binary

    Private _SYNCDBMAPID As Short

    Private _SYNCROWID As System.Nullable(Of Integer)

    Private _ACTIONCODE As String

    Private _ACTIONDATE As Date

    Private _STATUS As String

    Private _TABLELUID As Short

    Private _ROWID1 As Guid

    Private _ROWID2 As System.Nullable(Of Guid)

    Private _ROWID3 As System.Nullable(Of Guid)

    Public Sub New()
        MyBase.New()
    End Sub
    ''' <summary>
    ''' The database writes this value, so one set here isn't sent on insert; AutoSync.OnInsert
    ''' reads the new rowversion back into _ORDINAL after SubmitChanges.
    ''' </summary>
    <Column(Storage:="_ORDINAL", AutoSync:=AutoSync.OnInsert, DbType:="rowversion NOT NULL", CanBeNull:=false, IsPrimaryKey:=true, IsDbGenerated:=true, IsVersion:=true, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ORDINAL() As Binary
        Get
            Return Me._ORDINAL
        End Get
        Set(ByVal value As Binary)
            ' Object.Equals handles Nothing on either side and otherwise defers to Binary's
            ' Equals, which compares the bytes.
            If (Object.Equals(Me._ORDINAL, value) = False) Then
                Me.SendPropertyChanging
                Me._ORDINAL = value
                Me.SendPropertyChanged("ORDINAL")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' As part of the key, SYNCDBMAPID gives the tracker the row's identity; changing it on an
    ''' attached entity is rejected at submit.
    ''' </summary>
    <Column(Storage:="_SYNCDBMAPID", DbType:="SmallInt NOT NULL", IsPrimaryKey:=true, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property SYNCDBMAPID() As Short
        Get
            Return Me._SYNCDBMAPID
        End Get
        Set(ByVal value As Short)
            If ((Me._SYNCDBMAPID = value)  _
                        = False) Then
                Me.SendPropertyChanging
                Me._SYNCDBMAPID = value
                Me.SendPropertyChanged("SYNCDBMAPID")
            End If
        End Set
    End Property
    
    <Column(Storage:="_SYNCROWID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property SYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._SYNCROWID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals treats two empty values as equal, so Nothing over Nothing raises no
            ' events, but Nothing to 0 does.
            If (Me._SYNCROWID.Equals(value) = False) Then
                Me.SendPropertyChanging
                Me._SYNCROWID = value
                Me.SendPropertyChanged("SYNCROWID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Char(2) is fixed width, so a one-letter code read back from the database arrives padded with
    ''' a trailing space, and String.Equals then sees it as different from the unpadded code.
    ''' </summary>
    <Column(Storage:="_ACTIONCODE", DbType:="Char(2) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ACTIONCODE() As String
        Get
            Return Me._ACTIONCODE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ACTIONCODE, value) = False) Then
                Me.SendPropertyChanging
                Me._ACTIONCODE = value
                Me.SendPropertyChanged("ACTIONCODE")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' A non-nullable Date that was never set holds Date.MinValue, below the SQL DateTime range, so
    ''' it needs a value before insert.
    ''' </summary>
    <Column(Storage:="_ACTIONDATE", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ACTIONDATE() As Date
        Get
            Return Me._ACTIONDATE
        End Get
        Set(ByVal value As Date)
            If ((Me._ACTIONDATE = value)  _
                        = False) Then
                Me.SendPropertyChanging
                Me._ACTIONDATE = value
                Me.SendPropertyChanged("ACTIONDATE")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The setter doesn't check length against Char(1), and CanBeNull false isn't enforced until
    ''' the row is written.
    ''' </summary>
    <Column(Storage:="_STATUS", DbType:="Char(1) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property STATUS() As String
        Get
            Return Me._STATUS
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._STATUS, value) = False) Then
                Me.SendPropertyChanging
                Me._STATUS = value
                Me.SendPropertyChanged("STATUS")
            End If
        End Set
    End Property
    
    <Column(Storage:="_TABLELUID", DbType:="SmallInt NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property TABLELUID() As Short
        Get
            Return Me._TABLELUID
        End Get
        Set(ByVal value As Short)
            If ((Me._TABLELUID = value)  _
                        = False) Then
                Me.SendPropertyChanging
                Me._TABLELUID = value
                Me.SendPropertyChanged("TABLELUID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' ROWID1 is a non-nullable Guid, so an unset row holds the default Guid rather than Nothing;
    ''' ROWID2 and ROWID3 are nullable and may stay empty.
    ''' </summary>
    <Column(Storage:="_ROWID1", DbType:="UniqueIdentifier NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ROWID1() As Guid
        Get
            Return Me._ROWID1
        End Get
        Set(ByVal value As Guid)
            ' Guid equality compares all 16 bytes, so any differing byte counts as a change.
            If ((Me._ROWID1 = value)  _
                        = False) Then
                Me.SendPropertyChanging
                Me._ROWID1 = value
                Me.SendPropertyChanged("ROWID1")
            End If
        End Set
    End Property
    
    <Column(Storage:="_ROWID2", DbType:="UniqueIdentifier", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ROWID2() As System.Nullable(Of Guid)
        Get
            Return Me._ROWID2
        End Get
        Set(ByVal value As System.Nullable(Of Guid))
            If (Me._ROWID2.Equals(value) = False) Then
                Me.SendPropertyChanging
                Me._ROWID2 = value
                Me.SendPropertyChanged("ROWID2")
            End If
        End Set
    End Property
    
    <Column(Storage:="_ROWID3", DbType:="UniqueIdentifier", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ROWID3() As System.Nullable(Of Guid)
        Get
            Return Me._ROWID3
        End Get
        Set(ByVal value As System.Nullable(Of Guid))
            If (Me._ROWID3.Equals(value) = False) Then
                Me.SendPropertyChanging
                Me._ROWID3 = value
                Me.SendPropertyChanged("ROWID3")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Skips raising when nothing is subscribed; it runs before the field changes so a tracker can
    ''' snapshot the original values.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Raised after the write and carries the property name, e.g. "STATUS" after STATUS changes.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
