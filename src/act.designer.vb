#Region "CONTACT_CONTACT Table"
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CONTACT_CONTACT")> _
    Public Class CONTACT_CONTACT

    Private _CONTACTID1 As System.Guid

    Private _CONTACTID2 As System.Guid

    Private _CREATE_DATE As Date

    Private _CREATEUSERID As System.Guid

    Private _DETAILS As String

    Private _EDIT_DATE As Date?

    Private _EDITUSERID As System.Guid?

    Private _LAST_EDITED_BY As String

    Private _RECORD_CREATOR As String

    Private _CONTACT2_ROLE As String

    Private _CONTACT1_ROLE As String

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID1", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property CONTACTID1() As System.Guid
        Get
            Return Me._CONTACTID1
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._CONTACTID1 = value) _
                        = False) Then
                Me._CONTACTID1 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID2", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property CONTACTID2() As System.Guid
        Get
            Return Me._CONTACTID2
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._CONTACTID2 = value) _
                        = False) Then
                Me._CONTACTID2 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime NOT NULL")> _
    Public Property CREATE_DATE() As Date
        Get
            Return Me._CREATE_DATE
        End Get
        Set(ByVal value As Date)
            If ((Me._CREATE_DATE = value) _
                        = False) Then
                Me._CREATE_DATE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property CREATEUSERID() As System.Guid
        Get
            Return Me._CREATEUSERID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._CREATEUSERID = value) _
                        = False) Then
                Me._CREATEUSERID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DETAILS", DbType:="NVarChar(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)> _
    Public Property DETAILS() As String
        Get
            Return Me._DETAILS
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DETAILS, value) = False) Then
                Me._DETAILS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDIT_DATE", DbType:="DateTime")> _
    Public Property EDIT_DATE() As Date?
        Get
            Return Me._EDIT_DATE
        End Get
        Set(ByVal value As Date?)
            If (Me._EDIT_DATE.Equals(value) = False) Then
                Me._EDIT_DATE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")> _
    Public Property EDITUSERID() As System.Guid?
        Get
            Return Me._EDITUSERID
        End Get
        Set(ByVal value As System.Guid?)
            If (Me._EDITUSERID.Equals(value) = False) Then
                Me._EDITUSERID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_EDITED_BY", DbType:="NVarChar(128)")> _
    Public Property LAST_EDITED_BY() As String
        Get
            Return Me._LAST_EDITED_BY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._LAST_EDITED_BY, value) = False) Then
                Me._LAST_EDITED_BY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORD_CREATOR", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)> _
    Public Property RECORD_CREATOR() As String
        Get
            Return Me._RECORD_CREATOR
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._RECORD_CREATOR, value) = False) Then
                Me._RECORD_CREATOR = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACT2_ROLE", DbType:="NVarChar(128)")> _
    Public Property CONTACT2_ROLE() As String
        Get
            Return Me._CONTACT2_ROLE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACT2_ROLE, value) = False) Then
                Me._CONTACT2_ROLE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACT1_ROLE", DbType:="NVarChar(128)")> _
    Public Property CONTACT1_ROLE() As String
        Get
            Return Me._CONTACT1_ROLE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACT1_ROLE, value) = False) Then
                Me._CONTACT1_ROLE = value
            End If
        End Set
    End Property
End Class
#End Region

#Region "CONTACT_HISTORY Table"
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CONTACT_HISTORY")> _
Public Class CONTACT_HISTORY

    Private _CONTACTID As System.Guid

    Private _HISTORYID As System.Guid

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property CONTACTID() As System.Guid
        Get
            Return Me._CONTACTID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._CONTACTID = value) _
                        = False) Then
                Me._CONTACTID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property HISTORYID() As System.Guid
        Get
            Return Me._HISTORYID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._HISTORYID = value) _
                        = False) Then
                Me._HISTORYID = value
            End If
        End Set
    End Property
End Class
#End Region

