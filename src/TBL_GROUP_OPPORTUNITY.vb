' Maps one row of dbo.TBL_GROUP_OPPORTUNITY for LINQ to SQL. The row pairs a TBL_GROUP with a
' TBL_OPPORTUNITY under a composite key of GROUPID and OPPORTUNITYID, and it carries one extra bit
' column, ISMEMBER. The key fields and the EntityRef references describe the same link. A key
' setter therefore throws once its reference is loaded or assigned, and a reference setter
' overwrites the key with the parent's ID. It also moves this row out of the old parent's
' TBL_GROUP_OPPORTUNITY collection and into the new one. Notifications bracket each actual change.
Imports System
Imports System.Collections.Generic
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_GROUP_OPPORTUNITY")>  _
Public Class TBL_GROUP_OPPORTUNITY
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _GROUPID As System.Guid
	
	Private _OPPORTUNITYID As System.Guid
	
	Private _ISMEMBER As Boolean
	
	Private _TBL_GROUP As EntityRef(Of TBL_GROUP)
	
	Private _TBL_OPPORTUNITY As EntityRef(Of TBL_OPPORTUNITY)
	
	Public Sub New()
		MyBase.New
		Me._TBL_GROUP = New EntityRef(Of TBL_GROUP)
		Me._TBL_OPPORTUNITY = New EntityRef(Of TBL_OPPORTUNITY)
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROUPID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property GROUPID() As Global.System.Guid
		Get
			Return Me._GROUPID
		End Get
		Set
			' Re-setting the current GROUPID is a no-op. A new value is rejected with
			' ForeignKeyReferenceAlreadyHasValueException when TBL_GROUP already holds a group,
			' which keeps the key tied to that group.
			If ((Me._GROUPID = value)  _
						= false) Then
				If Me._TBL_GROUP.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._GROUPID = value
				Me.SendPropertyChanged("GROUPID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPORTUNITYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property OPPORTUNITYID() As Global.System.Guid
		Get
			Return Me._OPPORTUNITYID
		End Get
		Set
			If ((Me._OPPORTUNITYID = value)  _
						= false) Then
				' OPPORTUNITYID can be changed only while TBL_OPPORTUNITY has never been loaded or
				' assigned; after that, the opportunity reference is the only way to move this
				' row.
				If Me._TBL_OPPORTUNITY.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._OPPORTUNITYID = value
				Me.SendPropertyChanged("OPPORTUNITYID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISMEMBER", DbType:="Bit NOT NULL")>  _
	Public Property ISMEMBER() As Boolean
		Get
			Return Me._ISMEMBER
		End Get
		Set
			' ISMEMBER belongs to no association, so it has no reference check; it only skips
			' notifications when the value is unchanged.
			If ((Me._ISMEMBER = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ISMEMBER = value
				Me.SendPropertyChanged("ISMEMBER")
			End If
		End Set
	End Property
	
	''' <summary>
	''' DeleteOnNull means that detaching the group by setting Nothing deletes this row at submit
	''' instead of writing a row with no group.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUP_OPPORTUNITY_GROUPID_FK", Storage:="_TBL_GROUP", ThisKey:="GROUPID", OtherKey:="GROUPID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_GROUP() As TBL_GROUP
		Get
			Return Me._TBL_GROUP.Entity
		End Get
		Set
			Dim previousValue As TBL_GROUP = Me._TBL_GROUP.Entity
			' The body runs if the group differs or if the reference has never been loaded or
			' assigned; for a new row, setting Nothing still marks the reference as assigned and
			' resets GROUPID.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_GROUP.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._TBL_GROUP.Entity = Nothing
					previousValue.TBL_GROUP_OPPORTUNITY.Remove(Me)
				End If
				Me._TBL_GROUP.Entity = value
				If (Not (value) Is Nothing) Then
					value.TBL_GROUP_OPPORTUNITY.Add(Me)
					Me._GROUPID = value.GROUPID
				Else
					Me._GROUPID = CType(Nothing,Global.System.Guid)
				End If
				Me.SendPropertyChanged("TBL_GROUP")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUP_OPPORTUNITY_OPPORTUNITYID_FK", Storage:="_TBL_OPPORTUNITY", ThisKey:="OPPORTUNITYID", OtherKey:="OPPORTUNITYID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_OPPORTUNITY() As TBL_OPPORTUNITY
		Get
			Return Me._TBL_OPPORTUNITY.Entity
		End Get
		Set
			Dim previousValue As TBL_OPPORTUNITY = Me._TBL_OPPORTUNITY.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_OPPORTUNITY.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				' The old opportunity is unlinked from this side before Remove is called on its
				' collection, so anything that calls back into this setter sees the reference
				' already empty and stops.
				If (Not (previousValue) Is Nothing) Then
					Me._TBL_OPPORTUNITY.Entity = Nothing
					previousValue.TBL_GROUP_OPPORTUNITY.Remove(Me)
				End If
				Me._TBL_OPPORTUNITY.Entity = value
				If (Not (value) Is Nothing) Then
					value.TBL_GROUP_OPPORTUNITY.Add(Me)
					' The key is taken from the assigned opportunity so the column sent on submit
					' matches the object; with Nothing it becomes the default Guid.
					Me._OPPORTUNITYID = value.OPPORTUNITYID
				Else
					Me._OPPORTUNITYID = CType(Nothing,Global.System.Guid)
				End If
				Me.SendPropertyChanged("TBL_OPPORTUNITY")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	''' <summary>
	''' PropertyChanged carries the property name, unlike the nameless PropertyChanging args, so
	''' listeners can tell which property changed.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
End Class
