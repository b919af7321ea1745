Option Strict On
Option Explicit On


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_SYSDOMAIN")>  _
Public Class TBL_SYSDOMAIN
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _DOMAINID As Byte
    
    Private _NAME As String
    
    Private _DESCRIPTION As String
    
    Private _CREATEUSERID As System.Guid
    
    Private _CREATEDATE As Date
    
    Private _TBL_SYSDATATYPE As System.Data.Linq.EntitySet(Of TBL_SYSDATATYPE)
    
    Private _TBL_SYSDOMAIN_SYSOPERATOR As System.Data.Linq.EntitySet(Of TBL_SYSDOMAIN_SYSOPERATOR)
    
    Private _TBL_SYSVALUEUSAGE As System.Data.Linq.EntitySet(Of TBL_SYSVALUEUSAGE)
    
    Public Sub New()
        MyBase.New
        Me._TBL_SYSDATATYPE = New System.Data.Linq.EntitySet(Of TBL_SYSDATATYPE)(AddressOf Me.attach_TBL_SYSDATATYPE, AddressOf Me.detach_TBL_SYSDATATYPE)
        Me._TBL_SYSDOMAIN_SYSOPERATOR = New System.Data.Linq.EntitySet(Of TBL_SYSDOMAIN_SYSOPERATOR)(AddressOf Me.attach_TBL_SYSDOMAIN_SYSOPERATOR, AddressOf Me.detach_TBL_SYSDOMAIN_SYSOPERATOR)
        Me._TBL_SYSVALUEUSAGE = New System.Data.Linq.EntitySet(Of TBL_SYSVALUEUSAGE)(AddressOf Me.attach_TBL_SYSVALUEUSAGE, AddressOf Me.detach_TBL_SYSVALUEUSAGE)
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DOMAINID", DbType:="TinyInt NOT NULL", IsPrimaryKey:=true)>  _
    Public Property [DOMAINID]() As Byte
        Get
            Return Me._DOMAINID
        End Get
        Set
            If ((Me._DOMAINID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._DOMAINID = value
                Me.SendPropertyChanged("DOMAINID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
    Public Property [NAME]() As String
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
    Public Property [DESCRIPTION]() As String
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property [CREATEUSERID]() As System.Guid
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
    Public Property [CREATEDATE]() As Date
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
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSDATATYPE_DOMAINID_FK", Storage:="_TBL_SYSDATATYPE", ThisKey:="DOMAINID", OtherKey:="DOMAINID", DeleteRule:="NO ACTION")>  _
    Public Property [TBL_SYSDATATYPE]() As System.Data.Linq.EntitySet(Of TBL_SYSDATATYPE)
        Get
            Return Me._TBL_SYSDATATYPE
        End Get
        Set
            Me._TBL_SYSDATATYPE.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSDOMAIN_SYSOPERATOR_DOMAINID_FK", Storage:="_TBL_SYSDOMAIN_SYSOPERATOR", ThisKey:="DOMAINID", OtherKey:="DOMAINID", DeleteRule:="CASCADE")>  _
    Public Property [TBL_SYSDOMAIN_SYSOPERATOR]() As System.Data.Linq.EntitySet(Of TBL_SYSDOMAIN_SYSOPERATOR)
        Get
            Return Me._TBL_SYSDOMAIN_SYSOPERATOR
        End Get
        Set
            Me._TBL_SYSDOMAIN_SYSOPERATOR.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSVALUEUSAGE_DOMAINID_FK", Storage:="_TBL_SYSVALUEUSAGE", ThisKey:="DOMAINID", OtherKey:="DOMAINID", DeleteRule:="CASCADE")>  _
    Public Property [TBL_SYSVALUEUSAGE]() As System.Data.Linq.EntitySet(Of TBL_SYSVALUEUSAGE)
        Get
            Return Me._TBL_SYSVALUEUSAGE
        End Get
        Set
            Me._TBL_SYSVALUEUSAGE.Assign(value)
        End Set
    End Property
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    Private Sub attach_TBL_SYSDATATYPE(ByVal entity As TBL_SYSDATATYPE)
        Me.SendPropertyChanging
        entity.TBL_SYSDOMAIN = Me
    End Sub
    
    Private Sub detach_TBL_SYSDATATYPE(ByVal entity As TBL_SYSDATATYPE)
        Me.SendPropertyChanging
        entity.TBL_SYSDOMAIN = Nothing
    End Sub
    
    Private Sub attach_TBL_SYSDOMAIN_SYSOPERATOR(ByVal entity As TBL_SYSDOMAIN_SYSOPERATOR)
        Me.SendPropertyChanging
        entity.TBL_SYSDOMAIN = Me
    End Sub
    
    Private Sub detach_TBL_SYSDOMAIN_SYSOPERATOR(ByVal entity As TBL_SYSDOMAIN_SYSOPERATOR)
        Me.SendPropertyChanging
        entity.TBL_SYSDOMAIN = Nothing
    End Sub
    
    Private Sub attach_TBL_SYSVALUEUSAGE(ByVal entity As TBL_SYSVALUEUSAGE)
        Me.SendPropertyChanging
        entity.TBL_SYSDOMAIN = Me
    End Sub
    
    Private Sub detach_TBL_SYSVALUEUSAGE(ByVal entity As TBL_SYSVALUEUSAGE)
        Me.SendPropertyChanging
        entity.TBL_SYSDOMAIN = Nothing
    End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_SYSDOMAIN_SYSOPERATOR")>  _
Public Class TBL_SYSDOMAIN_SYSOPERATOR
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _DOMAINID As Byte
    
    Private _OPERATORID As Byte
    
    Private _OPERATORSQL As String
    
    Private _TBL_SYSDOMAIN As System.Data.Linq.EntityRef(Of TBL_SYSDOMAIN)
    
    Private _TBL_SYSOPERATOR As System.Data.Linq.EntityRef(Of TBL_SYSOPERATOR)
    
    Public Sub New()
        MyBase.New
        Me._TBL_SYSDOMAIN = CType(Nothing,System.Data.Linq.EntityRef(Of TBL_SYSDOMAIN))
        Me._TBL_SYSOPERATOR = CType(Nothing,System.Data.Linq.EntityRef(Of TBL_SYSOPERATOR))
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DOMAINID", DbType:="TinyInt NOT NULL", IsPrimaryKey:=true)>  _
    Public Property [DOMAINID]() As Byte
        Get
            Return Me._DOMAINID
        End Get
        Set
            If ((Me._DOMAINID = value)  _
                        = false) Then
                If Me._TBL_SYSDOMAIN.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._DOMAINID = value
                Me.SendPropertyChanged("DOMAINID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPERATORID", DbType:="TinyInt NOT NULL", IsPrimaryKey:=true)>  _
    Public Property [OPERATORID]() As Byte
        Get
            Return Me._OPERATORID
        End Get
        Set
            If ((Me._OPERATORID = value)  _
                        = false) Then
                If Me._TBL_SYSOPERATOR.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._OPERATORID = value
                Me.SendPropertyChanged("OPERATORID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPERATORSQL", DbType:="NVarChar(1000) NOT NULL", CanBeNull:=false)>  _
    Public Property [OPERATORSQL]() As String
        Get
            Return Me._OPERATORSQL
        End Get
        Set
            If (String.Equals(Me._OPERATORSQL, value) = false) Then
                Me.SendPropertyChanging
                Me._OPERATORSQL = value
                Me.SendPropertyChanged("OPERATORSQL")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSDOMAIN_SYSOPERATOR_DOMAINID_FK", Storage:="_TBL_SYSDOMAIN", ThisKey:="DOMAINID", OtherKey:="DOMAINID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property [TBL_SYSDOMAIN]() As TBL_SYSDOMAIN
        Get
            Return Me._TBL_SYSDOMAIN.Entity
        End Get
        Set
            Dim previousValue As TBL_SYSDOMAIN = Me._TBL_SYSDOMAIN.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_SYSDOMAIN.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_SYSDOMAIN.Entity = Nothing
                    previousValue.TBL_SYSDOMAIN_SYSOPERATOR.Remove(Me)
                End If
                Me._TBL_SYSDOMAIN.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_SYSDOMAIN_SYSOPERATOR.Add(Me)
                    Me._DOMAINID = value.DOMAINID
                Else
                    Me._DOMAINID = CType(Nothing,Byte)
                End If
                Me.SendPropertyChanged("TBL_SYSDOMAIN")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSDOMAIN_SYSOPERATOR_OPERATORID_FK", Storage:="_TBL_SYSOPERATOR", ThisKey:="OPERATORID", OtherKey:="OPERATORID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property [TBL_SYSOPERATOR]() As TBL_SYSOPERATOR
        Get
            Return Me._TBL_SYSOPERATOR.Entity
        End Get
        Set
            Dim previousValue As TBL_SYSOPERATOR = Me._TBL_SYSOPERATOR.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_SYSOPERATOR.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_SYSOPERATOR.Entity = Nothing
                    previousValue.TBL_SYSDOMAIN_SYSOPERATOR.Remove(Me)
                End If
                Me._TBL_SYSOPERATOR.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_SYSDOMAIN_SYSOPERATOR.Add(Me)
                    Me._OPERATORID = value.OPERATORID
                Else
                    Me._OPERATORID = CType(Nothing,Byte)
                End If
                Me.SendPropertyChanged("TBL_SYSOPERATOR")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