#Region "CONTACT_NOTE Table"
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CONTACT_NOTE")> _
Public Class CONTACT_NOTE

    Private _CONTACTID As System.Guid

    Private _NOTEID As System.Guid

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property CONTACTID() As System.Guid
        Get
            Return Me._CONTACTID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._CONTACTID = value) _
                        = False) Then
                Me._CONTACTID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTEID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property NOTEID() As System.Guid
        Get
            Return Me._NOTEID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._NOTEID = value) _
                        = False) Then
                Me._NOTEID = value
            End If
        End Set
    End Property
End Class
#End Region

#Region "CONTACT_OPPORTUNITY Table"
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CONTACT_OPPORTUNITY")> _
Public Class CONTACT_OPPORTUNITY

    Private _CONTACTID As System.Guid

    Private _OPPORTUNITYID As System.Guid

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property CONTACTID() As System.Guid
        Get
            Return Me._CONTACTID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._CONTACTID = value) _
                        = False) Then
                Me._CONTACTID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPORTUNITYID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property OPPORTUNITYID() As System.Guid
        Get
            Return Me._OPPORTUNITYID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._OPPORTUNITYID = value) _
                        = False) Then
                Me._OPPORTUNITYID = value
            End If
        End Set
    End Property
End Class
#End Region

#Region "CTL_ABL_ACTIVITY Table"
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_ABL_ACTIVITY")> _
Public Class CTL_ABL_ACTIVITY
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _ABL_ACTIVITYID As System.Guid

    Private _CONNECTOR_ENTITYID As System.Guid

    Private _ISSELECTED As Boolean

    Private _QUERYVALUE As String

    Private _DRIVERACTIVITYTYPE As Integer

    Private _ACTIVITYTYPEID As Short

    Private _REGARDING As String

    Private _ACTIVITYPRIORITYID As Byte

    Private _ISALARMED As Boolean

    Private _ALARMLEADMINUTES As Integer

    Private _LAGDAYS As Integer

    Private _ORGANIZEUSERID As System.Guid

    Private _BANNERCOLOR As Integer?

    Private _TBL_ACTIVITYPRIORITY As Global.System.Data.Linq.EntityRef(Of TBL_ACTIVITYPRIORITY)

    Private _TBL_ACTIVITYTYPE As Global.System.Data.Linq.EntityRef(Of TBL_ACTIVITYTYPE)

    Private _CTL_ABL_CONNECTOR_ENTITY As Global.System.Data.Linq.EntityRef(Of CTL_ABL_CONNECTOR_ENTITY)

    Private _CTL_ABL_SCHEDULEDFOR As Global.System.Data.Linq.EntitySet(Of CTL_ABL_SCHEDULEDFOR)

    Private _CTL_ACTIVITY_ABL_ACTIVITY As Global.System.Data.Linq.EntitySet(Of CTL_ACTIVITY_ABL_ACTIVITY)

    Public Sub New()
        MyBase.New()
        Me._TBL_ACTIVITYPRIORITY = New Global.System.Data.Linq.EntityRef(Of TBL_ACTIVITYPRIORITY)()
        Me._TBL_ACTIVITYTYPE = New Global.System.Data.Linq.EntityRef(Of TBL_ACTIVITYTYPE)()
        Me._CTL_ABL_CONNECTOR_ENTITY = New Global.System.Data.Linq.EntityRef(Of CTL_ABL_CONNECTOR_ENTITY)()
        Me._CTL_ABL_SCHEDULEDFOR = New Global.System.Data.Linq.EntitySet(Of CTL_ABL_SCHEDULEDFOR)(AddressOf Me.attach_CTL_ABL_SCHEDULEDFOR, AddressOf Me.detach_CTL_ABL_SCHEDULEDFOR)
        Me._CTL_ACTIVITY_ABL_ACTIVITY = New Global.System.Data.Linq.EntitySet(Of CTL_ACTIVITY_ABL_ACTIVITY)(AddressOf Me.attach_CTL_ACTIVITY_ABL_ACTIVITY, AddressOf Me.detach_CTL_ACTIVITY_ABL_ACTIVITY)
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ABL_ACTIVITYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=True)> _
    Public Property ABL_ACTIVITYID() As System.Guid
        Get
            Return Me._ABL_ACTIVITYID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._ABL_ACTIVITYID = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._ABL_ACTIVITYID = value
                Me.SendPropertyChanged("ABL_ACTIVITYID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONNECTOR_ENTITYID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property CONNECTOR_ENTITYID() As System.Guid
        Get
            Return Me._CONNECTOR_ENTITYID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._CONNECTOR_ENTITYID = value) _
                        = False) Then
                If Me._CTL_ABL_CONNECTOR_ENTITY.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._CONNECTOR_ENTITYID = value
                Me.SendPropertyChanged("CONNECTOR_ENTITYID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISSELECTED", DbType:="Bit NOT NULL")> _
    Public Property ISSELECTED() As Boolean
        Get
            Return Me._ISSELECTED
        End Get
        Set(ByVal value As Boolean)
            If ((Me._ISSELECTED = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._ISSELECTED = value
                Me.SendPropertyChanged("ISSELECTED")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_QUERYVALUE", DbType:="NVarChar(128)")> _
    Public Property QUERYVALUE() As String
        Get
            Return Me._QUERYVALUE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._QUERYVALUE, value) = False) Then
                Me.SendPropertyChanging()
                Me._QUERYVALUE = value
                Me.SendPropertyChanged("QUERYVALUE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DRIVERACTIVITYTYPE", DbType:="Int NOT NULL")> _
    Public Property DRIVERACTIVITYTYPE() As Integer
        Get
            Return Me._DRIVERACTIVITYTYPE
        End Get
        Set(ByVal value As Integer)
            If ((Me._DRIVERACTIVITYTYPE = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._DRIVERACTIVITYTYPE = value
                Me.SendPropertyChanged("DRIVERACTIVITYTYPE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYTYPEID", DbType:="SmallInt NOT NULL")> _
    Public Property ACTIVITYTYPEID() As Short
        Get
            Return Me._ACTIVITYTYPEID
        End Get
        Set(ByVal value As Short)
            If ((Me._ACTIVITYTYPEID = value) _
                        = False) Then
                If Me._TBL_ACTIVITYTYPE.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._ACTIVITYTYPEID = value
                Me.SendPropertyChanged("ACTIVITYTYPEID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REGARDING", DbType:="NVarChar(256)")> _
    Public Property REGARDING() As String
        Get
            Return Me._REGARDING
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._REGARDING, value) = False) Then
                Me.SendPropertyChanging()
                Me._REGARDING = value
                Me.SendPropertyChanged("REGARDING")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYPRIORITYID", DbType:="TinyInt NOT NULL")> _
    Public Property ACTIVITYPRIORITYID() As Byte
        Get
            Return Me._ACTIVITYPRIORITYID
        End Get
        Set(ByVal value As Byte)
            If ((Me._ACTIVITYPRIORITYID = value) _
                        = False) Then
                If Me._TBL_ACTIVITYPRIORITY.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging()
                Me._ACTIVITYPRIORITYID = value
                Me.SendPropertyChanged("ACTIVITYPRIORITYID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISALARMED", DbType:="Bit NOT NULL")> _
    Public Property ISALARMED() As Boolean
        Get
            Return Me._ISALARMED
        End Get
        Set(ByVal value As Boolean)
            If ((Me._ISALARMED = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._ISALARMED = value
                Me.SendPropertyChanged("ISALARMED")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ALARMLEADMINUTES", DbType:="Int NOT NULL")> _
    Public Property ALARMLEADMINUTES() As Integer
        Get
            Return Me._ALARMLEADMINUTES
        End Get
        Set(ByVal value As Integer)
            If ((Me._ALARMLEADMINUTES = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._ALARMLEADMINUTES = value
                Me.SendPropertyChanged("ALARMLEADMINUTES")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAGDAYS", DbType:="Int NOT NULL")> _
    Public Property LAGDAYS() As Integer
        Get
            Return Me._LAGDAYS
        End Get
        Set(ByVal value As Integer)
            If ((Me._LAGDAYS = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._LAGDAYS = value
                Me.SendPropertyChanged("LAGDAYS")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORGANIZEUSERID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property ORGANIZEUSERID() As System.Guid
        Get
            Return Me._ORGANIZEUSERID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._ORGANIZEUSERID = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._ORGANIZEUSERID = value
                Me.SendPropertyChanged("ORGANIZEUSERID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BANNERCOLOR", DbType:="Int")> _
    Public Property BANNERCOLOR() As Integer?
        Get
            Return Me._BANNERCOLOR
        End Get
        Set(ByVal value As Integer?)
            If (Me._BANNERCOLOR.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._BANNERCOLOR = value
                Me.SendPropertyChanged("BANNERCOLOR")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_ACTIVITY_ACTIVITYPRIORITYID_FK", Storage:="_TBL_ACTIVITYPRIORITY", ThisKey:="ACTIVITYPRIORITYID", OtherKey:="ACTIVITYPRIORITYID", IsForeignKey:=True)> _
    Public Property TBL_ACTIVITYPRIORITY() As TBL_ACTIVITYPRIORITY
        Get
            Return Me._TBL_ACTIVITYPRIORITY.Entity
        End Get
        Set(ByVal value As TBL_ACTIVITYPRIORITY)
            Dim previousValue As TBL_ACTIVITYPRIORITY = Me._TBL_ACTIVITYPRIORITY.Entity
            If (Object.Equals(previousValue, value) = False OrElse Me._TBL_ACTIVITYPRIORITY.HasLoadedOrAssignedValue = False) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_ACTIVITYPRIORITY.Entity = Nothing
                    previousValue.CTL_ABL_ACTIVITY.Remove(Me)
                End If
                Me._TBL_ACTIVITYPRIORITY.Entity = value
                If (Not (value) Is Nothing) Then
                    value.CTL_ABL_ACTIVITY.Add(Me)
                    Me._ACTIVITYPRIORITYID = value.ACTIVITYPRIORITYID
                Else
                    Me._ACTIVITYPRIORITYID = CType(Nothing, Byte)
                End If
                Me.SendPropertyChanged("TBL_ACTIVITYPRIORITY")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_ACTIVITY_ACTIVITYTYPEID_FK", Storage:="_TBL_ACTIVITYTYPE", ThisKey:="ACTIVITYTYPEID", OtherKey:="ACTIVITYTYPEID", IsForeignKey:=True)> _
    Public Property TBL_ACTIVITYTYPE() As TBL_ACTIVITYTYPE
        Get
            Return Me._TBL_ACTIVITYTYPE.Entity
        End Get
        Set(ByVal value As TBL_ACTIVITYTYPE)
            Dim previousValue As TBL_ACTIVITYTYPE = Me._TBL_ACTIVITYTYPE.Entity
            If (Object.Equals(previousValue, value) = False OrElse Me._TBL_ACTIVITYTYPE.HasLoadedOrAssignedValue = False) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._TBL_ACTIVITYTYPE.Entity = Nothing
                    previousValue.CTL_ABL_ACTIVITY.Remove(Me)
                End If
                Me._TBL_ACTIVITYTYPE.Entity = value
                If (Not (value) Is Nothing) Then
                    value.CTL_ABL_ACTIVITY.Add(Me)
                    Me._ACTIVITYTYPEID = value.ACTIVITYTYPEID
                Else
                    Me._ACTIVITYTYPEID = CType(Nothing, Short)
                End If
                Me.SendPropertyChanged("TBL_ACTIVITYTYPE")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_ACTIVITY_CONNECTOR_ENTITYID_FK", Storage:="_CTL_ABL_CONNECTOR_ENTITY", ThisKey:="CONNECTOR_ENTITYID", OtherKey:="CONNECTOR_ENTITYID", IsForeignKey:=True, DeleteOnNull:=True)> _
    Public Property CTL_ABL_CONNECTOR_ENTITY() As CTL_ABL_CONNECTOR_ENTITY
        Get
            Return Me._CTL_ABL_CONNECTOR_ENTITY.Entity
        End Get
        Set(ByVal value As CTL_ABL_CONNECTOR_ENTITY)
            Dim previousValue As CTL_ABL_CONNECTOR_ENTITY = Me._CTL_ABL_CONNECTOR_ENTITY.Entity
            If (Object.Equals(previousValue, value) = False OrElse Me._CTL_ABL_CONNECTOR_ENTITY.HasLoadedOrAssignedValue = False) Then
                Me.SendPropertyChanging()
                If (Not (previousValue) Is Nothing) Then
                    Me._CTL_ABL_CONNECTOR_ENTITY.Entity = Nothing
                    previousValue.CTL_ABL_ACTIVITY.Remove(Me)
                End If
                Me._CTL_ABL_CONNECTOR_ENTITY.Entity = value
                If (Not (value) Is Nothing) Then
                    value.CTL_ABL_ACTIVITY.Add(Me)
                    Me._CONNECTOR_ENTITYID = value.CONNECTOR_ENTITYID
                Else
                    Me._CONNECTOR_ENTITYID = CType(Nothing, System.Guid)
                End If
                Me.SendPropertyChanged("CTL_ABL_CONNECTOR_ENTITY")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_SCHEDULEDFOR_ABL_ACTIVITYID_FK", Storage:="_CTL_ABL_SCHEDULEDFOR", ThisKey:="ABL_ACTIVITYID", OtherKey:="ABL_ACTIVITYID", DeleteRule:="CASCADE")> _
    Public Property CTL_ABL_SCHEDULEDFOR() As Global.System.Data.Linq.EntitySet(Of CTL_ABL_SCHEDULEDFOR)
        Get
            Return Me._CTL_ABL_SCHEDULEDFOR
        End Get
        Set(ByVal value As Global.System.Data.Linq.EntitySet(Of CTL_ABL_SCHEDULEDFOR))
            Me._CTL_ABL_SCHEDULEDFOR.Assign(value)
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACTIVITY_ABL_ACTIVITY_ABL_ACTIVITYID_FK", Storage:="_CTL_ACTIVITY_ABL_ACTIVITY", ThisKey:="ABL_ACTIVITYID", OtherKey:="ABL_ACTIVITYID", DeleteRule:="CASCADE")> _
    Public Property CTL_ACTIVITY_ABL_ACTIVITY() As Global.System.Data.Linq.EntitySet(Of CTL_ACTIVITY_ABL_ACTIVITY)
        Get
            Return Me._CTL_ACTIVITY_ABL_ACTIVITY
        End Get
        Set(ByVal value As Global.System.Data.Linq.EntitySet(Of CTL_ACTIVITY_ABL_ACTIVITY))
            Me._CTL_ACTIVITY_ABL_ACTIVITY.Assign(value)
        End Set
    End Property

    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

#Region "Attachment Handlers"
    Private Sub attach_CTL_ABL_SCHEDULEDFOR(ByVal entity As CTL_ABL_SCHEDULEDFOR)
        Me.SendPropertyChanging()
        entity.CTL_ABL_ACTIVITY = Me
    End Sub

    Private Sub detach_CTL_ABL_SCHEDULEDFOR(ByVal entity As CTL_ABL_SCHEDULEDFOR)
        Me.SendPropertyChanging()
        entity.CTL_ABL_ACTIVITY = Nothing
    End Sub

    Private Sub attach_CTL_ACTIVITY_ABL_ACTIVITY(ByVal entity As CTL_ACTIVITY_ABL_ACTIVITY)
        Me.SendPropertyChanging()
        entity.CTL_ABL_ACTIVITY = Me
    End Sub

    Private Sub detach_CTL_ACTIVITY_ABL_ACTIVITY(ByVal entity As CTL_ACTIVITY_ABL_ACTIVITY)
        Me.SendPropertyChanging()
        entity.CTL_ABL_ACTIVITY = Nothing
    End Sub
#End Region
End Class
#End Region
