' Three LINQ to SQL entity classes, each mapped to one database table: a join row between a link
' and a dependent keyed by both IDs, a remap row keyed by a link and a prior record Guid, and a
' queue input row whose key the database generates. Each setter raises PropertyChanging before the
' field changes and PropertyChanged after it, so a change tracker can take the old value first. A
' scalar foreign key can't be set once its EntityRef holds a loaded or assigned entity.
' Association setters keep both sides in step: they take this row out of the old parent's
' collection, add it to the new parent's, and copy the parent's key into the field.
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System.Collections.Generic


<Table(Name:="dbo.CTL_ABL_LINK_DEPENDENT")>  _
Public Class CTL_ABL_LINK_DEPENDENT
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	''' <summary>
	''' One shared args object with an empty property name serves every PropertyChanging call, so no
	''' object is made per change; listeners learn that something is changing, not what.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _LINKID As Integer
	
	Private _DEPENDENTID As Integer
	
	Private _CTL_ABL_DEPENDENT As EntityRef(Of CTL_ABL_DEPENDENT)
	
	Private _CTL_ABL_LINK As EntityRef(Of CTL_ABL_LINK)
	
	
	Public Sub New()
		MyBase.New
		' A default EntityRef has no loaded or assigned entity, so the LINKID and DEPENDENTID
		' setters stay open until an association is set or loaded.
		Me._CTL_ABL_DEPENDENT = CType(Nothing,EntityRef(Of CTL_ABL_DEPENDENT))
		Me._CTL_ABL_LINK = CType(Nothing,EntityRef(Of CTL_ABL_LINK))
	End Sub
	
	''' <summary>
	''' LINKID and DEPENDENTID together form the primary key, so one link can join many dependents
	''' but each pair only once.
	''' </summary>
	<Column(Storage:="_LINKID", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property LINKID() As Integer
		Get
			Return Me._LINKID
		End Get
		Set
			' Assigning the current value does nothing and raises no events.
			If ((Me._LINKID = value)  _
						= false) Then
				' Once the link entity is loaded or assigned, the key can only change through
				' CTL_ABL_LINK, so the key and the entity can't disagree.
				If Me._CTL_ABL_LINK.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				' Changing is raised before the write so a tracker can still read the old value.
				Me.SendPropertyChanging
				Me._LINKID = value
				Me.SendPropertyChanged("LINKID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_DEPENDENTID", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property DEPENDENTID() As Integer
		Get
			Return Me._DEPENDENTID
		End Get
		Set
			If ((Me._DEPENDENTID = value)  _
						= false) Then
				If Me._CTL_ABL_DEPENDENT.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._DEPENDENTID = value
				Me.SendPropertyChanged("DEPENDENTID")
			End If
		End Set
	End Property
	
	''' <summary>
	''' DeleteOnNull makes LINQ to SQL delete this row on submit when it loses its dependent, rather
	''' than save it with a dangling key.
	''' </summary>
	<Association(Name:="ABL_LINK_DEPENDENT_DEPENDENTID_FK", Storage:="_CTL_ABL_DEPENDENT", ThisKey:="DEPENDENTID", OtherKey:="DEPENDENTID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property CTL_ABL_DEPENDENT() As CTL_ABL_DEPENDENT
		Get
			Return Me._CTL_ABL_DEPENDENT.Entity
		End Get
		Set
			Dim previousValue As CTL_ABL_DEPENDENT = Me._CTL_ABL_DEPENDENT.Entity
			' The second test lets the first assignment through even when it equals the current
			' entity (such as Nothing on an unloaded reference), so the reference becomes marked
			' as assigned.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._CTL_ABL_DEPENDENT.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					' The reference is cleared before Remove, so if the parent's collection calls
					' back into this setter with Nothing, the setter finds Nothing already
					' assigned and returns.
					Me._CTL_ABL_DEPENDENT.Entity = Nothing
					previousValue.CTL_ABL_LINK_DEPENDENT.Remove(Me)
				End If
				Me._CTL_ABL_DEPENDENT.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.CTL_ABL_LINK_DEPENDENT.Add(Me)
					' The key is written to the field directly because the DEPENDENTID setter
					' would now throw, with the reference already assigned.
					Me._DEPENDENTID = value.DEPENDENTID
				Else
					' Zero means no parent; for example, detaching sets DEPENDENTID to 0 and
					' DeleteOnNull marks the row for deletion.
					Me._DEPENDENTID = 0
				End If
				Me.SendPropertyChanged("CTL_ABL_DEPENDENT")
			End If
		End Set
	End Property
	
	<Association(Name:="ABL_LINK_DEPENDENT_LINKID_FK", Storage:="_CTL_ABL_LINK", ThisKey:="LINKID", OtherKey:="LINKID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property CTL_ABL_LINK() As CTL_ABL_LINK
		Get
			Return Me._CTL_ABL_LINK.Entity
		End Get
		Set
			Dim previousValue As CTL_ABL_LINK = Me._CTL_ABL_LINK.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._CTL_ABL_LINK.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._CTL_ABL_LINK.Entity = Nothing
					previousValue.CTL_ABL_LINK_DEPENDENT.Remove(Me)
				End If
				Me._CTL_ABL_LINK.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.CTL_ABL_LINK_DEPENDENT.Add(Me)
					' Both keys are copied the same way, so setting both associations fills the
					' whole composite key without touching the guarded setters.
					Me._LINKID = value.LINKID
				Else
					Me._LINKID = 0
				End If
				Me.SendPropertyChanged("CTL_ABL_LINK")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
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

<Table(Name:="dbo.CTL_ABL_LINKREMAP")>  _
Public Class CTL_ABL_LINKREMAP
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _LINKID As Integer
	
	''' <summary>
	''' Together with LINKID it forms the key, so one link can hold one remap row per prior record
	''' Guid.
	''' </summary>
	Private _PRIOR_ACT_RECORDID As System.Guid
	
	Private _CREATEDATE As Date
	
	Private _CREATEUSERID As System.Guid
	
	Private _CTL_ABL_LINK As EntityRef(Of CTL_ABL_LINK)
	
	
	Public Sub New()
		MyBase.New
		Me._CTL_ABL_LINK = CType(Nothing,EntityRef(Of CTL_ABL_LINK))
	End Sub
	
	<Column(Storage:="_LINKID", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property LINKID() As Integer
		Get
			Return Me._LINKID
		End Get
		Set
			If ((Me._LINKID = value)  _
						= false) Then
				If Me._CTL_ABL_LINK.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._LINKID = value
				Me.SendPropertyChanged("LINKID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_PRIOR_ACT_RECORDID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property PRIOR_ACT_RECORDID() As System.Guid
		Get
			Return Me._PRIOR_ACT_RECORDID
		End Get
		Set
			' No foreign key guard here, since no association in this class uses this column.
			If (Me._PRIOR_ACT_RECORDID = value) = false Then
				Me.SendPropertyChanging
				Me._PRIOR_ACT_RECORDID = value
				Me.SendPropertyChanged("PRIOR_ACT_RECORDID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_CREATEDATE", DbType:="DateTime NOT NULL")>  _
	Public Property CREATEDATE() As Date
		Get
			Return Me._CREATEDATE
		End Get
		Set
			If (Me._CREATEDATE = value) = false Then
				Me.SendPropertyChanging
				Me._CREATEDATE = value
				Me.SendPropertyChanged("CREATEDATE")
			End If
		End Set
	End Property
	
	<Column(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property CREATEUSERID() As System.Guid
		Get
			Return Me._CREATEUSERID
		End Get
		Set
			If (Me._CREATEUSERID = value) = false Then
				Me.SendPropertyChanging
				Me._CREATEUSERID = value
				Me.SendPropertyChanged("CREATEUSERID")
			End If
		End Set
	End Property
	
	<Association(Name:="ABL_LINKREMAP_LINKID_FK", Storage:="_CTL_ABL_LINK", ThisKey:="LINKID", OtherKey:="LINKID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property CTL_ABL_LINK() As CTL_ABL_LINK
		Get
			Return Me._CTL_ABL_LINK.Entity
		End Get
		Set
			Dim previousValue As CTL_ABL_LINK = Me._CTL_ABL_LINK.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._CTL_ABL_LINK.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._CTL_ABL_LINK.Entity = Nothing
					' The row is taken out of the old link's CTL_ABL_LINKREMAP collection, not
					' CTL_ABL_LINK_DEPENDENT.
					previousValue.CTL_ABL_LINKREMAP.Remove(Me)
				End If
				Me._CTL_ABL_LINK.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.CTL_ABL_LINKREMAP.Add(Me)
					Me._LINKID = value.LINKID
				Else
					' With no link the key falls back to 0, and DeleteOnNull deletes the remap row
					' on submit.
					Me._LINKID = 0
				End If
				Me.SendPropertyChanged("CTL_ABL_LINK")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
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

<Table(Name:="dbo.CTL_ABL_MASTERQUEUE_INPUT")>  _
Public Class CTL_ABL_MASTERQUEUE_INPUT
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _ROWID As Integer
	
	Private _ROWTIMESTAMP As Date
	
	Private _CONNECTOR_ENTITYID As System.Guid
	
	Private _RECORDTYPE As String
	
	Private _ENTITYID As String
	
	Private _STATUS As String
	
	Private _ACTIONCODE As String
	
	Private _TRANSACTIONXMLDATA As String
	
	Private _CTL_ABL_CONNECTOR_ENTITY As EntityRef(Of CTL_ABL_CONNECTOR_ENTITY)
	
	
	Public Sub New()
		MyBase.New
		Me._CTL_ABL_CONNECTOR_ENTITY = CType(Nothing,EntityRef(Of CTL_ABL_CONNECTOR_ENTITY))
	End Sub
	
	''' <summary>
	''' The database assigns the identity, and AutoSync.OnInsert reads it back into _ROWID after the
	''' insert, so any value set before that is replaced.
	''' </summary>
	<Column(Storage:="_ROWID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property ROWID() As Integer
		Get
			Return Me._ROWID
		End Get
		Set
			If (Me._ROWID = value) = false Then
				Me.SendPropertyChanging
				Me._ROWID = value
				Me.SendPropertyChanged("ROWID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ROWTIMESTAMP", DbType:="DateTime NOT NULL")>  _
	Public Property ROWTIMESTAMP() As Date
		Get
			Return Me._ROWTIMESTAMP
		End Get
		Set
			If (Me._ROWTIMESTAMP = value) = false Then
				Me.SendPropertyChanging
				Me._ROWTIMESTAMP = value
				Me.SendPropertyChanged("ROWTIMESTAMP")
			End If
		End Set
	End Property
	
	<Column(Storage:="_CONNECTOR_ENTITYID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property CONNECTOR_ENTITYID() As System.Guid
		Get
			Return Me._CONNECTOR_ENTITYID
		End Get
		Set
			If (Me._CONNECTOR_ENTITYID = value) = false Then
				' CONNECTOR_ENTITYID is guarded like the other foreign keys and must change
				' through CTL_ABL_CONNECTOR_ENTITY once that reference holds a value.
				If Me._CTL_ABL_CONNECTOR_ENTITY.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._CONNECTOR_ENTITYID = value
				Me.SendPropertyChanged("CONNECTOR_ENTITYID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_RECORDTYPE", DbType:="NVarChar(50) NOT NULL", CanBeNull:=false)>  _
	Public Property RECORDTYPE() As String
		Get
			Return Me._RECORDTYPE
		End Get
		Set
			' String.Equals tells Nothing from an empty string, so switching between them counts
			' as a change; the NVarChar(50) length isn't checked here, only by the database.
			If (String.Equals(Me._RECORDTYPE, value) = false) Then
				Me.SendPropertyChanging
				Me._RECORDTYPE = value
				Me.SendPropertyChanged("RECORDTYPE")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ENTITYID", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)>  _
	Public Property ENTITYID() As String
		Get
			Return Me._ENTITYID
		End Get
		Set
			If (String.Equals(Me._ENTITYID, value) = false) Then
				Me.SendPropertyChanging
				Me._ENTITYID = value
				Me.SendPropertyChanged("ENTITYID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_STATUS", DbType:="Char(1) NOT NULL", CanBeNull:=false)>  _
	Public Property [STATUS]() As String
		Get
			Return Me._STATUS
		End Get
		Set
			If (String.Equals(Me._STATUS, value) = false) Then
				Me.SendPropertyChanging
				Me._STATUS = value
				Me.SendPropertyChanged("STATUS")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ACTIONCODE", DbType:="Char(2) NOT NULL", CanBeNull:=false)>  _
	Public Property ACTIONCODE() As String
		Get
			Return Me._ACTIONCODE
		End Get
		Set
			If (String.Equals(Me._ACTIONCODE, value) = false) Then
				Me.SendPropertyChanging
				Me._ACTIONCODE = value
				Me.SendPropertyChanged("ACTIONCODE")
			End If
		End Set
	End Property
	
	''' <summary>
	''' UpdateCheck.Never leaves this large column out of the optimistic concurrency check on
	''' update, so another user's change to it alone causes no conflict.
	''' </summary>
	<Column(Storage:="_TRANSACTIONXMLDATA", DbType:="NVarChar(MAX)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property TRANSACTIONXMLDATA() As String
		Get
			Return Me._TRANSACTIONXMLDATA
		End Get
		Set
			If (String.Equals(Me._TRANSACTIONXMLDATA, value) = false) Then
				Me.SendPropertyChanging
				Me._TRANSACTIONXMLDATA = value
				Me.SendPropertyChanged("TRANSACTIONXMLDATA")
			End If
		End Set
	End Property
	
	''' <summary>
	''' This association has no DeleteOnNull, so clearing it doesn't mark the row for deletion; the
	''' key falls back to the Guid default value.
	''' </summary>
	<Association(Name:="ABL_MASTERQUEUE_INPUT_CONNECTOR_ENTITYID_FK", Storage:="_CTL_ABL_CONNECTOR_ENTITY", ThisKey:="CONNECTOR_ENTITYID", OtherKey:="CONNECTOR_ENTITYID", IsForeignKey:=true)>  _
	Public Property CTL_ABL_CONNECTOR_ENTITY() As CTL_ABL_CONNECTOR_ENTITY
		Get
			Return Me._CTL_ABL_CONNECTOR_ENTITY.Entity
		End Get
		Set
			Dim previousValue As CTL_ABL_CONNECTOR_ENTITY = Me._CTL_ABL_CONNECTOR_ENTITY.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._CTL_ABL_CONNECTOR_ENTITY.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._CTL_ABL_CONNECTOR_ENTITY.Entity = Nothing
					previousValue.CTL_ABL_MASTERQUEUE_INPUT.Remove(Me)
				End If
				Me._CTL_ABL_CONNECTOR_ENTITY.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.CTL_ABL_MASTERQUEUE_INPUT.Add(Me)
					Me._CONNECTOR_ENTITYID = value.CONNECTOR_ENTITYID
				Else
					' The Guid default value stands in for no parent, as 0 does for the integer
					' keys in the other classes.
					Me._CONNECTOR_ENTITYID = New System.Guid()
				End If
				Me.SendPropertyChanged("CTL_ABL_CONNECTOR_ENTITY")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' PropertyChangingEvent is the backing field Visual Basic makes for the event; it is Nothing
	''' while no handler is attached.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	''' <summary>
	''' The check means no PropertyChangedEventArgs is created while nothing is listening.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
