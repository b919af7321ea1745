Option Strict On
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_SYSVALUEUSAGE")>  _
Public Class TBL_SYSVALUEUSAGE
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _DOMAINID As System.Byte
    
    Private _OPERATORID As System.Byte
    
    Private _VALUEID As System.Byte
    
    Private _TBL_SYSDOMAIN As EntityRef(Of TBL_SYSDOMAIN)
    
    Private _TBL_SYSOPERATOR As EntityRef(Of TBL_SYSOPERATOR)
    
    Private _TBL_SYSVALUE As EntityRef(Of TBL_SYSVALUE)
    
    Public Sub New()
        MyBase.New
        Me._TBL_SYSDOMAIN = CType(Nothing,EntityRef(Of TBL_SYSDOMAIN))
        Me._TBL_SYSOPERATOR = CType(Nothing,EntityRef(Of TBL_SYSOPERATOR))
        Me._TBL_SYSVALUE = CType(Nothing,EntityRef(Of TBL_SYSVALUE))
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DOMAINID", DbType:="TinyInt NOT NULL", IsPrimaryKey:=true)>  _
    Public Property DOMAINID() As System.Byte
        Get
            Return Me._DOMAINID
        End Get
        Set(ByVal value As System.Byte)
            If ((Me._DOMAINID = value)  _
                        = false) Then
                If Me._TBL_SYSDOMAIN.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._DOMAINID = value
                Me.SendPropertyChanged("DOMAINID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPERATORID", DbType:="TinyInt NOT NULL", IsPrimaryKey:=true)>  _
    Public Property OPERATORID() As System.Byte
        Get
            Return Me._OPERATORID
        End Get
        Set(ByVal value As System.Byte)
            If ((Me._OPERATORID = value)  _
                        = false) Then
                If Me._TBL_SYSOPERATOR.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._OPERATORID = value
                Me.SendPropertyChanged("OPERATORID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VALUEID", DbType:="TinyInt NOT NULL", IsPrimaryKey:=true)>  _
    Public Property VALUEID() As System.Byte
        Get
            Return Me._VALUEID
        End Get
        Set(ByVal value As System.Byte)
            If ((Me._VALUEID = value)  _
                        = false) Then
                If Me._TBL_SYSVALUE.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._VALUEID = value
                Me.SendPropertyChanged("VALUEID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSVALUEUSAGE_DOMAINID_FK", Storage:="_TBL_SYSDOMAIN", ThisKey:="DOMAINID", OtherKey:="DOMAINID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_SYSDOMAIN() As TBL_SYSDOMAIN
        Get
            Return Me._TBL_SYSDOMAIN.Entity
        End Get
        Set(ByVal value As TBL_SYSDOMAIN)
            Dim previousValue As TBL_SYSDOMAIN = Me._TBL_SYSDOMAIN.Entity
            If (Object.Equals(previousValue, value)  _
                        = false) OrElse (Me._TBL_SYSDOMAIN.HasLoadedOrAssignedValue = false) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_SYSDOMAIN.Entity = Nothing
                    previousValue.TBL_SYSVALUEUSAGE.Remove(Me)
                End If
                Me._TBL_SYSDOMAIN.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_SYSVALUEUSAGE.Add(Me)
                    Me._DOMAINID = value.DOMAINID
                Else
                    Me._DOMAINID = CType(Nothing,System.Byte)
                End If
                Me.SendPropertyChanged("TBL_SYSDOMAIN")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSVALUEUSAGE_OPERATORID_FK", Storage:="_TBL_SYSOPERATOR", ThisKey:="OPERATORID", OtherKey:="OPERATORID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_SYSOPERATOR() As TBL_SYSOPERATOR
        Get
            Return Me._TBL_SYSOPERATOR.Entity
        End Get
        Set(ByVal value As TBL_SYSOPERATOR)
            Dim previousValue As TBL_SYSOPERATOR = Me._TBL_SYSOPERATOR.Entity
            If (Object.Equals(previousValue, value)  _
                        = false) OrElse (Me._TBL_SYSOPERATOR.HasLoadedOrAssignedValue = false) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_SYSOPERATOR.Entity = Nothing
                    previousValue.TBL_SYSVALUEUSAGE.Remove(Me)
                End If
                Me._TBL_SYSOPERATOR.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_SYSVALUEUSAGE.Add(Me)
                    Me._OPERATORID = value.OPERATORID
                Else
                    Me._OPERATORID = CType(Nothing,System.Byte)
                End If
                Me.SendPropertyChanged("TBL_SYSOPERATOR")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSVALUEUSAGE_VALUEID_FK", Storage:="_TBL_SYSVALUE", ThisKey:="VALUEID", OtherKey:="VALUEID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_SYSVALUE() As TBL_SYSVALUE
        Get
            Return Me._TBL_SYSVALUE.Entity
        End Get
        Set(ByVal value As TBL_SYSVALUE)
            Dim previousValue As TBL_SYSVALUE = Me._TBL_SYSVALUE.Entity
            If (Object.Equals(previousValue, value)  _
                        = false) OrElse (Me._TBL_SYSVALUE.HasLoadedOrAssignedValue = false) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_SYSVALUE.Entity = Nothing
                    previousValue.TBL_SYSVALUEUSAGE.Remove(Me)
                End If
                Me._TBL_SYSVALUE.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_SYSVALUEUSAGE.Add(Me)
                    Me._VALUEID = value.VALUEID
                Else
                    Me._VALUEID = CType(Nothing,System.Byte)
                End If
                Me.SendPropertyChanged("TBL_SYSVALUE")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_TEAM")>  _
Public Class TBL_TEAM
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _TEAMID As System.Guid
    
    Private _DESCRIPTION As System.String
    
    Private _ISSYSTEM As System.Boolean
    
    Private _ISDISPLAYED As System.Boolean
    
    Private _TBL_ACCESSOR As EntityRef(Of TBL_ACCESSOR)
    
    Private _TBL_TEAM_USER As EntitySet(Of TBL_TEAM_USER)
    
    Public Sub New()
        MyBase.New
        Me._TBL_ACCESSOR = CType(Nothing,EntityRef(Of TBL_ACCESSOR))
        Me._TBL_TEAM_USER = New EntitySet(Of TBL_TEAM_USER)(AddressOf Me.attach_TBL_TEAM_USER, AddressOf Me.detach_TBL_TEAM_USER)
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TEAMID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property TEAMID() As System.Guid
        Get
            Return Me._TEAMID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._TEAMID = value)  _
                        = false) Then
                If Me._TBL_ACCESSOR.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._TEAMID = value
                Me.SendPropertyChanged("TEAMID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(128)")>  _
    Public Property DESCRIPTION() As System.String
        Get
            Return Me._DESCRIPTION
        End Get
        Set(ByVal value As System.String)
            If (String.Equals(Me._DESCRIPTION, value) = false) Then
                Me.SendPropertyChanging
                Me._DESCRIPTION = value
                Me.SendPropertyChanged("DESCRIPTION")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISSYSTEM", DbType:="Bit NOT NULL")>  _
    Public Property ISSYSTEM() As System.Boolean
        Get
            Return Me._ISSYSTEM
        End Get
        Set(ByVal value As System.Boolean)
            If ((Me._ISSYSTEM = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISSYSTEM = value
                Me.SendPropertyChanged("ISSYSTEM")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISDISPLAYED", DbType:="Bit NOT NULL")>  _
    Public Property ISDISPLAYED() As System.Boolean
        Get
            Return Me._ISDISPLAYED
        End Get
        Set(ByVal value As System.Boolean)
            If ((Me._ISDISPLAYED = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ISDISPLAYED = value
                Me.SendPropertyChanged("ISDISPLAYED")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="TEAM_TEAMID_FK", Storage:="_TBL_ACCESSOR", ThisKey:="TEAMID", OtherKey:="ACCESSORID", IsForeignKey:=true)>  _
    Public Property TBL_ACCESSOR() As TBL_ACCESSOR
        Get
            Return Me._TBL_ACCESSOR.Entity
        End Get
        Set(ByVal value As TBL_ACCESSOR)
            Dim previousValue As TBL_ACCESSOR = Me._TBL_ACCESSOR.Entity
            If (Object.Equals(previousValue, value)  _
                        = false) OrElse (Me._TBL_ACCESSOR.HasLoadedOrAssignedValue = false) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_ACCESSOR.Entity = Nothing
                    previousValue.TBL_TEAM = Nothing
                End If
                Me._TBL_ACCESSOR.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_TEAM = Me
                    Me._TEAMID = value.ACCESSORID
                Else
                    Me._TEAMID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_ACCESSOR")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="TEAM_USER_TEAMID_FK", Storage:="_TBL_TEAM_USER", ThisKey:="TEAMID", OtherKey:="TEAMID", DeleteRule:="CASCADE")>  _
    Public Property TBL_TEAM_USER() As EntitySet(Of TBL_TEAM_USER)
        Get
            Return Me._TBL_TEAM_USER
        End Get
        Set(ByVal value As EntitySet(Of TBL_TEAM_USER))
            Me._TBL_TEAM_USER.Assign(value)
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    Private Sub attach_TBL_TEAM_USER(ByVal entity As TBL_TEAM_USER)
        Me.SendPropertyChanging
        entity.TBL_TEAM = Me
    End Sub
    
    Private Sub detach_TBL_TEAM_USER(ByVal entity As TBL_TEAM_USER)
        Me.SendPropertyChanging
        entity.TBL_TEAM = Nothing
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_TEAM_USER")>  _
Public Class TBL_TEAM_USER
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _TEAMID As System.Guid
    
    Private _USERID As System.Guid
    
    Private _ROWSOURCE As System.String
    
    Private _CREATEUSERID As System.Guid
    
    Private _CREATEDATE As Date
    
    Private _TBL_TEAM As EntityRef(Of TBL_TEAM)
    
    Private _TBL_USER As EntityRef(Of TBL_USER)
    
    Public Sub New()
        MyBase.New
        Me._TBL_TEAM = CType(Nothing,EntityRef(Of TBL_TEAM))
        Me._TBL_USER = CType(Nothing,EntityRef(Of TBL_USER))
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TEAMID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property TEAMID() As System.Guid
        Get
            Return Me._TEAMID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._TEAMID = value)  _
                        = false) Then
                If Me._TBL_TEAM.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._TEAMID = value
                Me.SendPropertyChanged("TEAMID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property USERID() As System.Guid
        Get
            Return Me._USERID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._USERID = value)  _
                        = false) Then
                If Me._TBL_USER.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._USERID = value
                Me.SendPropertyChanged("USERID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWSOURCE", DbType:="Char(1) NOT NULL", CanBeNull:=false)>  _
    Public Property ROWSOURCE() As System.String
        Get
            Return Me._ROWSOURCE
        End Get
        Set(ByVal value As System.String)
            If (String.Equals(Me._ROWSOURCE, value) = false) Then
                Me.SendPropertyChanging
                Me._ROWSOURCE = value
                Me.SendPropertyChanged("ROWSOURCE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property CREATEUSERID() As System.Guid
        Get
            Return Me._CREATEUSERID
        End Get
        Set(ByVal value As System.Guid)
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
        Set(ByVal value As Date)
            If (Me._CREATEDATE = value)  _
                        = false Then
                Me.SendPropertyChanging
                Me._CREATEDATE = value
                Me.SendPropertyChanged("CREATEDATE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="TEAM_USER_TEAMID_FK", Storage:="_TBL_TEAM", ThisKey:="TEAMID", OtherKey:="TEAMID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_TEAM() As TBL_TEAM
        Get
            Return Me._TBL_TEAM.Entity
        End Get
        Set(ByVal value As TBL_TEAM)
            Dim previousValue As TBL_TEAM = Me._TBL_TEAM.Entity
            If (Object.Equals(previousValue, value)  _
                        = false) OrElse (Me._TBL_TEAM.HasLoadedOrAssignedValue = false) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_TEAM.Entity = Nothing
                    previousValue.TBL_TEAM_USER.Remove(Me)
                End If
                Me._TBL_TEAM.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_TEAM_USER.Add(Me)
                    Me._TEAMID = value.TEAMID
                Else
                    Me._TEAMID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_TEAM")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="TEAM_USER_USERID_FK", Storage:="_TBL_USER", ThisKey:="USERID", OtherKey:="USERID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_USER() As TBL_USER
        Get
            Return Me._TBL_USER.Entity
        End Get
        Set(ByVal value As TBL_USER)
            Dim previousValue As TBL_USER = Me._TBL_USER.Entity
            If (Object.Equals(previousValue, value)  _
                        = false) OrElse (Me._TBL_USER.HasLoadedOrAssignedValue = false) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_USER.Entity = Nothing
                    previousValue.TBL_TEAM_USER.Remove(Me)
                End If
                Me._TBL_USER.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_TEAM_USER.Add(Me)
                    Me._USERID = value.USERID
                Else
                    Me._USERID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_USER")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
