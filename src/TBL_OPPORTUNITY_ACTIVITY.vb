' Maps rows of dbo.TBL_OPPORTUNITY_ACTIVITY, which join an opportunity to an activity, to LINQ to
' SQL objects. OPPORTUNITYID and ACTIVITYID together form the primary key. Each is paired with an
' EntityRef association, and the association is the authority once it holds a value. Assigning
' TBL_ACTIVITY or TBL_OPPORTUNITY unlinks this row from the old entity's TBL_OPPORTUNITY_ACTIVITY
' collection, links it to the new one and copies that entity's key. Change events bracket every
' write so a DataContext can record the original state.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Table(Name:="dbo.TBL_OPPORTUNITY_ACTIVITY")> _
Public Class TBL_OPPORTUNITY_ACTIVITY
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	''' <summary>
	''' One instance serves all PropertyChanging raises, since the args carry only an empty property
	''' name.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _OPPORTUNITYID As System.Guid
	
	Private _ACTIVITYID As System.Guid
	
	Private _TBL_ACTIVITY As EntityRef(Of TBL_ACTIVITY)
	
	Private _TBL_OPPORTUNITY As EntityRef(Of TBL_OPPORTUNITY)
	
	Public Sub New()
		MyBase.New
		Me._TBL_ACTIVITY = New EntityRef(Of TBL_ACTIVITY)()
		' A new row starts with neither side loaded, so both Guid setters accept values until an
		' association is set.
		Me._TBL_OPPORTUNITY = New EntityRef(Of TBL_OPPORTUNITY)()
	End Sub
	
	<Column(Storage:="_OPPORTUNITYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property OPPORTUNITYID() As System.Guid
		Get
			Return Me._OPPORTUNITYID
		End Get
		Set
			If ((Me._OPPORTUNITYID = value)  _
						= false) Then
				If Me._TBL_OPPORTUNITY.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._OPPORTUNITYID = value
				Me.SendPropertyChanged("OPPORTUNITYID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ACTIVITYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property ACTIVITYID() As System.Guid
		Get
			Return Me._ACTIVITYID
		End Get
		Set
			If ((Me._ACTIVITYID = value)  _
						= false) Then
				' Throws once TBL_ACTIVITY has a loaded or assigned entity, because ACTIVITYID
				' must then match that entity's key; reassign the association to change it.
				If Me._TBL_ACTIVITY.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._ACTIVITYID = value
				Me.SendPropertyChanged("ACTIVITYID")
			End If
		End Set
	End Property
	
	<Association(Name:="OPPORTUNITY_ACTIVITY_ACTIVITYID_FK", Storage:="_TBL_ACTIVITY", ThisKey:="ACTIVITYID", OtherKey:="ACTIVITYID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_ACTIVITY() As TBL_ACTIVITY
		Get
			Return Me._TBL_ACTIVITY.Entity
		End Get
		Set
			Dim previousValue As TBL_ACTIVITY = Me._TBL_ACTIVITY.Entity
			' Reassigning the same activity to an already set reference is a no-op and raises no
			' events.
			If ((Object.Equals(previousValue, value)  _
						= false)  _
						OrElse (Me._TBL_ACTIVITY.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				' Detaching the old activity first means that if its collection calls back into
				' this setter, the guard sees Nothing equal to Nothing on an assigned reference
				' and returns.
				If (previousValue Is Nothing) = false Then
					Me._TBL_ACTIVITY.Entity = Nothing
					previousValue.TBL_OPPORTUNITY_ACTIVITY.Remove(Me)
				End If
				Me._TBL_ACTIVITY.Entity = value
				If (value Is Nothing) = false Then
					value.TBL_OPPORTUNITY_ACTIVITY.Add(Me)
					' Bypasses the ACTIVITYID setter, which would reject the change now that
					' _TBL_ACTIVITY has a value; assigning Nothing sets the field to the Guid
					' default.
					Me._ACTIVITYID = value.ACTIVITYID
				Else
					Me._ACTIVITYID = Nothing
				End If
				Me.SendPropertyChanged("TBL_ACTIVITY")
			End If
		End Set
	End Property
	
	<Association(Name:="OPPORTUNITY_ACTIVITY_OPPORTUNITYID_FK", Storage:="_TBL_OPPORTUNITY", ThisKey:="OPPORTUNITYID", OtherKey:="OPPORTUNITYID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_OPPORTUNITY() As TBL_OPPORTUNITY
		Get
			Return Me._TBL_OPPORTUNITY.Entity
		End Get
		Set
			Dim previousValue As TBL_OPPORTUNITY = Me._TBL_OPPORTUNITY.Entity
			' Same rule as TBL_ACTIVITY: the body runs on a different opportunity, or on the first
			' assignment of any value, Nothing included.
			If ((Object.Equals(previousValue, value)  _
						= false)  _
						OrElse (Me._TBL_OPPORTUNITY.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (previousValue Is Nothing) = false Then
					Me._TBL_OPPORTUNITY.Entity = Nothing
					previousValue.TBL_OPPORTUNITY_ACTIVITY.Remove(Me)
				End If
				Me._TBL_OPPORTUNITY.Entity = value
				If (value Is Nothing) = false Then
					value.TBL_OPPORTUNITY_ACTIVITY.Add(Me)
					Me._OPPORTUNITYID = value.OPPORTUNITYID
				Else
					Me._OPPORTUNITYID = Nothing
				End If
				Me.SendPropertyChanged("TBL_OPPORTUNITY")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		' Raised before a write so listeners can capture the old state; it is skipped when no
		' handler is attached.
		If (Me.PropertyChangingEvent Is Nothing) = false Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Me.PropertyChangedEvent Is Nothing) = false Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
