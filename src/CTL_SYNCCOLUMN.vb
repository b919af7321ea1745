' Maps dbo.CTL_SYNCCOLUMN for LINQ to SQL: each row pairs a database-generated small-int
' COLUMNLUID with a required COLUMNID GUID and owns the update-column rows that carry its
' COLUMNLUID. Setters raise changing and changed events around each write, and the set's attach
' and detach callbacks keep each child's CTL_SYNCCOLUMN reference in step.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Table(Name:="dbo.CTL_SYNCCOLUMN")> _
Public Class CTL_SYNCCOLUMN
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Identity key, filled from the database after insert through AutoSync.OnInsert.
    ''' </summary>
    Private _COLUMNLUID As Short

    Private _COLUMNID As System.Guid

    Private _CTL_SYNCROW_UPDATECOLUMN As EntitySet(Of CTL_SYNCROW_UPDATECOLUMN)

    Public Sub New()
        MyBase.New()
        ' The callbacks make every Add or Remove on the set update the child's back-reference.
        Me._CTL_SYNCROW_UPDATECOLUMN = New EntitySet(Of CTL_SYNCROW_UPDATECOLUMN)(AddressOf Me.attach_CTL_SYNCROW_UPDATECOLUMN, AddressOf Me.detach_CTL_SYNCROW_UPDATECOLUMN)
    End Sub

    <Column(Storage:="_COLUMNLUID", AutoSync:=AutoSync.OnInsert, DbType:="SmallInt NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property COLUMNLUID() As Short
        Get
            Return Me._COLUMNLUID
        End Get
        Set(ByVal value As Short)
            If (Me._COLUMNLUID <> value) Then
                Me.SendPropertyChanging()
                Me._COLUMNLUID = value
                Me.SendPropertyChanged("COLUMNLUID")
            End If
        End Set
    End Property

    <Column(Storage:="_COLUMNID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property COLUMNID() As System.Guid
        Get
            Return Me._COLUMNID
        End Get
        Set(ByVal value As System.Guid)
            ' Guid comparison by value suppresses events when the same GUID is assigned again.
            If (Me._COLUMNID <> value) Then
                Me.SendPropertyChanging()
                Me._COLUMNID = value
                Me.SendPropertyChanged("COLUMNID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Under the CASCADE rule, deleting a column row in the database also deletes the update-column
    ''' rows that reference it.
    ''' </summary>
    <Association(Name:="SYNCROW_UPDATECOLUMN_COLUMNLUID_FK", Storage:="_CTL_SYNCROW_UPDATECOLUMN", ThisKey:="COLUMNLUID", OtherKey:="COLUMNLUID", DeleteRule:="CASCADE")> _
    Public Property CTL_SYNCROW_UPDATECOLUMN() As EntitySet(Of CTL_SYNCROW_UPDATECOLUMN)
        Get
            Return Me._CTL_SYNCROW_UPDATECOLUMN
        End Get
        Set(ByVal value As EntitySet(Of CTL_SYNCROW_UPDATECOLUMN))
            ' The incoming items are copied into this set, so the attach callback runs for each of
            ' them.
            Me._CTL_SYNCROW_UPDATECOLUMN.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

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

    ''' <summary>
    ''' Changing is raised on this column before the child is pointed back at it.
    ''' </summary>
    Private Sub attach_CTL_SYNCROW_UPDATECOLUMN(ByVal entity As CTL_SYNCROW_UPDATECOLUMN)
        Me.SendPropertyChanging()
        entity.CTL_SYNCCOLUMN = Me
    End Sub

    Private Sub detach_CTL_SYNCROW_UPDATECOLUMN(ByVal entity As CTL_SYNCROW_UPDATECOLUMN)
        Me.SendPropertyChanging()
        entity.CTL_SYNCCOLUMN = Nothing
    End Sub
End Class
