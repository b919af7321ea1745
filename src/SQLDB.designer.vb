Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_SYNCDBTYPE")>  _
Public Class TBL_SYNCDBTYPE
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private _SYNCDBTYPEID As System.Guid
	
	Private _TYPENUM As Byte
	
	Private _NAME As String
	
	Private _DESCRIPTION As String
	
	Private _ISCUSTOM As Boolean
	
	Private _CREATEUSERID As System.Guid
	
	Private _CREATEDATE As Date
	
	Private _CTL_SYNC_DEVICETABLE As EntitySet(Of CTL_SYNC_DEVICETABLE)
	
	Private _TBL_SYNCDB As EntitySet(Of TBL_SYNCDB)
	
    Public Sub New()
        MyBase.New()
        Me._CTL_SYNC_DEVICETABLE = New EntitySet(Of CTL_SYNC_DEVICETABLE)(AddressOf Me.attach_CTL_SYNC_DEVICETABLE, AddressOf Me.detach_CTL_SYNC_DEVICETABLE)
        Me._TBL_SYNCDB = New EntitySet(Of TBL_SYNCDB)(AddressOf Me.attach_TBL_SYNCDB, AddressOf Me.detach_TBL_SYNCDB)
    End Sub
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBTYPEID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property SYNCDBTYPEID() As System.Guid
        Get
            Return Me._SYNCDBTYPEID
        End Get
        Set
            If ((Me._SYNCDBTYPEID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._SYNCDBTYPEID = value
                Me.SendPropertyChanged("SYNCDBTYPEID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPENUM", DbType:="TinyInt NOT NULL")>  _
    Public Property TYPENUM() As Byte
        Get
            Return Me._TYPENUM
        End Get
        Set
            If ((Me._TYPENUM = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._TYPENUM = value
                Me.SendPropertyChanged("TYPENUM")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property NAME() As String
        Get
            Return Me._NAME
        End Get
        Set
            If (String.Equals(Me._NAME, value) = false) Then
                Me.SendPropertyChanging
                Me._NAME = value
                Me.SendPropertyChanged("NAME")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(128)")>  _
    Public Property DESCRIPTION() As String
        Get
            Return Me._DESCRIPTION
        End Get
        Set
            If (String.Equals(Me._DESCRIPTION, value) = false) Then
                Me.SendPropertyChanging
                Me._DESCRIPTION = value
                Me.SendPropertyChanged("DESCRIPTION")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISCUSTOM", DbType:="Bit NOT NULL")>  _
    Public Property ISCUSTOM() As Boolean
        Get
            Return Me._ISCUSTOM
        End Get
        Set
            If ((Me._ISCUSTOM = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISCUSTOM = value
                Me.SendPropertyChanged("ISCUSTOM")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property CREATEUSERID() As System.Guid
        Get
            Return Me._CREATEUSERID
        End Get
        Set
            If ((Me._CREATEUSERID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._CREATEUSERID = value
                Me.SendPropertyChanged("CREATEUSERID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEDATE", DbType:="DateTime NOT NULL")>  _
    Public Property CREATEDATE() As Date
        Get
            Return Me._CREATEDATE
        End Get
        Set
            If ((Me._CREATEDATE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._CREATEDATE = value
                Me.SendPropertyChanged("CREATEDATE")
            End If
        End Set
    End Property
    
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNC_DEVICETABLE_SYNCDB_TYPENUM_FK", Storage:="_CTL_SYNC_DEVICETABLE", ThisKey:="TYPENUM", OtherKey:="SYNCDB_TYPENUM", DeleteRule:="CASCADE")>  _
    Public Property CTL_SYNC_DEVICETABLE() As EntitySet(Of CTL_SYNC_DEVICETABLE)
        Get
            Return Me._CTL_SYNC_DEVICETABLE
        End Get
        Set
            Me._CTL_SYNC_DEVICETABLE.Assign(value)
        End Set
    End Property
    
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCDB_TYPENUM_FK", Storage:="_TBL_SYNCDB", ThisKey:="TYPENUM", OtherKey:="TYPENUM", DeleteRule:="NO ACTION")>  _
    Public Property TBL_SYNCDB() As EntitySet(Of TBL_SYNCDB)
        Get
            Return Me._TBL_SYNCDB
        End Get
        Set
            Me._TBL_SYNCDB.Assign(value)
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    Private Sub attach_CTL_SYNC_DEVICETABLE(ByVal entity As CTL_SYNC_DEVICETABLE)
        Me.SendPropertyChanging
        entity.TBL_SYNCDBTYPE = Me
    End Sub
    
    Private Sub detach_CTL_SYNC_DEVICETABLE(ByVal entity As CTL_SYNC_DEVICETABLE)
        Me.SendPropertyChanging
        entity.TBL_SYNCDBTYPE = Nothing
    End Sub
    
    Private Sub attach_TBL_SYNCDB(ByVal entity As TBL_SYNCDB)
        Me.SendPropertyChanging
        entity.TBL_SYNCDBTYPE = Me
    End Sub
    
    Private Sub detach_TBL_SYNCDB(ByVal entity As TBL_SYNCDB)
        Me.SendPropertyChanging
        entity.TBL_SYNCDBTYPE = Nothing
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_SYNCEXTENDEDDATA")>  _
Public Class TBL_SYNCEXTENDEDDATA
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private _SYNCEXTENDEDDATAID As System.Guid
	
	Private _SYNCDBGUID As System.Guid
	
	Private _EXTENDEDTYPENUM As Byte
	
	Private _NUMTYPE As Byte
	
	Private _NUMVALUE As Short
	
	Private _TBL_SYNCDB As EntityRef(Of TBL_SYNCDB)
	
	Private _TBL_SYNCEXTENDEDDATA_TYPE As EntitySet(Of TBL_SYNCEXTENDEDDATA_TYPE)
	
    Public Sub New()
        MyBase.New()
        Me._TBL_SYNCDB = New EntityRef(Of TBL_SYNCDB)()
        Me._TBL_SYNCEXTENDEDDATA_TYPE = New EntitySet(Of TBL_SYNCEXTENDEDDATA_TYPE)(AddressOf Me.attach_TBL_SYNCEXTENDEDDATA_TYPE, AddressOf Me.detach_TBL_SYNCEXTENDEDDATA_TYPE)
    End Sub
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCEXTENDEDDATAID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property SYNCEXTENDEDDATAID() As System.Guid
        Get
            Return Me._SYNCEXTENDEDDATAID
        End Get
        Set
            If ((Me._SYNCEXTENDEDDATAID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._SYNCEXTENDEDDATAID = value
                Me.SendPropertyChanged("SYNCEXTENDEDDATAID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBGUID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property SYNCDBGUID() As System.Guid
        Get
            Return Me._SYNCDBGUID
        End Get
        Set
            If ((Me._SYNCDBGUID = value)  _
                        = false) Then
                If Me._TBL_SYNCDB.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._SYNCDBGUID = value
                Me.SendPropertyChanged("SYNCDBGUID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EXTENDEDTYPENUM", DbType:="TinyInt NOT NULL")>  _
    Public Property EXTENDEDTYPENUM() As Byte
        Get
            Return Me._EXTENDEDTYPENUM
        End Get
        Set
            If ((Me._EXTENDEDTYPENUM = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._EXTENDEDTYPENUM = value
                Me.SendPropertyChanged("EXTENDEDTYPENUM")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NUMTYPE", DbType:="TinyInt NOT NULL")>  _
    Public Property NUMTYPE() As Byte
        Get
            Return Me._NUMTYPE
        End Get
        Set
            If ((Me._NUMTYPE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._NUMTYPE = value
                Me.SendPropertyChanged("NUMTYPE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NUMVALUE", DbType:="SmallInt NOT NULL")>  _
    Public Property NUMVALUE() As Short
        Get
            Return Me._NUMVALUE
        End Get
        Set
            If ((Me._NUMVALUE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._NUMVALUE = value
                Me.SendPropertyChanged("NUMVALUE")
            End If
        End Set
    End Property
    
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCEXTENDEDDATA_SYNCDBGUID_FK", Storage:="_TBL_SYNCDB", ThisKey:="SYNCDBGUID", OtherKey:="SYNCDBGUID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_SYNCDB() As TBL_SYNCDB
        Get
            Return Me._TBL_SYNCDB.Entity
        End Get
        Set
            Dim previousValue As TBL_SYNCDB = Me._TBL_SYNCDB.Entity
            If ((Object.Equals(previousValue, value)  _
                        = false)  _
                        OrElse (Me._TBL_SYNCDB.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((Not (previousValue) Is Nothing)  _
                            = true) Then
                    Me._TBL_SYNCDB.Entity = Nothing
                    previousValue.TBL_SYNCEXTENDEDDATA.Remove(Me)
                End If
                Me._TBL_SYNCDB.Entity = value
                If ((Not (value) Is Nothing)  _
                            = true) Then
                    value.TBL_SYNCEXTENDEDDATA.Add(Me)
                    Me._SYNCDBGUID = value.SYNCDBGUID
                Else
                    Me._SYNCDBGUID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_SYNCDB")
            End If
        End Set
    End Property
    
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCEXTENDEDDATA_TYPE_SYNCEXTENDEDDATAID_FK", Storage:="_TBL_SYNCEXTENDEDDATA_TYPE", ThisKey:="SYNCEXTENDEDDATAID", OtherKey:="SYNCEXTENDEDDATAID", DeleteRule:="CASCADE")>  _
    Public Property TBL_SYNCEXTENDEDDATA_TYPE() As EntitySet(Of TBL_SYNCEXTENDEDDATA_TYPE)
        Get
            Return Me._TBL_SYNCEXTENDEDDATA_TYPE
        End Get
        Set
            Me._TBL_SYNCEXTENDEDDATA_TYPE.Assign(value)
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    Private Sub attach_TBL_SYNCEXTENDEDDATA_TYPE(ByVal entity As TBL_SYNCEXTENDEDDATA_TYPE)
        Me.SendPropertyChanging
        entity.TBL_SYNCEXTENDEDDATA = Me
    End Sub
    
    Private Sub detach_TBL_SYNCEXTENDEDDATA_TYPE(ByVal entity As TBL_SYNCEXTENDEDDATA_TYPE)
        Me.SendPropertyChanging
        entity.TBL_SYNCEXTENDEDDATA = Nothing
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_SYNCEXTENDEDDATA_TYPE")>  _
Public Class TBL_SYNCEXTENDEDDATA_TYPE
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private _SYNCEXTENDEDDATA_TYPEID As System.Guid
	
	Private _SYNCEXTENDEDDATAID As System.Guid
	
	Private _TYPEID As Short
	
	Private _TBL_SYNCEXTENDEDDATA As EntityRef(Of TBL_SYNCEXTENDEDDATA)
	
    Public Sub New()
        MyBase.New()
        Me._TBL_SYNCEXTENDEDDATA = New EntityRef(Of TBL_SYNCEXTENDEDDATA)()
    End Sub
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCEXTENDEDDATA_TYPEID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property SYNCEXTENDEDDATA_TYPEID() As System.Guid
        Get
            Return Me._SYNCEXTENDEDDATA_TYPEID
        End Get
        Set
            If ((Me._SYNCEXTENDEDDATA_TYPEID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._SYNCEXTENDEDDATA_TYPEID = value
                Me.SendPropertyChanged("SYNCEXTENDEDDATA_TYPEID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCEXTENDEDDATAID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property SYNCEXTENDEDDATAID() As System.Guid
        Get
            Return Me._SYNCEXTENDEDDATAID
        End Get
        Set
            If ((Me._SYNCEXTENDEDDATAID = value)  _
                        = false) Then
                If Me._TBL_SYNCEXTENDEDDATA.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._SYNCEXTENDEDDATAID = value
                Me.SendPropertyChanged("SYNCEXTENDEDDATAID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPEID", DbType:="SmallInt NOT NULL")>  _
    Public Property TYPEID() As Short
        Get
            Return Me._TYPEID
        End Get
        Set
            If ((Me._TYPEID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._TYPEID = value
                Me.SendPropertyChanged("TYPEID")
            End If
        End Set
    End Property
    
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCEXTENDEDDATA_TYPE_SYNCEXTENDEDDATAID_FK", Storage:="_TBL_SYNCEXTENDEDDATA", ThisKey:="SYNCEXTENDEDDATAID", OtherKey:="SYNCEXTENDEDDATAID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_SYNCEXTENDEDDATA() As TBL_SYNCEXTENDEDDATA
        Get
            Return Me._TBL_SYNCEXTENDEDDATA.Entity
        End Get
        Set
            Dim previousValue As TBL_SYNCEXTENDEDDATA = Me._TBL_SYNCEXTENDEDDATA.Entity
            If ((Object.Equals(previousValue, value)  _
                        = false)  _
                        OrElse (Me._TBL_SYNCEXTENDEDDATA.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((Not (previousValue) Is Nothing)  _
                            = true) Then
                    Me._TBL_SYNCEXTENDEDDATA.Entity = Nothing
                    previousValue.TBL_SYNCEXTENDEDDATA_TYPE.Remove(Me)
                End If
                Me._TBL_SYNCEXTENDEDDATA.Entity = value
                If ((Not (value) Is Nothing)  _
                            = true) Then
                    value.TBL_SYNCEXTENDEDDATA_TYPE.Add(Me)
                    Me._SYNCEXTENDEDDATAID = value.SYNCEXTENDEDDATAID
                Else
                    Me._SYNCEXTENDEDDATAID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_SYNCEXTENDEDDATA")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
