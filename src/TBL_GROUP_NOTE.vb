' Maps one row of dbo.TBL_GROUP_NOTE for LINQ to SQL. The row joins a TBL_GROUP to a TBL_NOTE, and
' its composite primary key is GROUPID plus NOTEID. Each key can be written directly, but only
' while the matching EntityRef holds no loaded or assigned object. The reference setters move this
' row between the parents' TBL_GROUP_NOTE collections and copy the parent's key into the matching
' field, raising change notifications around each write.
Imports System
Imports System.Collections.Generic
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_GROUP_NOTE")>  _
Public Class TBL_GROUP_NOTE
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _GROUPID As System.Guid
	
	Private _NOTEID As System.Guid
	
	Private _TBL_GROUP As EntityRef(Of TBL_GROUP)
	
	Private _TBL_NOTE As EntityRef(Of TBL_NOTE)
	
	Public Sub New()
		MyBase.New
		Me._TBL_GROUP = New EntityRef(Of TBL_GROUP)
		Me._TBL_NOTE = New EntityRef(Of TBL_NOTE)
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROUPID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property GROUPID() As Global.System.Guid
		Get
			Return Me._GROUPID
		End Get
		Set
			' An unchanged value is ignored. Otherwise an exception is thrown if TBL_GROUP is
			' already loaded or assigned, since the raw key and the referenced group would then
			' disagree.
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTEID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property NOTEID() As Global.System.Guid
		Get
			Return Me._NOTEID
		End Get
		Set
			' The same rule applies to NOTEID against TBL_NOTE. Setting NOTEID on a fresh row
			' works, but once TBL_NOTE = n has run, only n.NOTEID is accepted.
			If ((Me._NOTEID = value)  _
						= false) Then
				If Me._TBL_NOTE.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._NOTEID = value
				Me.SendPropertyChanged("NOTEID")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Setting this reference to Nothing makes the row a deletion on submit because of
	''' DeleteOnNull, and it resets GROUPID to the default Guid.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUP_NOTE_GROUPID_FK", Storage:="_TBL_GROUP", ThisKey:="GROUPID", OtherKey:="GROUPID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_GROUP() As TBL_GROUP
		Get
			Return Me._TBL_GROUP.Entity
		End Get
		Set
			Dim previousValue As TBL_GROUP = Me._TBL_GROUP.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_GROUP.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._TBL_GROUP.Entity = Nothing
					previousValue.TBL_GROUP_NOTE.Remove(Me)
				End If
				Me._TBL_GROUP.Entity = value
				If (Not (value) Is Nothing) Then
					value.TBL_GROUP_NOTE.Add(Me)
					Me._GROUPID = value.GROUPID
				Else
					Me._GROUPID = CType(Nothing,Global.System.Guid)
				End If
				Me.SendPropertyChanged("TBL_GROUP")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUP_NOTE_NOTEID_FK", Storage:="_TBL_NOTE", ThisKey:="NOTEID", OtherKey:="NOTEID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_NOTE() As TBL_NOTE
		Get
			Return Me._TBL_NOTE.Entity
		End Get
		Set
			Dim previousValue As TBL_NOTE = Me._TBL_NOTE.Entity
			' The second test lets the first assignment go through even when the value equals the
			' current Nothing, which records the reference as assigned.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_NOTE.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._TBL_NOTE.Entity = Nothing
					' Clearing Entity first means the old note already looks detached while its
					' collection removes this row, so a re-entrant set returns without doing
					' anything.
					previousValue.TBL_GROUP_NOTE.Remove(Me)
				End If
				Me._TBL_NOTE.Entity = value
				If (Not (value) Is Nothing) Then
					value.TBL_GROUP_NOTE.Add(Me)
					Me._NOTEID = value.NOTEID
				Else
					Me._NOTEID = CType(Nothing,Global.System.Guid)
				End If
				Me.SendPropertyChanged("TBL_NOTE")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' PropertyChanging is raised before a field is written so that a tracker listening to it can
	''' record the original state first.
	''' </summary>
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
