' Maps one row of dbo.TBL_WORKFLOW_SUBSCRIPTION, keyed by the pair WORKFLOWDEFID and USERID, to a
' LINQ to SQL entity using the same compare, notify, store, notify pattern as the queue entity.
' Each half of that key is also a foreign key, one to a workflow definition and one to a user, and
' the matching association setters copy the parent's key into the backing field. The queue rows
' that point at this subscription are held in an EntitySet whose attach and detach callbacks set
' each row's back reference. Adding or removing a row from that set therefore also rewrites the
' row's own key fields.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.TBL_WORKFLOW_SUBSCRIPTION")> _
Public Class TBL_WORKFLOW_SUBSCRIPTION
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _WORKFLOWDEFID As System.Guid
	
	Private _USERID As System.Guid
	
	Private _OPERATION As String
	
	Private _TRIGGER_INSTANCEID As Nullable(Of System.Guid)
	
	Private _ENABLEDATE As Nullable(Of Date)
	
	Private _TBL_WORKFLOW_QUEUE As EntitySet(Of TBL_WORKFLOW_QUEUE)
	
	Private _TBL_USER As EntityRef(Of TBL_USER)
	
	Private _TBL_WORKFLOWDEF As EntityRef(Of TBL_WORKFLOWDEF)
	
	Public Sub New()
		MyBase.New
		' The EntitySet gets the attach and detach callbacks, so Add and Remove on the collection
		' update each queue row's TBL_WORKFLOW_SUBSCRIPTION reference; the two EntityRefs start
		' empty and leave the key setters open.
		Me._TBL_WORKFLOW_QUEUE = New EntitySet(Of TBL_WORKFLOW_QUEUE)(AddressOf Me.attach_TBL_WORKFLOW_QUEUE, AddressOf Me.detach_TBL_WORKFLOW_QUEUE)
		Me._TBL_USER = New EntityRef(Of TBL_USER)
		Me._TBL_WORKFLOWDEF = New EntityRef(Of TBL_WORKFLOWDEF)
	End Sub
	
	<Column(Storage:="_WORKFLOWDEFID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)> _
	Public Property WORKFLOWDEFID As System.Guid
		Get
			Return Me._WORKFLOWDEFID
		End Get
		Set
			If ((Me._WORKFLOWDEFID = value)  _
						= false) Then
				' This key half is also the foreign key to TBL_WORKFLOWDEF, so it cannot change
				' once that reference is loaded or assigned; the USERID setter applies the same
				' rule for TBL_USER.
				If Me._TBL_WORKFLOWDEF.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._WORKFLOWDEFID = value
				Me.SendPropertyChanged("WORKFLOWDEFID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_USERID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)> _
	Public Property USERID As System.Guid
		Get
			Return Me._USERID
		End Get
		Set
			If ((Me._USERID = value)  _
						= false) Then
				If Me._TBL_USER.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._USERID = value
				Me.SendPropertyChanged("USERID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_OPERATION", DbType:="NVarChar(4)")> _
	Public Property OPERATION As String
		Get
			Return Me._OPERATION
		End Get
		Set
			' Unlike the queue's OPERATION, this column is nullable; the shared String.Equals
			' overload compares Nothing without an exception.
			If (String.Equals(Me._OPERATION, value) = false) Then
				Me.SendPropertyChanging
				Me._OPERATION = value
				Me.SendPropertyChanged("OPERATION")
			End If
		End Set
	End Property
	
	<Column(Storage:="_TRIGGER_INSTANCEID", DbType:="UniqueIdentifier")> _
	Public Property TRIGGER_INSTANCEID As Nullable(Of System.Guid)
		Get
			Return Me._TRIGGER_INSTANCEID
		End Get
		Set
			If (Me._TRIGGER_INSTANCEID.Equals(value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._TRIGGER_INSTANCEID = value
				Me.SendPropertyChanged("TRIGGER_INSTANCEID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ENABLEDATE", DbType:="DateTime")> _
	Public Property ENABLEDATE As Nullable(Of Date)
		Get
			Return Me._ENABLEDATE
		End Get
		Set
			If (Me._ENABLEDATE.Equals(value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ENABLEDATE = value
				Me.SendPropertyChanged("ENABLEDATE")
			End If
		End Set
	End Property
	
	''' <summary>
	''' The parent side of the queue foreign key: it lists queue rows whose WORKFLOWDEFID and USERID
	''' equal this subscription's key pair, which is why it has no IsForeignKey.
	''' </summary>
	<Association(Name:="WORKFLOW_QUEUE_WORKFLOWDEFID_USERID_FK", Storage:="_TBL_WORKFLOW_QUEUE", ThisKey:="WORKFLOWDEFID,USERID", OtherKey:="WORKFLOWDEFID,USERID", DeleteRule:="NO ACTION")> _
	Public Property TBL_WORKFLOW_QUEUE As EntitySet(Of TBL_WORKFLOW_QUEUE)
		Get
			Return Me._TBL_WORKFLOW_QUEUE
		End Get
		Set
			' Assign replaces the contents of the existing set rather than swapping in the given
			' collection, so the instance and its constructor callbacks are kept.
			Me._TBL_WORKFLOW_QUEUE.Assign(value)
		End Set
	End Property
	
	<Association(Name:="WORKFLOW_SUBSCRIPTION_USERID_FK", Storage:="_TBL_USER", ThisKey:="USERID", OtherKey:="USERID", IsForeignKey:=true, DeleteOnNull:=true)> _
	Public Property TBL_USER As TBL_USER
		Get
			Return Me._TBL_USER.Entity
		End Get
		Set
			Dim previousValue As TBL_USER = Me._TBL_USER.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_USER.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				' The reference is cleared before removing this subscription from the old user's
				' collection, so a callback into this setter would find no change and stop.
				If (Not (previousValue) Is Nothing) Then
					Me._TBL_USER.Entity = Nothing
					previousValue.TBL_WORKFLOW_SUBSCRIPTION.Remove(Me)
				End If
				Me._TBL_USER.Entity = value
				If (Not (value) Is Nothing) Then
					value.TBL_WORKFLOW_SUBSCRIPTION.Add(Me)
					' A user with USERID U makes this subscription's USERID U, which changes half
					' of its primary key; Nothing resets it to the default Guid value.
					Me._USERID = value.USERID
				Else
					Me._USERID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_USER")
			End If
		End Set
	End Property
	
	''' <summary>
	''' As with TBL_USER, DeleteOnNull marks the subscription for deletion when this reference is
	''' set to Nothing.
	''' </summary>
	<Association(Name:="WORKFLOW_SUBSCRIPTION_WORKFLOWDEFID_FK", Storage:="_TBL_WORKFLOWDEF", ThisKey:="WORKFLOWDEFID", OtherKey:="WORKFLOWDEFID", IsForeignKey:=true, DeleteOnNull:=true)> _
	Public Property TBL_WORKFLOWDEF As TBL_WORKFLOWDEF
		Get
			Return Me._TBL_WORKFLOWDEF.Entity
		End Get
		Set
			Dim previousValue As TBL_WORKFLOWDEF = Me._TBL_WORKFLOWDEF.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_WORKFLOWDEF.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._TBL_WORKFLOWDEF.Entity = Nothing
					previousValue.TBL_WORKFLOW_SUBSCRIPTION.Remove(Me)
				End If
				Me._TBL_WORKFLOWDEF.Entity = value
				If (Not (value) Is Nothing) Then
					value.TBL_WORKFLOW_SUBSCRIPTION.Add(Me)
					Me._WORKFLOWDEFID = value.WORKFLOWDEFID
				Else
					Me._WORKFLOWDEFID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_WORKFLOWDEF")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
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
	
	Private Sub attach_TBL_WORKFLOW_QUEUE(ByVal entity As TBL_WORKFLOW_QUEUE)
		' Runs when a queue row enters the set: the parent raises PropertyChanging, then the row's
		' setter copies this subscription's WORKFLOWDEFID and USERID into the row.
		Me.SendPropertyChanging
		entity.TBL_WORKFLOW_SUBSCRIPTION = Me
	End Sub
	
	Private Sub detach_TBL_WORKFLOW_QUEUE(ByVal entity As TBL_WORKFLOW_QUEUE)
		' Runs when a row leaves the set: clearing the row's reference also sets its WORKFLOWDEFID
		' and USERID to no value.
		Me.SendPropertyChanging
		entity.TBL_WORKFLOW_SUBSCRIPTION = Nothing
	End Sub
End Class
