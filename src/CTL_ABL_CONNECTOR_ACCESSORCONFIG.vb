' Maps the dbo.CTL_ABL_CONNECTOR_ACCESSORCONFIG table, which holds an optional XML configuration
' for each pair of a connector entity and an accessor. Its primary key has two parts,
' CONNECTOR_ENTITYID and ACCESSORID, and each part is also a foreign key behind an EntityRef. Each
' association setter removes this row from the old parent's CTL_ABL_CONNECTOR_ACCESSORCONFIG
' collection and adds it to the new parent's. It then copies the parent's key into the matching
' field. Column and association changes raise PropertyChanging before the write and
' PropertyChanged after it, so a tracking DataContext can record them.
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions
Imports System.Xml.Linq

<Table(Name:="dbo.CTL_ABL_CONNECTOR_ACCESSORCONFIG")>  _
Public Class CTL_ABL_CONNECTOR_ACCESSORCONFIG
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	''' <summary>
	''' One shared instance with an empty property name serves every PropertyChanging event, so no
	''' new args object is allocated per edit.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _CONNECTOR_ENTITYID As System.Guid
	
	Private _ACCESSORID As System.Guid
	
	Private _CONFIGXML As XElement
	
	Private _TBL_ACCESSOR As EntityRef(Of TBL_ACCESSOR)
	
	Private _CTL_ABL_CONNECTOR_ENTITY As EntityRef(Of CTL_ABL_CONNECTOR_ENTITY)
	
	Public Sub New()
		MyBase.New
		Me._TBL_ACCESSOR = CType(Nothing,EntityRef(Of TBL_ACCESSOR))
		' Both references start unloaded, so the key setters accept values until an association is
		' loaded or assigned.
		Me._CTL_ABL_CONNECTOR_ENTITY = CType(Nothing,EntityRef(Of CTL_ABL_CONNECTOR_ENTITY))
	End Sub
	
	''' <summary>
	''' This key and ACCESSORID together identify a row; neither part alone is unique.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONNECTOR_ENTITYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property CONNECTOR_ENTITYID() As System.Guid
		Get
			Return Me._CONNECTOR_ENTITYID
		End Get
		Set
			If ((Me._CONNECTOR_ENTITYID = value)  _
						= false) Then
				' After the connector-entity reference is loaded or assigned, this key changes
				' only through CTL_ABL_CONNECTOR_ENTITY, so the key and the referenced object stay
				' in agreement.
				If Me._CTL_ABL_CONNECTOR_ENTITY.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._CONNECTOR_ENTITYID = value
				Me.SendPropertyChanged("CONNECTOR_ENTITYID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property ACCESSORID() As System.Guid
		Get
			Return Me._ACCESSORID
		End Get
		Set
			If ((Me._ACCESSORID = value)  _
						= false) Then
				If Me._TBL_ACCESSOR.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._ACCESSORID = value
				Me.SendPropertyChanged("ACCESSORID")
			End If
		End Set
	End Property
	
	''' <summary>
	''' UpdateCheck.Never keeps the XML column out of the optimistic concurrency comparison during
	''' updates.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONFIGXML", DbType:="Xml", CanBeNull:=true, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property CONFIGXML() As XElement
		Get
			Return Me._CONFIGXML
		End Get
		Set
			' Object.Equals compares XElement instances by reference, so setting the same instance
			' raises nothing, while any new element counts as a change even if its content is the
			' same.
			If (Object.Equals(Me._CONFIGXML, value) = false) Then
				Me.SendPropertyChanging
				Me._CONFIGXML = value
				Me.SendPropertyChanged("CONFIGXML")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_CONNECTOR_ACCESSORCONFIG_ACCESSORID_FK", Storage:="_TBL_ACCESSOR", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_ACCESSOR() As TBL_ACCESSOR
		Get
			Return Me._TBL_ACCESSOR.Entity
		End Get
		Set
			Dim previousValue As TBL_ACCESSOR = Me._TBL_ACCESSOR.Entity
			' The setter also runs when the value is equal but the reference has not been loaded
			' yet, which marks it as assigned.
			If ((Object.Equals(previousValue, value)  _
						= false)  _
						OrElse (Me._TBL_ACCESSOR.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					' The reference is cleared before the old accessor's collection is updated, so
					' any callback into this setter sees Nothing already in place and returns.
					Me._TBL_ACCESSOR.Entity = Nothing
					previousValue.CTL_ABL_CONNECTOR_ACCESSORCONFIG.Remove(Me)
				End If
				Me._TBL_ACCESSOR.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.CTL_ABL_CONNECTOR_ACCESSORCONFIG.Add(Me)
					Me._ACCESSORID = value.ACCESSORID
				Else
					' Clearing the accessor sets the key part to Guid.Empty. Under DeleteOnNull
					' the row is then deleted on submit.
					Me._ACCESSORID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_ACCESSOR")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_CONNECTOR_ACCESSORCONFIG_CONNECTOR_ENTITYID_FK", Storage:="_CTL_ABL_CONNECTOR_ENTITY", ThisKey:="CONNECTOR_ENTITYID", OtherKey:="CONNECTOR_ENTITYID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property CTL_ABL_CONNECTOR_ENTITY() As CTL_ABL_CONNECTOR_ENTITY
		Get
			Return Me._CTL_ABL_CONNECTOR_ENTITY.Entity
		End Get
		Set
			Dim previousValue As CTL_ABL_CONNECTOR_ENTITY = Me._CTL_ABL_CONNECTOR_ENTITY.Entity
			If ((Object.Equals(previousValue, value)  _
						= false)  _
						OrElse (Me._CTL_ABL_CONNECTOR_ENTITY.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._CTL_ABL_CONNECTOR_ENTITY.Entity = Nothing
					previousValue.CTL_ABL_CONNECTOR_ACCESSORCONFIG.Remove(Me)
				End If
				Me._CTL_ABL_CONNECTOR_ENTITY.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.CTL_ABL_CONNECTOR_ACCESSORCONFIG.Add(Me)
					' The parent's Guid is copied straight into the field, which skips the guarded
					' key setter that would throw now that the reference is assigned.
					Me._CONNECTOR_ENTITYID = value.CONNECTOR_ENTITYID
				Else
					Me._CONNECTOR_ENTITYID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("CTL_ABL_CONNECTOR_ENTITY")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' PropertyChanging carries no property name, and the specific name is given only in the later
	''' PropertyChanged event.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
