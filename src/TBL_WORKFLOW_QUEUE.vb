' Maps one row of dbo.TBL_WORKFLOW_QUEUE to a LINQ to SQL entity whose properties read and write
' the private fields named as Storage in each Column attribute. Each setter compares the new value
' with the stored one and, only on a change, raises PropertyChanging, stores it, then raises
' PropertyChanged with the property name, so a tracking DataContext sees the change before it
' happens. Two foreign keys tie the row to a parent table entry (TABLEID) and to a subscription
' (WORKFLOWDEFID with USERID). The association setters keep those key fields and the parents'
' child collections in step, and once a parent is loaded or assigned the raw key setters refuse
' changes.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.TBL_WORKFLOW_QUEUE")> _
Public Class TBL_WORKFLOW_QUEUE
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	''' <summary>
	''' One shared instance with an empty property name is reused for every PropertyChanging event,
	''' so no arguments object is allocated per change, but listeners cannot tell from it which
	''' property is changing.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _WORKFLOW_QUEUEID As System.Guid
	
	Private _OPERATION As String
	
	Private _TABLEID As System.Guid
	
	Private _ORIGINDBID As Nullable(Of Short)
	
	Private _ENTITYID As System.Guid
	
	Private _CREATEDATE As Date
	
	Private _WORKFLOWDEFID As Nullable(Of System.Guid)
	
	Private _USERID As Nullable(Of System.Guid)
	
	Private _ISUNLOCKED As Boolean
	
	Private _OWNEDUNTIL As Nullable(Of Date)
	
	Private _TBL_SYSTABLE As EntityRef(Of TBL_SYSTABLE)
	
	Private _TBL_WORKFLOW_SUBSCRIPTION As EntityRef(Of TBL_WORKFLOW_SUBSCRIPTION)
	
	Public Sub New()
		MyBase.New
		' Both references start empty, so HasLoadedOrAssignedValue is false and the key setters
		' stay open until a parent is loaded or assigned.
		Me._TBL_SYSTABLE = New EntityRef(Of TBL_SYSTABLE)
		Me._TBL_WORKFLOW_SUBSCRIPTION = New EntityRef(Of TBL_WORKFLOW_SUBSCRIPTION)
	End Sub
	
	<Column(Storage:="_WORKFLOW_QUEUEID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)> _
	Public Property WORKFLOW_QUEUEID As System.Guid
		Get
			Return Me._WORKFLOW_QUEUEID
		End Get
		Set
			' An unchanged value raises no events and is not stored, so reassigning the current
			' key does not mark the row as modified.
			If ((Me._WORKFLOW_QUEUEID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._WORKFLOW_QUEUEID = value
				Me.SendPropertyChanged("WORKFLOW_QUEUEID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_OPERATION", DbType:="NVarChar(4) NOT NULL", CanBeNull:=false)> _
	Public Property OPERATION As String
		Get
			Return Me._OPERATION
		End Get
		Set
			' The shared String.Equals overload compares safely when either side is Nothing.
			If (String.Equals(Me._OPERATION, value) = false) Then
				Me.SendPropertyChanging
				Me._OPERATION = value
				Me.SendPropertyChanged("OPERATION")
			End If
		End Set
	End Property
	
	<Column(Storage:="_TABLEID", DbType:="UniqueIdentifier NOT NULL")> _
	Public Property TABLEID As System.Guid
		Get
			Return Me._TABLEID
		End Get
		Set
			If ((Me._TABLEID = value)  _
						= false) Then
				' Once the TBL_SYSTABLE reference has been loaded or assigned, TABLEID can only
				' change through that reference, because a directly written key could disagree
				' with the loaded entity.
				If Me._TBL_SYSTABLE.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._TABLEID = value
				Me.SendPropertyChanged("TABLEID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ORIGINDBID", DbType:="SmallInt")> _
	Public Property ORIGINDBID As Nullable(Of Short)
		Get
			Return Me._ORIGINDBID
		End Get
		Set
			' Nullable Equals treats two empty values as equal, so Nothing to 5 raises events
			' while Nothing to Nothing does not.
			If (Me._ORIGINDBID.Equals(value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ORIGINDBID = value
				Me.SendPropertyChanged("ORIGINDBID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ENTITYID", DbType:="UniqueIdentifier NOT NULL")> _
	Public Property ENTITYID As System.Guid
		Get
			Return Me._ENTITYID
		End Get
		Set
			If ((Me._ENTITYID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ENTITYID = value
				Me.SendPropertyChanged("ENTITYID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_CREATEDATE", DbType:="DateTime NOT NULL")> _
	Public Property CREATEDATE As Date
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
	
	<Column(Storage:="_WORKFLOWDEFID", DbType:="UniqueIdentifier")> _
	Public Property WORKFLOWDEFID As Nullable(Of System.Guid)
		Get
			Return Me._WORKFLOWDEFID
		End Get
		Set
			If (Me._WORKFLOWDEFID.Equals(value)  _
						= false) Then
				' WORKFLOWDEFID and USERID together are the key to the subscription, so this
				' setter and the USERID setter are both locked by that one reference.
				If Me._TBL_WORKFLOW_SUBSCRIPTION.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._WORKFLOWDEFID = value
				Me.SendPropertyChanged("WORKFLOWDEFID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_USERID", DbType:="UniqueIdentifier")> _
	Public Property USERID As Nullable(Of System.Guid)
		Get
			Return Me._USERID
		End Get
		Set
			If (Me._USERID.Equals(value)  _
						= false) Then
				If Me._TBL_WORKFLOW_SUBSCRIPTION.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._USERID = value
				Me.SendPropertyChanged("USERID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ISUNLOCKED", DbType:="Bit NOT NULL")> _
	Public Property ISUNLOCKED As Boolean
		Get
			Return Me._ISUNLOCKED
		End Get
		Set
			If ((Me._ISUNLOCKED = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ISUNLOCKED = value
				Me.SendPropertyChanged("ISUNLOCKED")
			End If
		End Set
	End Property
	
	<Column(Storage:="_OWNEDUNTIL", DbType:="DateTime")> _
	Public Property OWNEDUNTIL As Nullable(Of Date)
		Get
			Return Me._OWNEDUNTIL
		End Get
		Set
			If (Me._OWNEDUNTIL.Equals(value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._OWNEDUNTIL = value
				Me.SendPropertyChanged("OWNEDUNTIL")
			End If
		End Set
	End Property
	
	''' <summary>
	''' DeleteOnNull makes setting this reference to Nothing mark the queue row for deletion on
	''' submit instead of saving a row without a table.
	''' </summary>
	<Association(Name:="WORKFLOW_QUEUE_TABLEID_FK", Storage:="_TBL_SYSTABLE", ThisKey:="TABLEID", OtherKey:="TABLEID", IsForeignKey:=true, DeleteOnNull:=true)> _
	Public Property TBL_SYSTABLE As TBL_SYSTABLE
		Get
			Return Me._TBL_SYSTABLE.Entity
		End Get
		Set
			Dim previousValue As TBL_SYSTABLE = Me._TBL_SYSTABLE.Entity
			' Runs when the parent differs, or when the reference was never loaded or assigned, so
			' even assigning Nothing to an unloaded reference counts as an assignment.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_SYSTABLE.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				' The reference is cleared before leaving the old parent's collection, so if that
				' removal calls back into this setter it sees Nothing on both sides and does
				' nothing.
				If (Not (previousValue) Is Nothing) Then
					Me._TBL_SYSTABLE.Entity = Nothing
					previousValue.TBL_WORKFLOW_QUEUE.Remove(Me)
				End If
				Me._TBL_SYSTABLE.Entity = value
				If (Not (value) Is Nothing) Then
					value.TBL_WORKFLOW_QUEUE.Add(Me)
					' The key goes straight into the backing field, bypassing the TABLEID lock and
					' raising no TABLEID event; a parent with TABLEID T gives this row TABLEID T.
					Me._TABLEID = value.TABLEID
				Else
					' A cleared parent leaves the non-nullable key at the default Guid value.
					Me._TABLEID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_SYSTABLE")
			End If
		End Set
	End Property
	
	<Association(Name:="WORKFLOW_QUEUE_WORKFLOWDEFID_USERID_FK", Storage:="_TBL_WORKFLOW_SUBSCRIPTION", ThisKey:="WORKFLOWDEFID,USERID", OtherKey:="WORKFLOWDEFID,USERID", IsForeignKey:=true)> _
	Public Property TBL_WORKFLOW_SUBSCRIPTION As TBL_WORKFLOW_SUBSCRIPTION
		Get
			Return Me._TBL_WORKFLOW_SUBSCRIPTION.Entity
		End Get
		Set
			Dim previousValue As TBL_WORKFLOW_SUBSCRIPTION = Me._TBL_WORKFLOW_SUBSCRIPTION.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_WORKFLOW_SUBSCRIPTION.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._TBL_WORKFLOW_SUBSCRIPTION.Entity = Nothing
					previousValue.TBL_WORKFLOW_QUEUE.Remove(Me)
				End If
				Me._TBL_WORKFLOW_SUBSCRIPTION.Entity = value
				If (Not (value) Is Nothing) Then
					value.TBL_WORKFLOW_QUEUE.Add(Me)
					' Both halves of the composite key are copied, so a subscription with
					' WORKFLOWDEFID D and USERID U gives this row D and U; clearing the reference
					' sets both to no value.
					Me._WORKFLOWDEFID = CType(value.WORKFLOWDEFID,Nullable(Of System.Guid))
					Me._USERID = CType(value.USERID,Nullable(Of System.Guid))
				Else
					Me._WORKFLOWDEFID = CType(Nothing,Nullable(Of System.Guid))
					Me._USERID = CType(Nothing,Nullable(Of System.Guid))
				End If
				Me.SendPropertyChanged("TBL_WORKFLOW_SUBSCRIPTION")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		' PropertyChangingEvent is the hidden delegate field VB creates for the event; it is
		' Nothing while no handler is attached, and then nothing is raised.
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
