' Maps dbo.CTL_SYNC_INITIALIZE_ROWSCHEMA for LINQ to SQL as a flat row with no associations. The
' key is composite: a server-generated rowversion ORDINAL plus a caller-supplied SYNCDBMAPID.
' ORDINAL is the version member and every other column sets UpdateCheck.Never, so
' optimistic-concurrency checks on update rest on ORDINAL instead of comparing each column's
' original value. Each setter compares the new value with the stored one and, only when they
' differ, raises PropertyChanging, writes the field and raises PropertyChanged.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Table(Name:="dbo.CTL_SYNC_INITIALIZE_ROWSCHEMA")> _
Public Class CTL_SYNC_INITIALIZE_ROWSCHEMA
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Raw rowversion bytes that the server sets on write; the application never chooses them.
    ''' </summary>
    Private _ORDINAL As System.Data.Linq.Binary

    ''' <summary>
    ''' The caller must set this part of the key before insert, because the database does not
    ''' generate it.
    ''' </summary>
    Private _SYNCDBMAPID As Short

    ''' <summary>
    ''' Nothing is stored as NULL in the Int column.
    ''' </summary>
    Private _SYNCROWID As System.Nullable(Of Integer)

    ''' <summary>
    ''' Char(2) pads shorter values, so a code saved as "A" comes back as "A " and then compares
    ''' unequal to "A" in the setter's test.
    ''' </summary>
    Private _ACTIONCODE As String

    ''' <summary>
    ''' DateTime columns keep roughly three-millisecond precision, so a value read back may not
    ''' equal the exact Date that was written.
    ''' </summary>
    Private _ACTIONDATE As Date

    Private _STATUS As String

    Private _TABLELUID As Short

    Private _ROWID1 As System.Guid

    ''' <summary>
    ''' ROWID1 is required, while this field and ROWID3 may be NULL.
    ''' </summary>
    Private _ROWID2 As System.Nullable(Of System.Guid)

    Private _ROWID3 As System.Nullable(Of System.Guid)

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' IsDbGenerated with AutoSync.OnInsert reads the new rowversion back after insert, and
    ''' IsVersion makes it the column used to detect concurrent edits.
    ''' </summary>
    <Column(Storage:="_ORDINAL", AutoSync:=AutoSync.OnInsert, DbType:="rowversion NOT NULL", CanBeNull:=False, IsPrimaryKey:=True, IsDbGenerated:=True, IsVersion:=True, UpdateCheck:=UpdateCheck.Never)> _
    Public Property ORDINAL() As System.Data.Linq.Binary
        Get
            Return Me._ORDINAL
        End Get
        Set(ByVal value As System.Data.Linq.Binary)
            ' Object.Equals tolerates Nothing on either side and otherwise uses Binary's own
            ' equality.
            If (Object.Equals(Me._ORDINAL, value) = False) Then
                Me.SendPropertyChanging()
                Me._ORDINAL = value
                Me.SendPropertyChanged("ORDINAL")
            End If
        End Set
    End Property

    <Column(Storage:="_SYNCDBMAPID", DbType:="SmallInt NOT NULL", IsPrimaryKey:=True, UpdateCheck:=UpdateCheck.Never)> _
    Public Property SYNCDBMAPID() As Short
        Get
            Return Me._SYNCDBMAPID
        End Get
        Set(ByVal value As Short)
            If (Me._SYNCDBMAPID <> value) Then
                Me.SendPropertyChanging()
                Me._SYNCDBMAPID = value
                Me.SendPropertyChanged("SYNCDBMAPID")
            End If
        End Set
    End Property

    <Column(Storage:="_SYNCROWID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)> _
    Public Property SYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._SYNCROWID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable.Equals counts two Nothing values as equal, so clearing an already empty
            ' value raises no events.
            If (Me._SYNCROWID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._SYNCROWID = value
                Me.SendPropertyChanged("SYNCROWID")
            End If
        End Set
    End Property

    <Column(Storage:="_ACTIONCODE", DbType:="Char(2) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)> _
    Public Property ACTIONCODE() As String
        Get
            Return Me._ACTIONCODE
        End Get
        Set(ByVal value As String)
            ' The comparison is ordinal and case-sensitive, so "a" and "A" count as different and
            ' raise events.
            If (String.Equals(Me._ACTIONCODE, value) = False) Then
                Me.SendPropertyChanging()
                Me._ACTIONCODE = value
                Me.SendPropertyChanged("ACTIONCODE")
            End If
        End Set
    End Property

    <Column(Storage:="_ACTIONDATE", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ACTIONDATE() As Date
        Get
            Return Me._ACTIONDATE
        End Get
        Set(ByVal value As Date)
            ' Date.Equals compares ticks, so values that differ by a single tick count as
            ' different.
            If (Date.Equals(Me._ACTIONDATE, value) = False) Then
                Me.SendPropertyChanging()
                Me._ACTIONDATE = value
                Me.SendPropertyChanged("ACTIONDATE")
            End If
        End Set
    End Property

    <Column(Storage:="_STATUS", DbType:="Char(1) NOT NULL", CanBeNull:=False, UpdateCheck:=UpdateCheck.Never)> _
    Public Property [STATUS]() As String
        Get
            Return Me._STATUS
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._STATUS, value) = False) Then
                Me.SendPropertyChanging()
                Me._STATUS = value
                Me.SendPropertyChanged("STATUS")
            End If
        End Set
    End Property

    <Column(Storage:="_TABLELUID", DbType:="SmallInt NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property TABLELUID() As Short
        Get
            Return Me._TABLELUID
        End Get
        Set(ByVal value As Short)
            If (Me._TABLELUID <> value) Then
                Me.SendPropertyChanging()
                Me._TABLELUID = value
                Me.SendPropertyChanged("TABLELUID")
            End If
        End Set
    End Property

    <Column(Storage:="_ROWID1", DbType:="UniqueIdentifier NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ROWID1() As System.Guid
        Get
            Return Me._ROWID1
        End Get
        Set(ByVal value As System.Guid)
            If (Me._ROWID1 <> value) Then
                Me.SendPropertyChanging()
                Me._ROWID1 = value
                Me.SendPropertyChanged("ROWID1")
            End If
        End Set
    End Property

    <Column(Storage:="_ROWID2", DbType:="UniqueIdentifier", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ROWID2() As System.Nullable(Of System.Guid)
        Get
            Return Me._ROWID2
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._ROWID2.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ROWID2 = value
                Me.SendPropertyChanged("ROWID2")
            End If
        End Set
    End Property

    <Column(Storage:="_ROWID3", DbType:="UniqueIdentifier", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ROWID3() As System.Nullable(Of System.Guid)
        Get
            Return Me._ROWID3
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._ROWID3.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ROWID3 = value
                Me.SendPropertyChanged("ROWID3")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Called only by the setters above, since this type has no collections to attach.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
