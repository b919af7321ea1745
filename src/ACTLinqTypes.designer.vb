Option Strict Off
Option Explicit On


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_SYNCSETQUERY")>  _
Public Class TBL_SYNCSETQUERY
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _SYNCSETQUERYID As System.Guid
    
    Private _SYNCSETID As System.Guid
    
    Private _QUERYVERSIONID As System.Guid
    
    Private _ORDINAL As Short
    
    Private _LEFTPAREN As Byte
    
    Private _RIGHTPAREN As Byte
    
    Private _LOGICALOPERATOR As Byte
    
    Private _COLUMNID As System.Nullable(Of System.Guid)
    
    Private _OPERATORID As System.Nullable(Of Byte)
    
    Private _VALUEID1 As System.Nullable(Of Byte)
    
    Private _VALUEID2 As System.Nullable(Of Byte)
    
    Private _VALUESTRING1 As String
    
    Private _VALUESTRING2 As String
    
    Private _TBL_SYSCOLUMN As System.Data.Linq.EntityRef(Of TBL_SYSCOLUMN)
    
    Private _TBL_SYSOPERATOR As System.Data.Linq.EntityRef(Of TBL_SYSOPERATOR)
    
    Private _TBL_SYNCSET As System.Data.Linq.EntityRef(Of TBL_SYNCSET)
    
    Private _TBL_SYSVALUE As System.Data.Linq.EntityRef(Of TBL_SYSVALUE)
    
    Private _VALUEID2TBL_SYSVALUE As System.Data.Linq.EntityRef(Of TBL_SYSVALUE)
    
    Public Sub New()
        MyBase.New
        Me._TBL_SYSCOLUMN = CType(Nothing,System.Data.Linq.EntityRef(Of TBL_SYSCOLUMN))
        Me._TBL_SYSOPERATOR = CType(Nothing,System.Data.Linq.EntityRef(Of TBL_SYSOPERATOR))
        Me._TBL_SYNCSET = CType(Nothing,System.Data.Linq.EntityRef(Of TBL_SYNCSET))
        Me._TBL_SYSVALUE = CType(Nothing,System.Data.Linq.EntityRef(Of TBL_SYSVALUE))
        Me._VALUEID2TBL_SYSVALUE = CType(Nothing,System.Data.Linq.EntityRef(Of TBL_SYSVALUE))
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCSETQUERYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property SYNCSETQUERYID() As System.Guid
        Get
            Return Me._SYNCSETQUERYID
        End Get
        Set
            If ((Me._SYNCSETQUERYID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._SYNCSETQUERYID = value
                Me.SendPropertyChanged("SYNCSETQUERYID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCSETID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property SYNCSETID() As System.Guid
        Get
            Return Me._SYNCSETID
        End Get
        Set
            If ((Me._SYNCSETID = value)  _
                        = false) Then
                If Me._TBL_SYNCSET.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._SYNCSETID = value
                Me.SendPropertyChanged("SYNCSETID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_QUERYVERSIONID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property QUERYVERSIONID() As System.Guid
        Get
            Return Me._QUERYVERSIONID
        End Get
        Set
            If ((Me._QUERYVERSIONID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._QUERYVERSIONID = value
                Me.SendPropertyChanged("QUERYVERSIONID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORDINAL", DbType:="SmallInt NOT NULL")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LEFTPAREN", DbType:="TinyInt NOT NULL")>  _
    Public Property LEFTPAREN() As Byte
        Get
            Return Me._LEFTPAREN
        End Get
        Set
            If ((Me._LEFTPAREN = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._LEFTPAREN = value
                Me.SendPropertyChanged("LEFTPAREN")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RIGHTPAREN", DbType:="TinyInt NOT NULL")>  _
    Public Property RIGHTPAREN() As Byte
        Get
            Return Me._RIGHTPAREN
        End Get
        Set
            If ((Me._RIGHTPAREN = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._RIGHTPAREN = value
                Me.SendPropertyChanged("RIGHTPAREN")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LOGICALOPERATOR", DbType:="TinyInt NOT NULL")>  _
    Public Property LOGICALOPERATOR() As Byte
        Get
            Return Me._LOGICALOPERATOR
        End Get
        Set
            If ((Me._LOGICALOPERATOR = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._LOGICALOPERATOR = value
                Me.SendPropertyChanged("LOGICALOPERATOR")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNID", DbType:="UniqueIdentifier")>  _
    Public Property COLUMNID() As System.Nullable(Of System.Guid)
        Get
            Return Me._COLUMNID
        End Get
        Set
            If (Me._COLUMNID.Equals(value) = false) Then
                If Me._TBL_SYSCOLUMN.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._COLUMNID = value
                Me.SendPropertyChanged("COLUMNID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPERATORID", DbType:="TinyInt")>  _
    Public Property OPERATORID() As System.Nullable(Of Byte)
        Get
            Return Me._OPERATORID
        End Get
        Set
            If (Me._OPERATORID.Equals(value) = false) Then
                If Me._TBL_SYSOPERATOR.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._OPERATORID = value
                Me.SendPropertyChanged("OPERATORID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VALUEID1", DbType:="TinyInt")>  _
    Public Property VALUEID1() As System.Nullable(Of Byte)
        Get
            Return Me._VALUEID1
        End Get
        Set
            If (Me._VALUEID1.Equals(value) = false) Then
                If Me._TBL_SYSVALUE.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._VALUEID1 = value
                Me.SendPropertyChanged("VALUEID1")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VALUEID2", DbType:="TinyInt")>  _
    Public Property VALUEID2() As System.Nullable(Of Byte)
        Get
            Return Me._VALUEID2
        End Get
        Set
            If (Me._VALUEID2.Equals(value) = false) Then
                If Me._VALUEID2TBL_SYSVALUE.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._VALUEID2 = value
                Me.SendPropertyChanged("VALUEID2")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VALUESTRING1", DbType:="NVarChar(500)")>  _
    Public Property VALUESTRING1() As String
        Get
            Return Me._VALUESTRING1
        End Get
        Set
            If (String.Equals(Me._VALUESTRING1, value) = false) Then
                Me.SendPropertyChanging
                Me._VALUESTRING1 = value
                Me.SendPropertyChanged("VALUESTRING1")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VALUESTRING2", DbType:="NVarChar(500)")>  _
    Public Property VALUESTRING2() As String
        Get
            Return Me._VALUESTRING2
        End Get
        Set
            If (String.Equals(Me._VALUESTRING2, value) = false) Then
                Me.SendPropertyChanging
                Me._VALUESTRING2 = value
                Me.SendPropertyChanged("VALUESTRING2")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCSETQUERY_COLUMNID_FK", Storage:="_TBL_SYSCOLUMN", ThisKey:="COLUMNID", OtherKey:="COLUMNID", IsForeignKey:=true)>  _
    Public Property TBL_SYSCOLUMN() As TBL_SYSCOLUMN
        Get
            Return Me._TBL_SYSCOLUMN.Entity
        End Get
        Set
            Dim previousValue As TBL_SYSCOLUMN = Me._TBL_SYSCOLUMN.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_SYSCOLUMN.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_SYSCOLUMN.Entity = Nothing
                    previousValue.TBL_SYNCSETQUERY.Remove(Me)
                End If
                Me._TBL_SYSCOLUMN.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_SYNCSETQUERY.Add(Me)
                    Me._COLUMNID = CType(value.COLUMNID,System.Nullable(Of System.Guid))
                Else
                    Me._COLUMNID = CType(Nothing,System.Nullable(Of System.Guid))
                End If
                Me.SendPropertyChanged("TBL_SYSCOLUMN")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCSETQUERY_OPERATORID_FK", Storage:="_TBL_SYSOPERATOR", ThisKey:="OPERATORID", OtherKey:="OPERATORID", IsForeignKey:=true)>  _
    Public Property TBL_SYSOPERATOR() As TBL_SYSOPERATOR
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
                    previousValue.TBL_SYNCSETQUERY.Remove(Me)
                End If
                Me._TBL_SYSOPERATOR.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_SYNCSETQUERY.Add(Me)
                    Me._OPERATORID = CType(value.OPERATORID,System.Nullable(Of Byte))
                Else
                    Me._OPERATORID = CType(Nothing,System.Nullable(Of Byte))
                End If
                Me.SendPropertyChanged("TBL_SYSOPERATOR")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCSETQUERY_SYNCSETID_FK", Storage:="_TBL_SYNCSET", ThisKey:="SYNCSETID", OtherKey:="SYNCSETID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_SYNCSET() As TBL_SYNCSET
        Get
            Return Me._TBL_SYNCSET.Entity
        End Get
        Set
            Dim previousValue As TBL_SYNCSET = Me._TBL_SYNCSET.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_SYNCSET.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_SYNCSET.Entity = Nothing
                    previousValue.TBL_SYNCSETQUERY.Remove(Me)
                End If
                Me._TBL_SYNCSET.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_SYNCSETQUERY.Add(Me)
                    Me._SYNCSETID = value.SYNCSETID
                Else
                    Me._SYNCSETID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_SYNCSET")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCSETQUERY_VALUEID1_FK", Storage:="_TBL_SYSVALUE", ThisKey:="VALUEID1", OtherKey:="VALUEID", IsForeignKey:=true)>  _
    Public Property TBL_SYSVALUE() As TBL_SYSVALUE
        Get
            Return Me._TBL_SYSVALUE.Entity
        End Get
        Set
            Dim previousValue As TBL_SYSVALUE = Me._TBL_SYSVALUE.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_SYSVALUE.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_SYSVALUE.Entity = Nothing
                    previousValue.TBL_SYNCSETQUERY.Remove(Me)
                End If
                Me._TBL_SYSVALUE.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_SYNCSETQUERY.Add(Me)
                    Me._VALUEID1 = CType(value.VALUEID,System.Nullable(Of Byte))
                Else
                    Me._VALUEID1 = CType(Nothing,System.Nullable(Of Byte))
                End If
                Me.SendPropertyChanged("TBL_SYSVALUE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCSETQUERY_VALUEID2_FK", Storage:="_VALUEID2TBL_SYSVALUE", ThisKey:="VALUEID2", OtherKey:="VALUEID", IsForeignKey:=true)>  _
    Public Property VALUEID2TBL_SYSVALUE() As TBL_SYSVALUE
        Get
            Return Me._VALUEID2TBL_SYSVALUE.Entity
        End Get
        Set
            Dim previousValue As TBL_SYSVALUE = Me._VALUEID2TBL_SYSVALUE.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._VALUEID2TBL_SYSVALUE.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._VALUEID2TBL_SYSVALUE.Entity = Nothing
                    previousValue.SYNCSETQUERY_VALUEID2_FK.Remove(Me)
                End If
                Me._VALUEID2TBL_SYSVALUE.Entity = value
                If (Not (value) Is Nothing) Then
                    value.SYNCSETQUERY_VALUEID2_FK.Add(Me)
                    Me._VALUEID2 = CType(value.VALUEID,System.Nullable(Of Byte))
                Else
                    Me._VALUEID2 = CType(Nothing,System.Nullable(Of Byte))
                End If
                Me.SendPropertyChanged("VALUEID2TBL_SYSVALUE")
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

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_SYNCSUBSCRIPTION")>  _
Public Class TBL_SYNCSUBSCRIPTION
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _SYNCSETID As System.Guid
    
    Private _CONTACTID As System.Guid
    
    Private _SUBSTATUS As Byte
    
    Private _SUBSOURCE As Byte
    
    Private _SUBDBGUID As System.Nullable(Of System.Guid)
    
    Private _SUBUSERID As System.Nullable(Of System.Guid)
    
    Private _SUBDATE As System.Nullable(Of Date)
    
    Private _TBL_SYNCCONTACT As System.Data.Linq.EntityRef(Of TBL_SYNCCONTACT)
    
    Private _TBL_SYNCSET As System.Data.Linq.EntityRef(Of TBL_SYNCSET)
    
    Public Sub New()
        MyBase.New
        Me._TBL_SYNCCONTACT = CType(Nothing,System.Data.Linq.EntityRef(Of TBL_SYNCCONTACT))
        Me._TBL_SYNCSET = CType(Nothing,System.Data.Linq.EntityRef(Of TBL_SYNCSET))
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCSETID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property SYNCSETID() As System.Guid
        Get
            Return Me._SYNCSETID
        End Get
        Set
            If ((Me._SYNCSETID = value)  _
                        = false) Then
                If Me._TBL_SYNCSET.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._SYNCSETID = value
                Me.SendPropertyChanged("SYNCSETID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
    Public Property CONTACTID() As System.Guid
        Get
            Return Me._CONTACTID
        End Get
        Set
            If ((Me._CONTACTID = value)  _
                        = false) Then
                If Me._TBL_SYNCCONTACT.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._CONTACTID = value
                Me.SendPropertyChanged("CONTACTID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SUBSTATUS", DbType:="TinyInt NOT NULL")>  _
    Public Property SUBSTATUS() As Byte
        Get
            Return Me._SUBSTATUS
        End Get
        Set
            If ((Me._SUBSTATUS = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._SUBSTATUS = value
                Me.SendPropertyChanged("SUBSTATUS")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SUBSOURCE", DbType:="TinyInt NOT NULL")>  _
    Public Property SUBSOURCE() As Byte
        Get
            Return Me._SUBSOURCE
        End Get
        Set
            If ((Me._SUBSOURCE = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._SUBSOURCE = value
                Me.SendPropertyChanged("SUBSOURCE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SUBDBGUID", DbType:="UniqueIdentifier")>  _
    Public Property SUBDBGUID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SUBDBGUID
        End Get
        Set
            If (Me._SUBDBGUID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._SUBDBGUID = value
                Me.SendPropertyChanged("SUBDBGUID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SUBUSERID", DbType:="UniqueIdentifier")>  _
    Public Property SUBUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SUBUSERID
        End Get
        Set
            If (Me._SUBUSERID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._SUBUSERID = value
                Me.SendPropertyChanged("SUBUSERID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SUBDATE", DbType:="DateTime")>  _
    Public Property SUBDATE() As System.Nullable(Of Date)
        Get
            Return Me._SUBDATE
        End Get
        Set
            If (Me._SUBDATE.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._SUBDATE = value
                Me.SendPropertyChanged("SUBDATE")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCSUBSCRIPTION_CONTACTID_FK", Storage:="_TBL_SYNCCONTACT", ThisKey:="CONTACTID", OtherKey:="CONTACTID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_SYNCCONTACT() As TBL_SYNCCONTACT
        Get
            Return Me._TBL_SYNCCONTACT.Entity
        End Get
        Set
            Dim previousValue As TBL_SYNCCONTACT = Me._TBL_SYNCCONTACT.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_SYNCCONTACT.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_SYNCCONTACT.Entity = Nothing
                    previousValue.TBL_SYNCSUBSCRIPTION.Remove(Me)
                End If
                Me._TBL_SYNCCONTACT.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_SYNCSUBSCRIPTION.Add(Me)
                    Me._CONTACTID = value.CONTACTID
                Else
                    Me._CONTACTID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_SYNCCONTACT")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCSUBSCRIPTION_SYNCSETID_FK", Storage:="_TBL_SYNCSET", ThisKey:="SYNCSETID", OtherKey:="SYNCSETID", IsForeignKey:=true, DeleteOnNull:=true)>  _
    Public Property TBL_SYNCSET() As TBL_SYNCSET
        Get
            Return Me._TBL_SYNCSET.Entity
        End Get
        Set
            Dim previousValue As TBL_SYNCSET = Me._TBL_SYNCSET.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._TBL_SYNCSET.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_SYNCSET.Entity = Nothing
                    previousValue.TBL_SYNCSUBSCRIPTION.Remove(Me)
                End If
                Me._TBL_SYNCSET.Entity = value
                If (Not (value) Is Nothing) Then
                    value.TBL_SYNCSUBSCRIPTION.Add(Me)
                    Me._SYNCSETID = value.SYNCSETID
                Else
                    Me._SYNCSETID = CType(Nothing,System.Guid)
                End If
                Me.SendPropertyChanged("TBL_SYNCSET")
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
