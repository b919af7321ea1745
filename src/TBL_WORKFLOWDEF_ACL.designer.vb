Option Strict On
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions
Imports System.ComponentModel

<Table(Name:="dbo.TBL_WORKFLOWDEF_ACL")>  _
Public Class TBL_WORKFLOWDEF_ACL
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _WORKFLOWDEFID As System.Guid
	
	Private _ACCESSORID As System.Guid
	
	Private _ROWSOURCE As String
	
	Private _TBL_ACCESSOR As EntityRef(Of TBL_ACCESSOR)
	
	Private _TBL_WORKFLOWDEF As EntityRef(Of TBL_WORKFLOWDEF)
	
	Public Sub New()
		MyBase.New
		Me._TBL_ACCESSOR = New EntityRef(Of TBL_ACCESSOR)()
		Me._TBL_WORKFLOWDEF = New EntityRef(Of TBL_WORKFLOWDEF)()
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_WORKFLOWDEFID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property WORKFLOWDEFID() As System.Guid
		Get
			Return Me._WORKFLOWDEFID
		End Get
		Set
			If ((Me._WORKFLOWDEFID = value)  _
						= false) Then
				If Me._TBL_WORKFLOWDEF.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._WORKFLOWDEFID = value
				Me.SendPropertyChanged("WORKFLOWDEFID")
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
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._ACCESSORID = value
				Me.SendPropertyChanged("ACCESSORID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWSOURCE", DbType:="Char(1) NOT NULL", CanBeNull:=false)>  _
	Public Property ROWSOURCE() As String
		Get
			Return Me._ROWSOURCE
		End Get
		Set
			If (String.Equals(Me._ROWSOURCE, value) = false) Then
				Me.SendPropertyChanging
				Me._ROWSOURCE = value
				Me.SendPropertyChanged("ROWSOURCE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="WORKFLOWDEF_ACL_ACCESSORID_FK", Storage:="_TBL_ACCESSOR", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_ACCESSOR() As TBL_ACCESSOR
		Get
			Return Me._TBL_ACCESSOR.Entity
		End Get
		Set
			Dim previousValue As TBL_ACCESSOR = Me._TBL_ACCESSOR.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_ACCESSOR.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._TBL_ACCESSOR.Entity = Nothing
					previousValue.TBL_WORKFLOWDEF_ACL.Remove(Me)
				End If
				Me._TBL_ACCESSOR.Entity = value
				If (Not (value) Is Nothing) Then
					value.TBL_WORKFLOWDEF_ACL.Add(Me)
					Me._ACCESSORID = value.ACCESSORID
				Else
					Me._ACCESSORID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_ACCESSOR")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="WORKFLOWDEF_ACL_WORKFLOWDEFID_FK", Storage:="_TBL_WORKFLOWDEF", ThisKey:="WORKFLOWDEFID", OtherKey:="WORKFLOWDEFID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_WORKFLOWDEF() As TBL_WORKFLOWDEF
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
					previousValue.TBL_WORKFLOWDEF_ACL.Remove(Me)
				End If
				Me._TBL_WORKFLOWDEF.Entity = value
				If (Not (value) Is Nothing) Then
					value.TBL_WORKFLOWDEF_ACL.Add(Me)
					Me._WORKFLOWDEFID = value.WORKFLOWDEFID
				Else
					Me._WORKFLOWDEFID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_WORKFLOWDEF")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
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
