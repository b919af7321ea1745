' Maps one row of dbo.CTL_OLEDBVIEW_DERIVEDCOLUMN, keyed by view name plus column name, and links
' it through EntityRef fields to its owning CTL_OLEDBVIEW and to a TBL_SYSDATATYPE. Each foreign
' key is held twice, as a scalar column and as a reference. The scalar setters refuse changes once
' the reference holds a value, and the reference setters rewrite the scalar field directly, so the
' two cannot disagree. The reference setters also move this object between the child collections
' on the other side.
Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Collections.Generic
Imports System.ComponentModel

<Table(Name:="dbo.CTL_OLEDBVIEW_DERIVEDCOLUMN")> _
Public Class CTL_OLEDBVIEW_DERIVEDCOLUMN
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _VIEWNAME As String
	
	Private _COLUMNNAME As String
	
	Private _DISPLAYNAME As String
	
	Private _DATATYPEID As Byte
	
	Private _DESCRIPTION As String
	
	''' <summary>
	''' Both references start empty and unloaded. HasLoadedOrAssignedValue turns true once a
	''' reference is loaded or assigned, even to Nothing, and from then on the matching key property
	''' is locked.
	''' </summary>
	Private _TBL_SYSDATATYPE As EntityRef(Of TBL_SYSDATATYPE)
	
	Private _CTL_OLEDBVIEW As EntityRef(Of CTL_OLEDBVIEW)
	
	#Region "Extensibility Method Definitions"
	#End Region
	
	Public Sub New()
		MyBase.New
		Me._TBL_SYSDATATYPE = New EntityRef(Of TBL_SYSDATATYPE)
		Me._CTL_OLEDBVIEW = New EntityRef(Of CTL_OLEDBVIEW)
	End Sub
	
	<Column(Storage:="_VIEWNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
	Public Property VIEWNAME() As String
		Get
			Return Me._VIEWNAME
		End Get
		Set
			If (String.Equals(Me._VIEWNAME, value) = false) Then
				' Once the view reference is loaded or assigned, the key must change through
				' CTL_OLEDBVIEW instead; this throw keeps VIEWNAME and the referenced view from
				' naming different rows.
				If Me._CTL_OLEDBVIEW.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._VIEWNAME = value
				Me.SendPropertyChanged("VIEWNAME")
			End If
		End Set
	End Property
	
	<Column(Storage:="_COLUMNNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
	Public Property COLUMNNAME() As String
		Get
			Return Me._COLUMNNAME
		End Get
		Set
			If (String.Equals(Me._COLUMNNAME, value) = false) Then
				Me.SendPropertyChanging
				Me._COLUMNNAME = value
				Me.SendPropertyChanged("COLUMNNAME")
			End If
		End Set
	End Property
	
	<Column(Storage:="_DISPLAYNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property DISPLAYNAME() As String
		Get
			Return Me._DISPLAYNAME
		End Get
		Set
			If (String.Equals(Me._DISPLAYNAME, value) = false) Then
				Me.SendPropertyChanging
				Me._DISPLAYNAME = value
				Me.SendPropertyChanged("DISPLAYNAME")
			End If
		End Set
	End Property
	
	<Column(Storage:="_DATATYPEID", DbType:="TinyInt NOT NULL")>  _
	Public Property DATATYPEID() As Byte
		Get
			Return Me._DATATYPEID
		End Get
		Set
			If ((Me._DATATYPEID = value)  _
						= false) Then
				' Same lock for the data type key, tied to the TBL_SYSDATATYPE reference.
				If Me._TBL_SYSDATATYPE.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._DATATYPEID = value
				Me.SendPropertyChanged("DATATYPEID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_DESCRIPTION", DbType:="NVarChar(512)")>  _
	Public Property DESCRIPTION() As String
		Get
			Return Me._DESCRIPTION
		End Get
		Set
			If (String.Equals(Me._DESCRIPTION, value) = false) Then
				Me.SendPropertyChanging
				Me._DESCRIPTION = value
				Me.SendPropertyChanged("DESCRIPTION")
			End If
		End Set
	End Property
	
	<Association(Name:="OLEDBVIEW_DERIVEDCOLUMN_DATATYPEID_FK", Storage:="_TBL_SYSDATATYPE", ThisKey:="DATATYPEID", OtherKey:="DATATYPEID", IsForeignKey:=true)>  _
	Public Property TBL_SYSDATATYPE() As TBL_SYSDATATYPE
		Get
			Return Me._TBL_SYSDATATYPE.Entity
		End Get
		Set
			Dim previousValue As TBL_SYSDATATYPE = Me._TBL_SYSDATATYPE.Entity
			' Proceeds when the target differs or when nothing was ever assigned, so a first
			' assignment of Nothing still counts and locks DATATYPEID.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_SYSDATATYPE.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing) _
							= false) Then
					' The reference is cleared before leaving the old parent's collection, so a
					' callback from that side that sets this property to Nothing finds no change
					' and returns.
					Me._TBL_SYSDATATYPE.Entity = Nothing
					previousValue.CTL_OLEDBVIEW_DERIVEDCOLUMN.Remove(Me)
				End If
				Me._TBL_SYSDATATYPE.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.CTL_OLEDBVIEW_DERIVEDCOLUMN.Add(Me)
					' The key field is written directly, which bypasses the locked DATATYPEID
					' setter. With no type it falls back to 0, and no separate DATATYPEID notice
					' is raised.
					Me._DATATYPEID = value.DATATYPEID
				Else
					Me._DATATYPEID = CType(Nothing,Byte)
				End If
				Me.SendPropertyChanged("TBL_SYSDATATYPE")
			End If
		End Set
	End Property
	
	<Association(Name:="OLEDBVIEW_DERIVEDCOLUMN_VIEWNAME_FK", Storage:="_CTL_OLEDBVIEW", ThisKey:="VIEWNAME", OtherKey:="VIEWNAME", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property CTL_OLEDBVIEW() As CTL_OLEDBVIEW
		Get
			Return Me._CTL_OLEDBVIEW.Entity
		End Get
		Set
			Dim previousValue As CTL_OLEDBVIEW = Me._CTL_OLEDBVIEW.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._CTL_OLEDBVIEW.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing) _
							= false) Then
					' Example of moving from view A to view B. The reference is cleared, and A's
					' set removes this object; its detach callback sets this property to Nothing,
					' which already matches, so it returns. The reference becomes B, and B's set
					' adds this object; its attach callback sets this property to B, which again
					' matches and returns. VIEWNAME then becomes B's name.
					Me._CTL_OLEDBVIEW.Entity = Nothing
					previousValue.CTL_OLEDBVIEW_DERIVEDCOLUMN.Remove(Me)
				End If
				Me._CTL_OLEDBVIEW.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.CTL_OLEDBVIEW_DERIVEDCOLUMN.Add(Me)
					Me._VIEWNAME = value.VIEWNAME
				Else
					' With no view the key becomes Nothing. DeleteOnNull on this association lets
					' a submit delete this row rather than save it without a parent.
					Me._VIEWNAME = CType(Nothing,String)
				End If
				Me.SendPropertyChanged("CTL_OLEDBVIEW")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Called before any field changes, including the reference moves above, so a tracker can
	''' snapshot the old values.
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
