Option Strict On
Option Explicit On

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_SYNCROW_DELETE")>  _
Public Class CTL_SYNCROW_DELETE
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _SYNCROWID As Integer
    
    Private _TABLELUID As Global.System.Nullable(Of Short)
    
    Private _ROWID1 As Global.System.Nullable(Of System.Guid)
    
    Private _ROWID2 As Global.System.Nullable(Of System.Guid)
    
    Private _ROWID3 As Global.System.Nullable(Of System.Guid)
    
    Private _ORIGIN_SYNCDBID As Short
    
    Private _ACTIONDATE As Date
    
    Private _ACCESSORLUID As Global.System.Nullable(Of Short)
    
    Private _CONTACTID As Global.System.Nullable(Of System.Guid)
    
    Private _GROUPID As Global.System.Nullable(Of System.Guid)
    
    Private _COMPANYID As Global.System.Nullable(Of System.Guid)
    
    Private _TYPEID As Global.System.Nullable(Of System.Guid)
    
    Private _ACTIVITYID As Global.System.Nullable(Of System.Guid)
    
    Private _NOTEID As Global.System.Nullable(Of System.Guid)
    
    Private _HISTORYID As Global.System.Nullable(Of System.Guid)
    
    Private _OPPORTUNITYID As Global.System.Nullable(Of System.Guid)
    
    Private _ROWINFO As String
    
    Private _CTL_SYNCACCESSOR As Global.System.Data.Linq.EntityRef(Of CTL_SYNCACCESSOR)
    
    Private _CTL_SYNCTABLE As Global.System.Data.Linq.EntityRef(Of CTL_SYNCTABLE)
    
    Public Sub New()
        MyBase.New
        Me._CTL_SYNCACCESSOR = CType(Nothing,Global.System.Data.Linq.EntityRef(Of CTL_SYNCACCESSOR))
        Me._CTL_SYNCTABLE = CType(Nothing,Global.System.Data.Linq.EntityRef(Of CTL_SYNCTABLE))
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property SYNCROWID() As Integer
        Get
            Return Me._SYNCROWID
        End Get
        Set
            If ((Me._SYNCROWID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._SYNCROWID = value
                Me.SendPropertyChanged("SYNCROWID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLELUID", DbType:="SmallInt")>  _
    Public Property TABLELUID() As Global.System.Nullable(Of Short)
        Get
            Return Me._TABLELUID
        End Get
        Set
            If (Me._TABLELUID.Equals(value) = false) Then
                If Me._CTL_SYNCTABLE.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._TABLELUID = value
                Me.SendPropertyChanged("TABLELUID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID1", DbType:="UniqueIdentifier")>  _
    Public Property ROWID1() As Global.System.Nullable(Of System.Guid)
        Get
            Return Me._ROWID1
        End Get
        Set
            If (Me._ROWID1.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ROWID1 = value
                Me.SendPropertyChanged("ROWID1")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID2", DbType:="UniqueIdentifier")>  _
    Public Property ROWID2() As Global.System.Nullable(Of System.Guid)
        Get
            Return Me._ROWID2
        End Get
        Set
            If (Me._ROWID2.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ROWID2 = value
                Me.SendPropertyChanged("ROWID2")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID3", DbType:="UniqueIdentifier")>  _
    Public Property ROWID3() As Global.System.Nullable(Of System.Guid)
        Get
            Return Me._ROWID3
        End Get
        Set
            If (Me._ROWID3.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ROWID3 = value
                Me.SendPropertyChanged("ROWID3")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGIN_SYNCDBID", DbType:="SmallInt NOT NULL")>  _
    Public Property ORIGIN_SYNCDBID() As Short
        Get
            Return Me._ORIGIN_SYNCDBID
        End Get
        Set
            If ((Me._ORIGIN_SYNCDBID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ORIGIN_SYNCDBID = value
                Me.SendPropertyChanged("ORIGIN_SYNCDBID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIONDATE", DbType:="DateTime NOT NULL")>  _
    Public Property ACTIONDATE() As Date
        Get
            Return Me._ACTIONDATE
        End Get
        Set
            If ((Me._ACTIONDATE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ACTIONDATE = value
                Me.SendPropertyChanged("ACTIONDATE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORLUID", DbType:="SmallInt")>  _
    Public Property ACCESSORLUID() As Global.System.Nullable(Of Short)
        Get
            Return Me._ACCESSORLUID
        End Get
        Set
            If (Me._ACCESSORLUID.Equals(value) = false) Then
                If Me._CTL_SYNCACCESSOR.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._ACCESSORLUID = value
                Me.SendPropertyChanged("ACCESSORLUID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier")>  _
    Public Property CONTACTID() As Global.System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACTID
        End Get
        Set
            If (Me._CONTACTID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CONTACTID = value
                Me.SendPropertyChanged("CONTACTID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROUPID", DbType:="UniqueIdentifier")>  _
    Public Property GROUPID() As Global.System.Nullable(Of System.Guid)
        Get
            Return Me._GROUPID
        End Get
        Set
            If (Me._GROUPID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._GROUPID = value
                Me.SendPropertyChanged("GROUPID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYID", DbType:="UniqueIdentifier")>  _
    Public Property COMPANYID() As Global.System.Nullable(Of System.Guid)
        Get
            Return Me._COMPANYID
        End Get
        Set
            If (Me._COMPANYID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._COMPANYID = value
                Me.SendPropertyChanged("COMPANYID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPEID", DbType:="UniqueIdentifier")>  _
    Public Property TYPEID() As Global.System.Nullable(Of System.Guid)
        Get
            Return Me._TYPEID
        End Get
        Set
            If (Me._TYPEID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._TYPEID = value
                Me.SendPropertyChanged("TYPEID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYID", DbType:="UniqueIdentifier")>  _
    Public Property ACTIVITYID() As Global.System.Nullable(Of System.Guid)
        Get
            Return Me._ACTIVITYID
        End Get
        Set
            If (Me._ACTIVITYID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ACTIVITYID = value
                Me.SendPropertyChanged("ACTIVITYID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTEID", DbType:="UniqueIdentifier")>  _
    Public Property NOTEID() As Global.System.Nullable(Of System.Guid)
        Get
            Return Me._NOTEID
        End Get
        Set
            If (Me._NOTEID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._NOTEID = value
                Me.SendPropertyChanged("NOTEID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYID", DbType:="UniqueIdentifier")>  _
    Public Property HISTORYID() As Global.System.Nullable(Of System.Guid)
        Get
            Return Me._HISTORYID
        End Get
        Set
            If (Me._HISTORYID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._HISTORYID = value
                Me.SendPropertyChanged("HISTORYID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPORTUNITYID", DbType:="UniqueIdentifier")>  _
    Public Property OPPORTUNITYID() As Global.System.Nullable(Of System.Guid)
        Get
            Return Me._OPPORTUNITYID
        End Get
        Set
            If (Me._OPPORTUNITYID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._OPPORTUNITYID = value
                Me.SendPropertyChanged("OPPORTUNITYID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWINFO", DbType:="NVarChar(512)")>  _
    Public Property ROWINFO() As String
        Get
            Return Me._ROWINFO
        End Get
        Set
            If (String.Equals(Me._ROWINFO, value) = false) Then
                Me.SendPropertyChanging
                Me._ROWINFO = value
                Me.SendPropertyChanged("ROWINFO")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCROW_DELETE_ACCESSORLUID_FK", Storage:="_CTL_SYNCACCESSOR", ThisKey:="ACCESSORLUID", OtherKey:="ACCESSORLUID", IsForeignKey:=true)>  _
    Public Property CTL_SYNCACCESSOR() As CTL_SYNCACCESSOR
        Get
            Return Me._CTL_SYNCACCESSOR.Entity
        End Get
        Set
            Dim previousValue As CTL_SYNCACCESSOR = Me._CTL_SYNCACCESSOR.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._CTL_SYNCACCESSOR.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._CTL_SYNCACCESSOR.Entity = Nothing
                    previousValue.CTL_SYNCROW_DELETE.Remove(Me)
                End If
                Me._CTL_SYNCACCESSOR.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.CTL_SYNCROW_DELETE.Add(Me)
                    Me._ACCESSORLUID = value.ACCESSORLUID
                Else
                    Me._ACCESSORLUID = CType(Nothing,Global.System.Nullable(Of Short))
                End If
                Me.SendPropertyChanged("CTL_SYNCACCESSOR")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCROW_DELETE_TABLELUID_FK", Storage:="_CTL_SYNCTABLE", ThisKey:="TABLELUID", OtherKey:="TABLELUID", IsForeignKey:=true)>  _
    Public Property CTL_SYNCTABLE() As CTL_SYNCTABLE
        Get
            Return Me._CTL_SYNCTABLE.Entity
        End Get
        Set
            Dim previousValue As CTL_SYNCTABLE = Me._CTL_SYNCTABLE.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._CTL_SYNCTABLE.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._CTL_SYNCTABLE.Entity = Nothing
                    previousValue.CTL_SYNCROW_DELETE.Remove(Me)
                End If
                Me._CTL_SYNCTABLE.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.CTL_SYNCROW_DELETE.Add(Me)
                    Me._TABLELUID = value.TABLELUID
                Else
                    Me._TABLELUID = CType(Nothing,Global.System.Nullable(Of Short))
                End If
                Me.SendPropertyChanged("CTL_SYNCTABLE")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
