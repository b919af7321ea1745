' Maps rows of dbo.TBL_OPPORTUNITY_ACL to objects for LINQ to SQL. Each row links an opportunity
' to an accessor through a two-column primary key and also carries a one-character ROWSOURCE
' column. Each key column has two properties: a raw Guid property, and an association property
' that holds the related entity in an EntityRef. Setting the entity copies its key into the Guid
' field, and once an entity is loaded or assigned, the raw Guid setter refuses changes. Every
' setter raises PropertyChanging before writing and PropertyChanged after, and association setters
' also keep the related entity's TBL_OPPORTUNITY_ACL collection in step.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Table(Name:="dbo.TBL_OPPORTUNITY_ACL")> _
Public Class TBL_OPPORTUNITY_ACL
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	''' <summary>
	''' Shared so that every PropertyChanging notification reuses one args object; its empty name
	''' means the event never says which property is about to change.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _OPPORTUNITYID As System.Guid
	
	Private _ACCESSORID As System.Guid
	
	Private _ROWSOURCE As String
	
	Private _TBL_ACCESSOR As EntityRef(Of TBL_ACCESSOR)
	
	Private _TBL_OPPORTUNITY As EntityRef(Of TBL_OPPORTUNITY)
	
	Public Sub New()
		MyBase.New
		' Both references start empty, so HasLoadedOrAssignedValue stays False until LINQ to SQL
		' loads a related entity or code assigns one.
		Me._TBL_ACCESSOR = New EntityRef(Of TBL_ACCESSOR)()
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
				' If the opportunity entity is already loaded or assigned, changing the Guid alone
				' would leave the key and the entity disagreeing, so the setter throws; change the
				' key through TBL_OPPORTUNITY instead.
				If Me._TBL_OPPORTUNITY.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._OPPORTUNITYID = value
				Me.SendPropertyChanged("OPPORTUNITYID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ACCESSORID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property ACCESSORID() As System.Guid
		Get
			Return Me._ACCESSORID
		End Get
		Set
			If ((Me._ACCESSORID = value)  _
						= false) Then
				If Me._TBL_ACCESSOR.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._ACCESSORID = value
				Me.SendPropertyChanged("ACCESSORID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ROWSOURCE", DbType:="Char(1) NOT NULL", CanBeNull:=false)>  _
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
	
	<Association(Name:="OPPORTUNITY_ACL_ACCESSORID_FK", Storage:="_TBL_ACCESSOR", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_ACCESSOR() As TBL_ACCESSOR
		Get
			Return Me._TBL_ACCESSOR.Entity
		End Get
		Set
			Dim previousValue As TBL_ACCESSOR = Me._TBL_ACCESSOR.Entity
			' The body runs when the entity differs, or when the reference was never loaded or
			' assigned, so assigning Nothing to an untouched reference still goes through it.
			If ((Object.Equals(previousValue, value)  _
						= false)  _
						OrElse (Me._TBL_ACCESSOR.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				' The reference is cleared before Remove, so a call back into this setter during
				' Remove finds Nothing with the reference already assigned, and the guard above
				' stops it.
				If (previousValue Is Nothing) = false Then
					Me._TBL_ACCESSOR.Entity = Nothing
					previousValue.TBL_OPPORTUNITY_ACL.Remove(Me)
				End If
				Me._TBL_ACCESSOR.Entity = value
				If (value Is Nothing) = false Then
					value.TBL_OPPORTUNITY_ACL.Add(Me)
					' Writes the field rather than the ACCESSORID property, whose guard would
					' throw now that the reference holds a value; an accessor with ACCESSORID G
					' leaves G here.
					Me._ACCESSORID = value.ACCESSORID
				Else
					Me._ACCESSORID = Nothing
				End If
				Me.SendPropertyChanged("TBL_ACCESSOR")
			End If
		End Set
	End Property
	
	<Association(Name:="OPPORTUNITY_ACL_OPPORTUNITYID_FK", Storage:="_TBL_OPPORTUNITY", ThisKey:="OPPORTUNITYID", OtherKey:="OPPORTUNITYID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_OPPORTUNITY() As TBL_OPPORTUNITY
		Get
			Return Me._TBL_OPPORTUNITY.Entity
		End Get
		Set
			Dim previousValue As TBL_OPPORTUNITY = Me._TBL_OPPORTUNITY.Entity
			If ((Object.Equals(previousValue, value)  _
						= false)  _
						OrElse (Me._TBL_OPPORTUNITY.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (previousValue Is Nothing) = false Then
					Me._TBL_OPPORTUNITY.Entity = Nothing
					previousValue.TBL_OPPORTUNITY_ACL.Remove(Me)
				End If
				Me._TBL_OPPORTUNITY.Entity = value
				If (value Is Nothing) = false Then
					value.TBL_OPPORTUNITY_ACL.Add(Me)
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
		' This event names the property, e.g. "TBL_ACCESSOR" after an association set, and not the
		' Guid field that the same set also changed.
		If (Me.PropertyChangedEvent Is Nothing) = false Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
