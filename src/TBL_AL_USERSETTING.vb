' Maps rows of dbo.TBL_AL_USERSETTING for LINQ to SQL: a named setting and its optional value,
' stored for one user and one driver configuration. The primary key is USERSETTINGID alone, and no
' association governs it. ACTUSERID and LINKDRIVERCLSID are foreign keys tied to the TBL_USER and
' TBL_AL_DRIVERCONFIG references. Assigning either reference copies the parent's key and moves
' this row into the parent's TBL_AL_USERSETTING collection, after which that key can no longer
' change through its own property. Every setter brackets its write with PropertyChanging and
' PropertyChanged.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System
Imports System.Linq.Expressions

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_AL_USERSETTING")>  _
Public Class TBL_AL_USERSETTING
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    ''' <summary>
    ''' Shared across all instances and all properties, so a PropertyChanging handler cannot tell
    ''' which property is changing.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _USERSETTINGID As System.Guid
    
    Private _LINKDRIVERCLSID As System.Guid
    
    ''' <summary>
    ''' User key; it must match TBL_USER whenever that reference holds a value.
    ''' </summary>
    Private _ACTUSERID As System.Guid
    
    Private _SETTING As String
    
    Private _SETTINGVALUE As String
    
    Private _TBL_USER As EntityRef(Of TBL_USER)
    
    Private _TBL_AL_DRIVERCONFIG As EntityRef(Of TBL_AL_DRIVERCONFIG)
    
    Public Sub New()
        MyBase.New
        ' Default EntityRef values start unassigned, leaving ACTUSERID and LINKDRIVERCLSID
        ' settable until a parent is attached or loaded.
        Me._TBL_USER = CType(Nothing,EntityRef(Of TBL_USER))
        Me._TBL_AL_DRIVERCONFIG = CType(Nothing,EntityRef(Of TBL_AL_DRIVERCONFIG))
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERSETTINGID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property USERSETTINGID() As System.Guid
        Get
            Return Me._USERSETTINGID
        End Get
        Set
            ' There is no association check here, so this setter can change the primary key at any
            ' time; events are raised only when the Guid differs.
            If ((Me._USERSETTINGID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._USERSETTINGID = value
                Me.SendPropertyChanged("USERSETTINGID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LINKDRIVERCLSID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property LINKDRIVERCLSID() As System.Guid
        Get
            Return Me._LINKDRIVERCLSID
        End Get
        Set
            If ((Me._LINKDRIVERCLSID = value)  _
                        = false) Then
                ' A loaded or assigned driver configuration owns this key, so a direct change is
                ' refused with an exception; assign TBL_AL_DRIVERCONFIG instead.
                If Me._TBL_AL_DRIVERCONFIG.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._LINKDRIVERCLSID = value
                Me.SendPropertyChanged("LINKDRIVERCLSID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property ACTUSERID() As System.Guid
        Get
            Return Me._ACTUSERID
        End Get
        Set
            If ((Me._ACTUSERID = value)  _
                        = false) Then
                ' Applies the same protection to the user key whenever TBL_USER is loaded or
                ' assigned.
                If Me._TBL_USER.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._ACTUSERID = value
                Me.SendPropertyChanged("ACTUSERID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SETTING", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)>  _
    Public Property SETTING() As String
        Get
            Return Me._SETTING
        End Get
        Set
            ' String.Equals treats two Nothing values as equal and compares case-sensitively, so
            ' changing "A" to "a" raises both events.
            If (String.Equals(Me._SETTING, value) = false) Then
                Me.SendPropertyChanging
                Me._SETTING = value
                Me.SendPropertyChanged("SETTING")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SETTINGVALUE", DbType:="NVarChar(512)")>  _
    Public Property SETTINGVALUE() As String
        Get
            Return Me._SETTINGVALUE
        End Get
        Set
            ' Uses the same change test as SETTING; this column is mapped without NOT NULL, so
            ' Nothing is stored as NULL.
            If (String.Equals(Me._SETTINGVALUE, value) = false) Then
                Me.SendPropertyChanging
                Me._SETTINGVALUE = value
                Me.SendPropertyChanged("SETTINGVALUE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="AL_USERSETTING_ACTUSERID_FK", Storage:="_TBL_USER", ThisKey:="ACTUSERID", OtherKey:="USERID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_USER() As TBL_USER
        Get
            Return Me._TBL_USER.Entity
        End Get
        Set
            Dim previousValue As TBL_USER = Me._TBL_USER.Entity
            ' Also proceeds when the reference was never loaded or assigned, so even assigning
            ' Nothing marks the reference and resets ACTUSERID.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_USER.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    ' Cleared before Remove so that a callback from the old user's collection into
                    ' this setter finds nothing to change.
                    Me._TBL_USER.Entity = Nothing
                    previousValue.TBL_AL_USERSETTING.Remove(Me)
                End If
                Me._TBL_USER.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.TBL_AL_USERSETTING.Add(Me)
                    ' The field write bypasses the ACTUSERID setter, which would throw now that
                    ' the reference is assigned. Assigning a user whose USERID is U sets ACTUSERID
                    ' to U and adds this row to that user's TBL_AL_USERSETTING.
                    Me._ACTUSERID = value.USERID
                Else
                    ' Detached rows get the default Guid key; with DeleteOnNull set, LINQ to SQL
                    ' deletes the row on submit instead of saving it.
                    Me._ACTUSERID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_USER")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="AL_USERSETTING_LINKDRIVERCLSID_FK", Storage:="_TBL_AL_DRIVERCONFIG", ThisKey:="LINKDRIVERCLSID", OtherKey:="LINKDRIVERCLSID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_AL_DRIVERCONFIG() As TBL_AL_DRIVERCONFIG
        Get
            Return Me._TBL_AL_DRIVERCONFIG.Entity
        End Get
        Set
            Dim previousValue As TBL_AL_DRIVERCONFIG = Me._TBL_AL_DRIVERCONFIG.Entity
            ' Mirrors TBL_USER for the driver configuration and LINKDRIVERCLSID.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_AL_DRIVERCONFIG.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._TBL_AL_DRIVERCONFIG.Entity = Nothing
                    previousValue.TBL_AL_USERSETTING.Remove(Me)
                End If
                Me._TBL_AL_DRIVERCONFIG.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.TBL_AL_USERSETTING.Add(Me)
                    ' A driver configuration whose LINKDRIVERCLSID is D sets this row's
                    ' LINKDRIVERCLSID to D without passing through the guarded setter.
                    Me._LINKDRIVERCLSID = value.LINKDRIVERCLSID
                Else
                    Me._LINKDRIVERCLSID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_AL_DRIVERCONFIG")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        ' Skips the event when its generated backing field is empty, meaning nobody has
        ' subscribed.
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        ' Allocates the args object only when a handler exists; each one carries the property name
        ' passed in.
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
