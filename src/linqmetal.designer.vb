Option Explicit On
Option Strict On
#Region "Generated Code"
Imports System 
Imports System.ComponentModel
Imports System.Data 
Imports System.Collections.Generic
Imports System.Data.Linq
Imports System.Data.Linq.Mapping 

<Table(Name:="dbo.CTL_OLEDBVIEW_JOINDATA")>  _
Public Class CTL_OLEDBVIEW_JOINDATA
    Implements INotifyPropertyChanging, INotifyPropertyChanged
     
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
     
    Public Sub New()
        MyBase.New
        Me._CTL_OLEDBVIEW = Nothing
    End Sub
     
    Private _VIEWNAME As String 
     
    Private _PARENT_VIEWNAME As String 
     
    Private _VIEW_JOINCOLUMN As String 
     
    Private _PARENT_JOINCOLUMN As String 
     
    Private _JOINTYPE As String 
     
    Private _CTL_OLEDBVIEW As EntityRef(Of CTL_OLEDBVIEW)
     
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging 
     
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
     
    <Column(Storage:="_VIEWNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
    Public Property VIEWNAME() As String
        Get
            Return Me._VIEWNAME
        End Get
        Set
            If (String.Equals(Me._VIEWNAME, value)  _
                        = false) Then 
                If Me._CTL_OLEDBVIEW.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._VIEWNAME = value
                Me.SendPropertyChanged("VIEWNAME")
            End If 
        End Set
    End Property
     
    <Column(Storage:="_PARENT_VIEWNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
    Public Property PARENT_VIEWNAME() As String
        Get
            Return Me._PARENT_VIEWNAME
        End Get
        Set
            If (String.Equals(Me._PARENT_VIEWNAME, value)  _
                        = false) Then 
                Me.SendPropertyChanging
                Me._PARENT_VIEWNAME = value
                Me.SendPropertyChanged("PARENT_VIEWNAME")
            End If 
        End Set
    End Property
     
    <Column(Storage:="_VIEW_JOINCOLUMN", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property VIEW_JOINCOLUMN() As String
        Get
            Return Me._VIEW_JOINCOLUMN
        End Get
        Set
            If (String.Equals(Me._VIEW_JOINCOLUMN, value)  _
                        = false) Then 
                Me.SendPropertyChanging
                Me._VIEW_JOINCOLUMN = value
                Me.SendPropertyChanged("VIEW_JOINCOLUMN")
            End If 
        End Set
    End Property
     
    <Column(Storage:="_PARENT_JOINCOLUMN", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property PARENT_JOINCOLUMN() As String
        Get
            Return Me._PARENT_JOINCOLUMN
        End Get
        Set
            If (String.Equals(Me._PARENT_JOINCOLUMN, value)  _
                        = false) Then 
                Me.SendPropertyChanging
                Me._PARENT_JOINCOLUMN = value
                Me.SendPropertyChanged("PARENT_JOINCOLUMN")
            End If 
        End Set
    End Property
     
    <Column(Storage:="_JOINTYPE", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property JOINTYPE() As String
        Get
            Return Me._JOINTYPE
        End Get
        Set
            If (String.Equals(Me._JOINTYPE, value)  _
                        = false) Then 
                Me.SendPropertyChanging
                Me._JOINTYPE = value
                Me.SendPropertyChanged("JOINTYPE")
            End If 
        End Set
    End Property
     
    <Association(Name:="OLEDBVIEW_JOINDATA_VIEWNAME_FK", Storage:="_CTL_OLEDBVIEW", ThisKey:="VIEWNAME", OtherKey:="VIEWNAME", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property CTL_OLEDBVIEW() As CTL_OLEDBVIEW
        Get
            Return Me._CTL_OLEDBVIEW.Entity
        End Get
        Set
            Dim previousValue As CTL_OLEDBVIEW = Me._CTL_OLEDBVIEW.Entity
            If ((Object.Equals(previousValue, value)  _
                        = false) OrElse (Me._CTL_OLEDBVIEW.HasLoadedOrAssignedValue = false)) Then 
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then 
                    Me._CTL_OLEDBVIEW.Entity = Nothing
                    previousValue.CTL_OLEDBVIEW_JOINDATA.Remove(Me)
                End If 
                Me._CTL_OLEDBVIEW.Entity = value
                If (Not (value) Is Nothing) Then 
                    value.CTL_OLEDBVIEW_JOINDATA.Add(Me)
                    Me._VIEWNAME = value.VIEWNAME
                Else 
                    Me._VIEWNAME = CType(Nothing,String)
                End If 
                Me.SendPropertyChanged("CTL_OLEDBVIEW")
            End If 
        End Set
    End Property
     
    Protected Overridable Sub SendPropertyChanging() 
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then 
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If 
    End Sub
     
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String]) 
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then 
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If 
    End Sub
End Class 

<Table(Name:="dbo.CTL_OLEDBVIEW_KEYINDEX")>  _
Public Class CTL_OLEDBVIEW_KEYINDEX
    Implements INotifyPropertyChanging, INotifyPropertyChanged
     
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
     
    Public Sub New()
        MyBase.New
        Me._CTL_OLEDBVIEW_KEYINDEX_SYSCOLUMN = New EntitySet(Of CTL_OLEDBVIEW_KEYINDEX_SYSCOLUMN)(AddressOf Me.attach_CTL_OLEDBVIEW_KEYINDEX_SYSCOLUMN, AddressOf Me.detach_CTL_OLEDBVIEW_KEYINDEX_SYSCOLUMN)
        Me._CTL_OLEDBVIEW = Nothing
    End Sub
     
    Private _KEYINDEXID As System.Guid 
     
    Private _VIEWNAME As String 
     
    Private _KEYINDEXNAME As String 
     
    Private _KEYINDEXTYPE As String 
     
    Private _PRIMARYKEY_NAME As String 
     
    Private _CTL_OLEDBVIEW_KEYINDEX_SYSCOLUMN As EntitySet(Of CTL_OLEDBVIEW_KEYINDEX_SYSCOLUMN)
     
    Private _CTL_OLEDBVIEW As EntityRef(Of CTL_OLEDBVIEW)
     
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging 
     
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
     
    <Column(Storage:="_KEYINDEXID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property KEYINDEXID() As System.Guid
        Get
            Return Me._KEYINDEXID
        End Get
        Set
            If ((Me._KEYINDEXID = value)  _
                        = false) Then 
                Me.SendPropertyChanging
                Me._KEYINDEXID = value
                Me.SendPropertyChanged("KEYINDEXID")
            End If 
        End Set
    End Property
     
    <Column(Storage:="_VIEWNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property VIEWNAME() As String
        Get
            Return Me._VIEWNAME
        End Get
        Set
            If (String.Equals(Me._VIEWNAME, value)  _
                        = false) Then 
                If Me._CTL_OLEDBVIEW.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._VIEWNAME = value
                Me.SendPropertyChanged("VIEWNAME")
            End If 
        End Set
    End Property
     
    <Column(Storage:="_KEYINDEXNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property KEYINDEXNAME() As String
        Get
            Return Me._KEYINDEXNAME
        End Get
        Set
            If (String.Equals(Me._KEYINDEXNAME, value)  _
                        = false) Then 
                Me.SendPropertyChanging
                Me._KEYINDEXNAME = value
                Me.SendPropertyChanged("KEYINDEXNAME")
            End If 
        End Set
    End Property
     
    <Column(Storage:="_KEYINDEXTYPE", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property KEYINDEXTYPE() As String
        Get
            Return Me._KEYINDEXTYPE
        End Get
        Set
            If (String.Equals(Me._KEYINDEXTYPE, value)  _
                        = false) Then 
                Me.SendPropertyChanging
                Me._KEYINDEXTYPE = value
                Me.SendPropertyChanged("KEYINDEXTYPE")
            End If 
        End Set
    End Property
     
    <Column(Storage:="_PRIMARYKEY_NAME", DbType:="NVarChar(64)")>  _
    Public Property PRIMARYKEY_NAME() As String
        Get
            Return Me._PRIMARYKEY_NAME
        End Get
        Set
            If (String.Equals(Me._PRIMARYKEY_NAME, value)  _
                        = false) Then 
                Me.SendPropertyChanging
                Me._PRIMARYKEY_NAME = value
                Me.SendPropertyChanged("PRIMARYKEY_NAME")
            End If 
        End Set
    End Property
     
    <Association(Name:="OLEDBVIEW_KEYINDEX_SYSCOLUMN_KEYINDEXID_FK", Storage:="_CTL_OLEDBVIEW_KEYINDEX_SYSCOLUMN", ThisKey:="KEYINDEXID", OtherKey:="KEYINDEXID", DeleteRule:="CASCADE")>  _
    Public Property CTL_OLEDBVIEW_KEYINDEX_SYSCOLUMN() As EntitySet(Of CTL_OLEDBVIEW_KEYINDEX_SYSCOLUMN)
        Get
            Return Me._CTL_OLEDBVIEW_KEYINDEX_SYSCOLUMN
        End Get
        Set
            Me._CTL_OLEDBVIEW_KEYINDEX_SYSCOLUMN.Assign(value)
        End Set
    End Property
     
    <Association(Name:="OLEDBVIEW_KEYINDEX_VIEWNAME_FK", Storage:="_CTL_OLEDBVIEW", ThisKey:="VIEWNAME", OtherKey:="VIEWNAME", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property CTL_OLEDBVIEW() As CTL_OLEDBVIEW
        Get
            Return Me._CTL_OLEDBVIEW.Entity
        End Get
        Set
            Dim previousValue As CTL_OLEDBVIEW = Me._CTL_OLEDBVIEW.Entity
            If ((Object.Equals(previousValue, value)  _
                        = false) OrElse (Me._CTL_OLEDBVIEW.HasLoadedOrAssignedValue = false)) Then 
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then 
                    Me._CTL_OLEDBVIEW.Entity = Nothing
                    previousValue.CTL_OLEDBVIEW_KEYINDEX.Remove(Me)
                End If 
                Me._CTL_OLEDBVIEW.Entity = value
                If (Not (value) Is Nothing) Then 
                    value.CTL_OLEDBVIEW_KEYINDEX.Add(Me)
                    Me._VIEWNAME = value.VIEWNAME
                Else 
                    Me._VIEWNAME = CType(Nothing,String)
                End If 
                Me.SendPropertyChanged("CTL_OLEDBVIEW")
            End If 
        End Set
    End Property
     
    Protected Overridable Sub SendPropertyChanging() 
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then 
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If 
    End Sub
     
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String]) 
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then 
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If 
    End Sub
     
    Private Sub attach_CTL_OLEDBVIEW_KEYINDEX_SYSCOLUMN(ByVal entity As CTL_OLEDBVIEW_KEYINDEX_SYSCOLUMN) 
        Me.SendPropertyChanging
        entity.CTL_OLEDBVIEW_KEYINDEX = Me
    End Sub
     
    Private Sub detach_CTL_OLEDBVIEW_KEYINDEX_SYSCOLUMN(ByVal entity As CTL_OLEDBVIEW_KEYINDEX_SYSCOLUMN) 
        Me.SendPropertyChanging
        entity.CTL_OLEDBVIEW_KEYINDEX = Nothing
    End Sub
End Class 

<Table(Name:="dbo.CTL_OLEDBVIEW_KEYINDEX_SYSCOLUMN")>  _
Public Class CTL_OLEDBVIEW_KEYINDEX_SYSCOLUMN
    Implements INotifyPropertyChanging, INotifyPropertyChanged
     
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
     
    Public Sub New()
        MyBase.New
        Me._CTL_OLEDBVIEW_KEYINDEX = Nothing
    End Sub
     
    Private _KEYINDEXID As System.Guid 
     
    Private _COLUMNNAME As String 
     
    Private _COLUMNID As System.Guid 
     
    Private _ORDINAL As Short 
     
    Private _CTL_OLEDBVIEW_KEYINDEX As EntityRef(Of CTL_OLEDBVIEW_KEYINDEX)
     
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging 
     
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
     
    <Column(Storage:="_KEYINDEXID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property KEYINDEXID() As System.Guid
        Get
            Return Me._KEYINDEXID
        End Get
        Set
            If ((Me._KEYINDEXID = value)  _
                        = false) Then 
                If Me._CTL_OLEDBVIEW_KEYINDEX.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._KEYINDEXID = value
                Me.SendPropertyChanged("KEYINDEXID")
            End If 
        End Set
    End Property
     
    <Column(Storage:="_COLUMNNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
    Public Property COLUMNNAME() As String
        Get
            Return Me._COLUMNNAME
        End Get
        Set
            If (String.Equals(Me._COLUMNNAME, value)  _
                        = false) Then 
                Me.SendPropertyChanging
                Me._COLUMNNAME = value
                Me.SendPropertyChanged("COLUMNNAME")
            End If 
        End Set
    End Property
     
    <Column(Storage:="_COLUMNID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property COLUMNID() As System.Guid
        Get
            Return Me._COLUMNID
        End Get
        Set
            If ((Me._COLUMNID = value)  _
                        = false) Then 
                Me.SendPropertyChanging
                Me._COLUMNID = value
                Me.SendPropertyChanged("COLUMNID")
            End If 
        End Set
    End Property
     
    <Column(Storage:="_ORDINAL", DbType:="SmallInt NOT NULL")>  _
    Public Property ORDINAL() As Short
        Get
            Return Me._ORDINAL
        End Get
        Set
            If ((Me._ORDINAL = value)  _
                        = false) Then 
                Me.SendPropertyChanging
                Me._ORDINAL = value
                Me.SendPropertyChanged("ORDINAL")
            End If 
        End Set
    End Property
     
    <Association(Name:="OLEDBVIEW_KEYINDEX_SYSCOLUMN_KEYINDEXID_FK", Storage:="_CTL_OLEDBVIEW_KEYINDEX", ThisKey:="KEYINDEXID", OtherKey:="KEYINDEXID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property CTL_OLEDBVIEW_KEYINDEX() As CTL_OLEDBVIEW_KEYINDEX
        Get
            Return Me._CTL_OLEDBVIEW_KEYINDEX.Entity
        End Get
        Set
            Dim previousValue As CTL_OLEDBVIEW_KEYINDEX = Me._CTL_OLEDBVIEW_KEYINDEX.Entity
            If ((Object.Equals(previousValue, value)  _
                        = false) OrElse (Me._CTL_OLEDBVIEW_KEYINDEX.HasLoadedOrAssignedValue = false)) Then 
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then 
                    Me._CTL_OLEDBVIEW_KEYINDEX.Entity = Nothing
                    previousValue.CTL_OLEDBVIEW_KEYINDEX_SYSCOLUMN.Remove(Me)
                End If 
                Me._CTL_OLEDBVIEW_KEYINDEX.Entity = value
                If (Not (value) Is Nothing) Then 
                    value.CTL_OLEDBVIEW_KEYINDEX_SYSCOLUMN.Add(Me)
                    Me._KEYINDEXID = value.KEYINDEXID
                Else 
                    Me._KEYINDEXID = CType(Nothing,System.Guid)
                End If 
                Me.SendPropertyChanged("CTL_OLEDBVIEW_KEYINDEX")
            End If 
        End Set
    End Property
     
    Protected Overridable Sub SendPropertyChanging() 
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then 
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If 
    End Sub
     
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String]) 
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then 
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If 
    End Sub
End Class 
#End Region
