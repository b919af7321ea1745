' Maps rows of dbo.TBL_OPPORTUNITY_HISTORY for LINQ to SQL; each row ties an opportunity to a
' history record by a composite Guid key. OPPORTUNITYID and HISTORYID can be set directly only
' while their EntityRef associations are empty. After that, keys change by assigning
' TBL_OPPORTUNITY or TBL_HISTORY, which move this row between the entities'
' TBL_OPPORTUNITY_HISTORY collections and copy the key across. Each change is announced through
' PropertyChanging and then PropertyChanged.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Table(Name:="dbo.TBL_OPPORTUNITY_HISTORY")> _
Public Class TBL_OPPORTUNITY_HISTORY
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	''' <summary>
	''' Reused for every changing event; the empty name is passed instead of the property being
	''' changed.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _OPPORTUNITYID As System.Guid
	
	Private _HISTORYID As System.Guid
	
	Private _TBL_HISTORY As EntityRef(Of TBL_HISTORY)
	
	Private _TBL_OPPORTUNITY As EntityRef(Of TBL_OPPORTUNITY)
	
	Public Sub New()
		MyBase.New
		Me._TBL_HISTORY = New EntityRef(Of TBL_HISTORY)()
		' Empty references here keep HasLoadedOrAssignedValue False, which is what lets the key
		' setters run on a fresh object.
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
				' Guards consistency: once TBL_OPPORTUNITY holds an entity, its OPPORTUNITYID owns
				' this value and a direct write throws
				' ForeignKeyReferenceAlreadyHasValueException.
				If Me._TBL_OPPORTUNITY.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._OPPORTUNITYID = value
				Me.SendPropertyChanged("OPPORTUNITYID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_HISTORYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property HISTORYID() As System.Guid
		Get
			Return Me._HISTORYID
		End Get
		Set
			If ((Me._HISTORYID = value)  _
						= false) Then
				If Me._TBL_HISTORY.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._HISTORYID = value
				Me.SendPropertyChanged("HISTORYID")
			End If
		End Set
	End Property
	
	<Association(Name:="OPPORTUNITY_HISTORY_HISTORYID_FK", Storage:="_TBL_HISTORY", ThisKey:="HISTORYID", OtherKey:="HISTORYID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_HISTORY() As TBL_HISTORY
		Get
			Return Me._TBL_HISTORY.Entity
		End Get
		Set
			Dim previousValue As TBL_HISTORY = Me._TBL_HISTORY.Entity
			' Skips the work only when the same history entity is already assigned; any other
			' value, or a first assignment, proceeds.
			If ((Object.Equals(previousValue, value)  _
						= false)  _
						OrElse (Me._TBL_HISTORY.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				' The old history record is removed after the reference is emptied, so a
				' re-entrant set from its collection finds no change to make.
				If (previousValue Is Nothing) = false Then
					Me._TBL_HISTORY.Entity = Nothing
					previousValue.TBL_OPPORTUNITY_HISTORY.Remove(Me)
				End If
				Me._TBL_HISTORY.Entity = value
				If (value Is Nothing) = false Then
					value.TBL_OPPORTUNITY_HISTORY.Add(Me)
					' Set through the field, not HISTORYID, because that setter throws now that
					' _TBL_HISTORY holds a value; a history with HISTORYID H gives this row H.
					Me._HISTORYID = value.HISTORYID
				Else
					Me._HISTORYID = Nothing
				End If
				Me.SendPropertyChanged("TBL_HISTORY")
			End If
		End Set
	End Property
	
	<Association(Name:="OPPORTUNITY_HISTORY_OPPORTUNITYID_FK", Storage:="_TBL_OPPORTUNITY", ThisKey:="OPPORTUNITYID", OtherKey:="OPPORTUNITYID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_OPPORTUNITY() As TBL_OPPORTUNITY
		Get
			Return Me._TBL_OPPORTUNITY.Entity
		End Get
		Set
			Dim previousValue As TBL_OPPORTUNITY = Me._TBL_OPPORTUNITY.Entity
			' The condition is the same as for TBL_HISTORY: a different opportunity, or any value
			' on a never-assigned reference, enters the body.
			If ((Object.Equals(previousValue, value)  _
						= false)  _
						OrElse (Me._TBL_OPPORTUNITY.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (previousValue Is Nothing) = false Then
					Me._TBL_OPPORTUNITY.Entity = Nothing
					previousValue.TBL_OPPORTUNITY_HISTORY.Remove(Me)
				End If
				Me._TBL_OPPORTUNITY.Entity = value
				If (value Is Nothing) = false Then
					value.TBL_OPPORTUNITY_HISTORY.Add(Me)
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
		If (Me.PropertyChangingEvent Is Nothing) = false Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		' Allocates new args on each raise because, unlike the changing event, this one carries
		' the property name.
		If (Me.PropertyChangedEvent Is Nothing) = false Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
