' Maps each row of the dbo.CTL_ABL_CONNECTOR table to an object that LINQ to SQL can track for
' changes. Each column setter raises PropertyChanging before it writes and PropertyChanged after.
' The class holds two associations: a many-to-one reference to CTL_ABL_CONNECTORTYPE, kept in step
' with the CONNECTORTYPEID key, and a one-to-many set of CTL_ABL_CONNECTOR_ENTITY rows whose
' callbacks point each child back at this connector.
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions

<Table(Name:="dbo.CTL_ABL_CONNECTOR")>  _
Public Class CTL_ABL_CONNECTOR
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	''' <summary>
	''' One shared instance with an empty property name serves every PropertyChanging event, so no
	''' new args object is allocated per edit.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _CONNECTORID As System.Guid
	
	Private _CONNECTORTYPEID As Integer
	
	Private _APPLICATION_NAME As String
	
	Private _CTL_ABL_CONNECTORTYPE As EntityRef(Of CTL_ABL_CONNECTORTYPE)
	
	Private _CTL_ABL_CONNECTOR_ENTITY As EntitySet(Of CTL_ABL_CONNECTOR_ENTITY)
	
	Public Sub New()
		MyBase.New
		Me._CTL_ABL_CONNECTORTYPE = CType(Nothing,EntityRef(Of CTL_ABL_CONNECTORTYPE))
		' The EntitySet calls attach when a child is added and detach when one is removed, which
		' keeps each child's back-reference matching its membership.
		Me._CTL_ABL_CONNECTOR_ENTITY = New EntitySet(Of CTL_ABL_CONNECTOR_ENTITY)(AddressOf Me.attach_CTL_ABL_CONNECTOR_ENTITY, AddressOf Me.detach_CTL_ABL_CONNECTOR_ENTITY)
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONNECTORID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property CONNECTORID() As System.Guid
		Get
			Return Me._CONNECTORID
		End Get
		Set
			' Assigning the same Guid returns without raising any event, so change tracking does
			' not record an edit.
			If ((Me._CONNECTORID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._CONNECTORID = value
				Me.SendPropertyChanged("CONNECTORID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONNECTORTYPEID", DbType:="Int NOT NULL")>  _
	Public Property CONNECTORTYPEID() As Integer
		Get
			Return Me._CONNECTORTYPEID
		End Get
		Set
			If ((Me._CONNECTORTYPEID = value)  _
						= false) Then
				' Once the type reference is loaded or assigned, the key can only change through
				' CTL_ABL_CONNECTORTYPE, so the key and the object cannot disagree.
				If Me._CTL_ABL_CONNECTORTYPE.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._CONNECTORTYPEID = value
				Me.SendPropertyChanged("CONNECTORTYPEID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_APPLICATION_NAME", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property APPLICATION_NAME() As String
		Get
			Return Me._APPLICATION_NAME
		End Get
		Set
			If (String.Equals(Me._APPLICATION_NAME, value) = false) Then
				Me.SendPropertyChanging
				Me._APPLICATION_NAME = value
				Me.SendPropertyChanged("APPLICATION_NAME")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_CONNECTOR_CONNECTORTYPEID_FK", Storage:="_CTL_ABL_CONNECTORTYPE", ThisKey:="CONNECTORTYPEID", OtherKey:="CONNECTORTYPEID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property CTL_ABL_CONNECTORTYPE() As CTL_ABL_CONNECTORTYPE
		Get
			Return Me._CTL_ABL_CONNECTORTYPE.Entity
		End Get
		Set
			Dim previousValue As CTL_ABL_CONNECTORTYPE = Me._CTL_ABL_CONNECTORTYPE.Entity
			' The setter also runs for an equal value while the reference is still unloaded, which
			' marks the reference as assigned.
			If ((Object.Equals(previousValue, value)  _
						= false)  _
						OrElse (Me._CTL_ABL_CONNECTORTYPE.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					' The reference is cleared before the old type's collection is told, so any
					' callback into this setter finds Nothing already set and returns.
					Me._CTL_ABL_CONNECTORTYPE.Entity = Nothing
					previousValue.CTL_ABL_CONNECTOR.Remove(Me)
				End If
				Me._CTL_ABL_CONNECTORTYPE.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.CTL_ABL_CONNECTOR.Add(Me)
					Me._CONNECTORTYPEID = value.CONNECTORTYPEID
				Else
					' Clearing the type resets the key to 0, the Integer default; assigning a type
					' with CONNECTORTYPEID 5 copies 5 here without going through the guarded key
					' setter.
					Me._CONNECTORTYPEID = CType(Nothing,Integer)
				End If
				Me.SendPropertyChanged("CTL_ABL_CONNECTORTYPE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_CONNECTOR_ENTITY_CONNECTORID_FK", Storage:="_CTL_ABL_CONNECTOR_ENTITY", ThisKey:="CONNECTORID", OtherKey:="CONNECTORID", DeleteRule:="NO ACTION")>  _
	Public Property CTL_ABL_CONNECTOR_ENTITY() As EntitySet(Of CTL_ABL_CONNECTOR_ENTITY)
		Get
			Return Me._CTL_ABL_CONNECTOR_ENTITY
		End Get
		Set
			' Assign replaces the set's contents in place and keeps the same EntitySet instance,
			' so the attach and detach callbacks stay wired.
			Me._CTL_ABL_CONNECTOR_ENTITY.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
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
	
	Private Sub attach_CTL_ABL_CONNECTOR_ENTITY(ByVal entity As CTL_ABL_CONNECTOR_ENTITY)
		' PropertyChanging fires on this connector before the child's reference moves, so the
		' connector is recorded as changing too.
		Me.SendPropertyChanging
		entity.CTL_ABL_CONNECTOR = Me
	End Sub
	
	Private Sub detach_CTL_ABL_CONNECTOR_ENTITY(ByVal entity As CTL_ABL_CONNECTOR_ENTITY)
		Me.SendPropertyChanging
		entity.CTL_ABL_CONNECTOR = Nothing
	End Sub
End Class
