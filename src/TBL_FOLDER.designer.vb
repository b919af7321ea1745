Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_FOLDER")> _
Public Class TBL_FOLDER
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _FOLDERID As Byte
    
    Private _PATH As String
    
    Private _ISPRIVILEGED As Boolean
    
    Private _EXTENSIONS As String
    
    Private _TABLENAME As String
    
    Private _CTL_SYNCDBMAP_ROWFILE As EntitySet(Of CTL_SYNCDBMAP_ROWFILE)
    
    Private _CTL_SYNCROW_FILE As EntitySet(Of CTL_SYNCROW_FILE)
    
    Public Sub New()
        MyBase.New
        Me._CTL_SYNCDBMAP_ROWFILE = New EntitySet(Of CTL_SYNCDBMAP_ROWFILE)(AddressOf Me.attach_CTL_SYNCDBMAP_ROWFILE, AddressOf Me.detach_CTL_SYNCDBMAP_ROWFILE)
        Me._CTL_SYNCROW_FILE = New EntitySet(Of CTL_SYNCROW_FILE)(AddressOf Me.attach_CTL_SYNCROW_FILE, AddressOf Me.detach_CTL_SYNCROW_FILE)
    End Sub
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FOLDERID", DbType:="TinyInt NOT NULL", IsPrimaryKey:=true)>  _
    Public Property FOLDERID() As Byte
        Get
            Return Me._FOLDERID
        End Get
        Set
            If ((Me._FOLDERID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._FOLDERID = value
                Me.SendPropertyChanged("FOLDERID")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PATH", DbType:="NVarChar(256) NOT NULL", CanBeNull:=false)>  _
    Public Property PATH() As String
        Get
            Return Me._PATH
        End Get
        Set
            If (String.Equals(Me._PATH, value) = false) Then
                Me.SendPropertyChanging
                Me._PATH = value
                Me.SendPropertyChanged("PATH")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISPRIVILEGED", DbType:="Bit NOT NULL")>  _
    Public Property ISPRIVILEGED() As Boolean
        Get
            Return Me._ISPRIVILEGED
        End Get
        Set
            If ((Me._ISPRIVILEGED = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISPRIVILEGED = value
                Me.SendPropertyChanged("ISPRIVILEGED")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EXTENSIONS", DbType:="NVarChar(1024)")>  _
    Public Property EXTENSIONS() As String
        Get
            Return Me._EXTENSIONS
        End Get
        Set
            If (String.Equals(Me._EXTENSIONS, value) = false) Then
                Me.SendPropertyChanging
                Me._EXTENSIONS = value
                Me.SendPropertyChanged("EXTENSIONS")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLENAME", DbType:="NVarChar(32)")>  _
    Public Property TABLENAME() As String
        Get
            Return Me._TABLENAME
        End Get
        Set
            If (String.Equals(Me._TABLENAME, value) = false) Then
                Me.SendPropertyChanging
                Me._TABLENAME = value
                Me.SendPropertyChanged("TABLENAME")
            End If
        End Set
    End Property
    
    <System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCDBMAP_ROWFILE_FOLDERID_FK", Storage:="_CTL_SYNCDBMAP_ROWFILE", ThisKey:="FOLDERID", OtherKey:="FOLDERID", DeleteRule:="NO ACTION")>  _
    Public Property CTL_SYNCDBMAP_ROWFILE() As EntitySet(Of CTL_SYNCDBMAP_ROWFILE)
        Get
            Return Me._CTL_SYNCDBMAP_ROWFILE
        End Get
        Set
            Me._CTL_SYNCDBMAP_ROWFILE.Assign(value)
        End Set
    End Property
    
    <System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCROW_FILE_FOLDERID_FK", Storage:="_CTL_SYNCROW_FILE", ThisKey:="FOLDERID", OtherKey:="FOLDERID", DeleteRule:="NO ACTION")>  _
    Public Property CTL_SYNCROW_FILE() As EntitySet(Of CTL_SYNCROW_FILE)
        Get
            Return Me._CTL_SYNCROW_FILE
        End Get
        Set
            Me._CTL_SYNCROW_FILE.Assign(value)
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    Private Sub attach_CTL_SYNCDBMAP_ROWFILE(ByVal entity As CTL_SYNCDBMAP_ROWFILE)
        Me.SendPropertyChanging
        entity.TBL_FOLDER = Me
    End Sub
    
    Private Sub detach_CTL_SYNCDBMAP_ROWFILE(ByVal entity As CTL_SYNCDBMAP_ROWFILE)
        Me.SendPropertyChanging
        entity.TBL_FOLDER = Nothing
    End Sub
    
    Private Sub attach_CTL_SYNCROW_FILE(ByVal entity As CTL_SYNCROW_FILE)
        Me.SendPropertyChanging
        entity.TBL_FOLDER = Me
    End Sub
    
    Private Sub detach_CTL_SYNCROW_FILE(ByVal entity As CTL_SYNCROW_FILE)
        Me.SendPropertyChanging
        entity.TBL_FOLDER = Nothing
    End Sub
End Class
