' Maps one row of dbo.TBL_GROUP_HISTORY for LINQ to SQL. The row links a TBL_GROUP to a
' TBL_HISTORY, and its two-column primary key is GROUPID plus HISTORYID. Each side of the link can
' be set as a raw key or as an object reference held in an EntityRef. The reference setters keep
' the key field and the parent's TBL_GROUP_HISTORY collection in step, while the key setters
' refuse a new value once a reference is present. A setter that changes a value raises
' PropertyChanging before writing the field and PropertyChanged after it.
Imports System
Imports System.Collections.Generic
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_GROUP_HISTORY")>  _
Public Class TBL_GROUP_HISTORY
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	''' <summary>
	''' One shared instance with an empty property name serves each PropertyChanging raise, so
	''' nothing is allocated per change, but listeners are not told which property is about to
	''' change.
	''' </summary>
	Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _GROUPID As System.Guid
	
	Private _HISTORYID As System.Guid
	
	Private _TBL_GROUP As EntityRef(Of TBL_GROUP)
	
	Private _TBL_HISTORY As EntityRef(Of TBL_HISTORY)
	
	Public Sub New()
		MyBase.New
		Me._TBL_GROUP = New EntityRef(Of TBL_GROUP)
		Me._TBL_HISTORY = New EntityRef(Of TBL_HISTORY)
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROUPID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property GROUPID() As Global.System.Guid
		Get
			Return Me._GROUPID
		End Get
		Set
			' Writing the same key again does nothing. A different key is refused once TBL_GROUP
			' has a loaded or assigned object, because the key must stay equal to that object's
			' GROUPID; for example, after TBL_GROUP = g, setting GROUPID to anything other than
			' g.GROUPID throws.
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property HISTORYID() As Global.System.Guid
		Get
			Return Me._HISTORYID
		End Get
		Set
			If ((Me._HISTORYID = value)  _
						= false) Then
				If Me._TBL_HISTORY.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._HISTORYID = value
				Me.SendPropertyChanged("HISTORYID")
			End If
		End Set
	End Property
	
	''' <summary>
	''' DeleteOnNull makes LINQ to SQL delete this link row on submit when the reference is set to
	''' Nothing, instead of keeping a row with no group.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUP_HISTORY_GROUPID_FK", Storage:="_TBL_GROUP", ThisKey:="GROUPID", OtherKey:="GROUPID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_GROUP() As TBL_GROUP
		Get
			Return Me._TBL_GROUP.Entity
		End Get
		Set
			Dim previousValue As TBL_GROUP = Me._TBL_GROUP.Entity
			' The body runs when the object differs, or when the reference has never been loaded
			' or assigned, so assigning Nothing to a new instance still marks the reference as
			' assigned.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_GROUP.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				' The reference is cleared before Remove on the old group's collection, so a call
				' back into this setter during Remove finds nothing left to change.
				If (Not (previousValue) Is Nothing) Then
					Me._TBL_GROUP.Entity = Nothing
					previousValue.TBL_GROUP_HISTORY.Remove(Me)
				End If
				Me._TBL_GROUP.Entity = value
				If (Not (value) Is Nothing) Then
					value.TBL_GROUP_HISTORY.Add(Me)
					' The key is copied from the new group so the column written on submit matches
					' the reference; assigning Nothing resets it to the default Guid.
					Me._GROUPID = value.GROUPID
				Else
					Me._GROUPID = CType(Nothing,Global.System.Guid)
				End If
				Me.SendPropertyChanged("TBL_GROUP")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUP_HISTORY_HISTORYID_FK", Storage:="_TBL_HISTORY", ThisKey:="HISTORYID", OtherKey:="HISTORYID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_HISTORY() As TBL_HISTORY
		Get
			Return Me._TBL_HISTORY.Entity
		End Get
		Set
			Dim previousValue As TBL_HISTORY = Me._TBL_HISTORY.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_HISTORY.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._TBL_HISTORY.Entity = Nothing
					previousValue.TBL_GROUP_HISTORY.Remove(Me)
				End If
				Me._TBL_HISTORY.Entity = value
				If (Not (value) Is Nothing) Then
					value.TBL_GROUP_HISTORY.Add(Me)
					Me._HISTORYID = value.HISTORYID
				Else
					Me._HISTORYID = CType(Nothing,Global.System.Guid)
				End If
				Me.SendPropertyChanged("TBL_HISTORY")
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
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
End Class
