' Maps one row of dbo.TBL_ACTIVITYSERIESITEM for LINQ to SQL: scalar columns plus lazily held
' references to a priority, a series, an activity type and an accessor. Each column setter
' compares first; on a real change it calls its partial Changing hook, raises PropertyChanging,
' stores the value, raises PropertyChanged and calls the Changed hook. Each of the four foreign
' key columns pairs with an association property, whose setter moves this item between the
' parents' TBL_ACTIVITYSERIESITEM collections and copies the parent's key. A key's own setter
' throws once its association has been loaded or assigned, so from then on keys change only
' through the associations.
Imports System
Imports System.Collections.Generic
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_ACTIVITYSERIESITEM")>  _
Partial Public Class TBL_ACTIVITYSERIESITEM
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	''' <summary>
	''' Shared argument with an empty property name, reused for every PropertyChanging raise so no
	''' allocation occurs; handlers learn the property's name only from the PropertyChanged that
	''' follows.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _ACTIVITYSERIESITEMID As System.Guid
	
	''' <summary>
	''' Non-nullable because its column is NOT NULL, so clearing TBL_ACTIVITYSERIES resets it to the
	''' Guid default rather than to null.
	''' </summary>
	Private _ACTIVITYSERIESID As System.Guid
	
	''' <summary>
	''' Nullable key to the activity type; clearing TBL_ACTIVITYTYPE returns it to an empty
	''' Nullable, matching its nullable SmallInt column.
	''' </summary>
	Private _ACTIVITYTYPEID As System.Nullable(Of Short)
	
	''' <summary>
	''' A Byte, so it holds only 0 to 255; clearing TBL_ACTIVITYPRIORITY sets it to 0 because the
	''' column cannot be null.
	''' </summary>
	Private _ACTIVITYPRIORITYID As Byte
	
	Private _DURATION As Integer
	
	Private _ANCHOROFFSET As Short
	
	Private _ANCHOROFFSETPERIOD As Byte
	
	Private _REGARDING As String
	
	Private _ISALARMED As Boolean
	
	Private _LEADMINUTES As System.Nullable(Of Integer)
	
	Private _ISTIMELESS As Boolean
	
	Private _ISNOWEEKENDS As Boolean
	
	Private _BANNERCOLOR As System.Nullable(Of Integer)
	
	''' <summary>
	''' Refers to the accessor's ACCESSORID, not to a member named ORGANIZEUSERID, as the
	''' TBL_ACCESSOR association declares.
	''' </summary>
	Private _ORGANIZEUSERID As System.Nullable(Of System.Guid)
	
	Private _CREATEUSERID As System.Guid
	
	Private _CREATEDATE As Date
	
	Private _EDITUSERID As System.Nullable(Of System.Guid)
	
	Private _EDITDATE As System.Nullable(Of Date)
	
	''' <summary>
	''' These four holders start empty; HasLoadedOrAssignedValue on each stays false until its
	''' entity is loaded or its association property is set, and that flag is what the matching key
	''' setter tests.
	''' </summary>
	Private _TBL_ACTIVITYPRIORITY As EntityRef(Of TBL_ACTIVITYPRIORITY)
	
	Private _TBL_ACTIVITYSERIES As EntityRef(Of TBL_ACTIVITYSERIES)
	
	Private _TBL_ACTIVITYTYPE As EntityRef(Of TBL_ACTIVITYTYPE)
	
	Private _TBL_ACCESSOR As EntityRef(Of TBL_ACCESSOR)

	#Region "Extensibility Method Definitions"
	Partial Private Sub OnLoaded()
	End Sub
	Partial Private Sub OnValidate(action As ChangeAction)
	End Sub
	Partial Private Sub OnCreated()
	End Sub
	Partial Private Sub OnACTIVITYSERIESITEMIDChanging(value As System.Guid)
    End Sub
	Partial Private Sub OnACTIVITYSERIESITEMIDChanged()
    End Sub
	Partial Private Sub OnACTIVITYSERIESIDChanging(value As System.Guid)
    End Sub
	Partial Private Sub OnACTIVITYSERIESIDChanged()
    End Sub
	Partial Private Sub OnACTIVITYTYPEIDChanging(value As System.Nullable(Of Short))
    End Sub
	Partial Private Sub OnACTIVITYTYPEIDChanged()
    End Sub
	Partial Private Sub OnACTIVITYPRIORITYIDChanging(value As Byte)
    End Sub
	Partial Private Sub OnACTIVITYPRIORITYIDChanged()
    End Sub
	Partial Private Sub OnDURATIONChanging(value As Integer)
    End Sub
	Partial Private Sub OnDURATIONChanged()
    End Sub
	Partial Private Sub OnANCHOROFFSETChanging(value As Short)
    End Sub
	Partial Private Sub OnANCHOROFFSETChanged()
    End Sub
	Partial Private Sub OnANCHOROFFSETPERIODChanging(value As Byte)
    End Sub
	Partial Private Sub OnANCHOROFFSETPERIODChanged()
    End Sub
	Partial Private Sub OnREGARDINGChanging(value As String)
    End Sub
	Partial Private Sub OnREGARDINGChanged()
    End Sub
	Partial Private Sub OnISALARMEDChanging(value As Boolean)
    End Sub
	Partial Private Sub OnISALARMEDChanged()
    End Sub
	Partial Private Sub OnLEADMINUTESChanging(value As System.Nullable(Of Integer))
    End Sub
	Partial Private Sub OnLEADMINUTESChanged()
    End Sub
	Partial Private Sub OnISTIMELESSChanging(value As Boolean)
    End Sub
	Partial Private Sub OnISTIMELESSChanged()
    End Sub
	Partial Private Sub OnISNOWEEKENDSChanging(value As Boolean)
    End Sub
	Partial Private Sub OnISNOWEEKENDSChanged()
    End Sub
	Partial Private Sub OnBANNERCOLORChanging(value As System.Nullable(Of Integer))
    End Sub
	Partial Private Sub OnBANNERCOLORChanged()
    End Sub
	Partial Private Sub OnORGANIZEUSERIDChanging(value As System.Nullable(Of System.Guid))
    End Sub
	Partial Private Sub OnORGANIZEUSERIDChanged()
    End Sub
	Partial Private Sub OnCREATEUSERIDChanging(value As System.Guid)
    End Sub
	Partial Private Sub OnCREATEUSERIDChanged()
    End Sub
	Partial Private Sub OnCREATEDATEChanging(value As Date)
    End Sub
	Partial Private Sub OnCREATEDATEChanged()
    End Sub
	Partial Private Sub OnEDITUSERIDChanging(value As System.Nullable(Of System.Guid))
    End Sub
	Partial Private Sub OnEDITUSERIDChanged()
    End Sub
	Partial Private Sub OnEDITDATEChanging(value As System.Nullable(Of Date))
    End Sub
	Partial Private Sub OnEDITDATEChanged()
    End Sub
	#End Region	
	
	Public Sub New()
		MyBase.New
		' All four holders are built before OnCreated, so a partial implementation of that hook
		' can read or assign associations without meeting a Nothing holder.
		Me._TBL_ACTIVITYPRIORITY = New EntityRef(Of TBL_ACTIVITYPRIORITY)()
		Me._TBL_ACTIVITYSERIES = New EntityRef(Of TBL_ACTIVITYSERIES)()
		Me._TBL_ACTIVITYTYPE = New EntityRef(Of TBL_ACTIVITYTYPE)()
		Me._TBL_ACCESSOR = New EntityRef(Of TBL_ACCESSOR)()
		OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYSERIESITEMID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property ACTIVITYSERIESITEMID() As System.Guid
		Get
			Return Me._ACTIVITYSERIESITEMID
		End Get
		Set
			' Primary key; this setter only skips equal values and places no other restriction on
			' changing it.
			If ((Me._ACTIVITYSERIESITEMID = value)  _
						= false) Then
				Me.OnACTIVITYSERIESITEMIDChanging(value)
				Me.SendPropertyChanging
				Me._ACTIVITYSERIESITEMID = value
				Me.SendPropertyChanged("ACTIVITYSERIESITEMID")
				Me.OnACTIVITYSERIESITEMIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYSERIESID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property ACTIVITYSERIESID() As System.Guid
		Get
			Return Me._ACTIVITYSERIESID
		End Get
		Set
			' An equal key returns before the guard below, so re-assigning the current series key
			' never throws, even when the series reference is set.
			If ((Me._ACTIVITYSERIESID = value)  _
						= false) Then
				' With the series loaded or assigned, a direct key change would leave the held
				' entity and the key naming different rows, so callers must assign
				' TBL_ACTIVITYSERIES instead.
				If Me._TBL_ACTIVITYSERIES.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.OnACTIVITYSERIESIDChanging(value)
				Me.SendPropertyChanging
				Me._ACTIVITYSERIESID = value
				Me.SendPropertyChanged("ACTIVITYSERIESID")
				Me.OnACTIVITYSERIESIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYTYPEID", DbType:="SmallInt")>  _
	Public Property ACTIVITYTYPEID() As System.Nullable(Of Short)
		Get
			Return Me._ACTIVITYTYPEID
		End Get
		Set
			' Nullable.Equals compares presence and value, so Nothing against 3 is a change and
			' Nothing against Nothing is not.
			If (Me._ACTIVITYTYPEID.Equals(value) = false) Then
				' Same guard, tied to _TBL_ACTIVITYTYPE; assigning Nothing to TBL_ACTIVITYTYPE
				' still counts as assigned, so after that this setter keeps throwing on any real
				' change.
				If Me._TBL_ACTIVITYTYPE.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.OnACTIVITYTYPEIDChanging(value)
				Me.SendPropertyChanging
				Me._ACTIVITYTYPEID = value
				Me.SendPropertyChanged("ACTIVITYTYPEID")
				Me.OnACTIVITYTYPEIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYPRIORITYID", DbType:="TinyInt NOT NULL")>  _
	Public Property ACTIVITYPRIORITYID() As Byte
		Get
			Return Me._ACTIVITYPRIORITYID
		End Get
		Set
			If ((Me._ACTIVITYPRIORITYID = value)  _
						= false) Then
				' Tied to _TBL_ACTIVITYPRIORITY; once a priority is loaded or assigned, set
				' TBL_ACTIVITYPRIORITY instead of this Byte.
				If Me._TBL_ACTIVITYPRIORITY.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.OnACTIVITYPRIORITYIDChanging(value)
				Me.SendPropertyChanging
				Me._ACTIVITYPRIORITYID = value
				Me.SendPropertyChanged("ACTIVITYPRIORITYID")
				Me.OnACTIVITYPRIORITYIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DURATION", DbType:="Int NOT NULL")>  _
	Public Property DURATION() As Integer
		Get
			Return Me._DURATION
		End Get
		Set
			' Compared and stored as given; this setter performs no range check, so zero or
			' negative durations pass through unchanged.
			If ((Me._DURATION = value)  _
						= false) Then
				Me.OnDURATIONChanging(value)
				Me.SendPropertyChanging
				Me._DURATION = value
				Me.SendPropertyChanged("DURATION")
				Me.OnDURATIONChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ANCHOROFFSET", DbType:="SmallInt NOT NULL")>  _
	Public Property ANCHOROFFSET() As Short
		Get
			Return Me._ANCHOROFFSET
		End Get
		Set
			' Short comparison with no range check; ANCHOROFFSETPERIOD is a separate column and is
			' not changed here.
			If ((Me._ANCHOROFFSET = value)  _
						= false) Then
				Me.OnANCHOROFFSETChanging(value)
				Me.SendPropertyChanging
				Me._ANCHOROFFSET = value
				Me.SendPropertyChanged("ANCHOROFFSET")
				Me.OnANCHOROFFSETChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ANCHOROFFSETPERIOD", DbType:="TinyInt NOT NULL")>  _
	Public Property ANCHOROFFSETPERIOD() As Byte
		Get
			Return Me._ANCHOROFFSETPERIOD
		End Get
		Set
			If ((Me._ANCHOROFFSETPERIOD = value)  _
						= false) Then
				Me.OnANCHOROFFSETPERIODChanging(value)
				Me.SendPropertyChanging
				Me._ANCHOROFFSETPERIOD = value
				Me.SendPropertyChanged("ANCHOROFFSETPERIOD")
				Me.OnANCHOROFFSETPERIODChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REGARDING", DbType:="NVarChar(256)")>  _
	Public Property REGARDING() As String
		Get
			Return Me._REGARDING
		End Get
		Set
			' Ordinal, case-sensitive comparison that treats two Nothing values as equal; the
			' 256-character column limit is not checked in this setter.
			If (String.Equals(Me._REGARDING, value) = false) Then
				Me.OnREGARDINGChanging(value)
				Me.SendPropertyChanging
				Me._REGARDING = value
				Me.SendPropertyChanged("REGARDING")
				Me.OnREGARDINGChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISALARMED", DbType:="Bit NOT NULL")>  _
	Public Property ISALARMED() As Boolean
		Get
			Return Me._ISALARMED
		End Get
		Set
			If ((Me._ISALARMED = value)  _
						= false) Then
				Me.OnISALARMEDChanging(value)
				Me.SendPropertyChanging
				Me._ISALARMED = value
				Me.SendPropertyChanged("ISALARMED")
				Me.OnISALARMEDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LEADMINUTES", DbType:="Int")>  _
	Public Property LEADMINUTES() As System.Nullable(Of Integer)
		Get
			Return Me._LEADMINUTES
		End Get
		Set
			' Nullable comparison, so clearing a lead time from 15 to Nothing counts as a change
			' and raises both events.
			If (Me._LEADMINUTES.Equals(value) = false) Then
				Me.OnLEADMINUTESChanging(value)
				Me.SendPropertyChanging
				Me._LEADMINUTES = value
				Me.SendPropertyChanged("LEADMINUTES")
				Me.OnLEADMINUTESChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISTIMELESS", DbType:="Bit NOT NULL")>  _
	Public Property ISTIMELESS() As Boolean
		Get
			Return Me._ISTIMELESS
		End Get
		Set
			If ((Me._ISTIMELESS = value)  _
						= false) Then
				Me.OnISTIMELESSChanging(value)
				Me.SendPropertyChanging
				Me._ISTIMELESS = value
				Me.SendPropertyChanged("ISTIMELESS")
				Me.OnISTIMELESSChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISNOWEEKENDS", DbType:="Bit NOT NULL")>  _
	Public Property ISNOWEEKENDS() As Boolean
		Get
			Return Me._ISNOWEEKENDS
		End Get
		Set
			If ((Me._ISNOWEEKENDS = value)  _
						= false) Then
				Me.OnISNOWEEKENDSChanging(value)
				Me.SendPropertyChanging
				Me._ISNOWEEKENDS = value
				Me.SendPropertyChanged("ISNOWEEKENDS")
				Me.OnISNOWEEKENDSChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BANNERCOLOR", DbType:="Int")>  _
	Public Property BANNERCOLOR() As System.Nullable(Of Integer)
		Get
			Return Me._BANNERCOLOR
		End Get
		Set
			If (Me._BANNERCOLOR.Equals(value) = false) Then
				Me.OnBANNERCOLORChanging(value)
				Me.SendPropertyChanging
				Me._BANNERCOLOR = value
				Me.SendPropertyChanged("BANNERCOLOR")
				Me.OnBANNERCOLORChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORGANIZEUSERID", DbType:="UniqueIdentifier")>  _
	Public Property ORGANIZEUSERID() As System.Nullable(Of System.Guid)
		Get
			Return Me._ORGANIZEUSERID
		End Get
		Set
			' Same no-op test as the other nullable keys: two empty values are equal and never
			' reach the guard.
			If (Me._ORGANIZEUSERID.Equals(value) = false) Then
				' Guarded by _TBL_ACCESSOR, the reference this key belongs to, so once an accessor
				' is loaded or assigned the organizer changes through TBL_ACCESSOR.
				If Me._TBL_ACCESSOR.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.OnORGANIZEUSERIDChanging(value)
				Me.SendPropertyChanging
				Me._ORGANIZEUSERID = value
				Me.SendPropertyChanged("ORGANIZEUSERID")
				Me.OnORGANIZEUSERIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property CREATEUSERID() As System.Guid
		Get
			Return Me._CREATEUSERID
		End Get
		Set
			If ((Me._CREATEUSERID = value)  _
						= false) Then
				Me.OnCREATEUSERIDChanging(value)
				Me.SendPropertyChanging
				Me._CREATEUSERID = value
				Me.SendPropertyChanged("CREATEUSERID")
				Me.OnCREATEUSERIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEDATE", DbType:="DateTime NOT NULL")>  _
	Public Property CREATEDATE() As Date
		Get
			Return Me._CREATEDATE
		End Get
		Set
			If ((Me._CREATEDATE = value)  _
						= false) Then
				Me.OnCREATEDATEChanging(value)
				Me.SendPropertyChanging
				Me._CREATEDATE = value
				Me.SendPropertyChanged("CREATEDATE")
				Me.OnCREATEDATEChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
	Public Property EDITUSERID() As System.Nullable(Of System.Guid)
		Get
			Return Me._EDITUSERID
		End Get
		Set
			' Edit user and edit date are independent nullable columns; setting one leaves the
			' other unchanged.
			If (Me._EDITUSERID.Equals(value) = false) Then
				Me.OnEDITUSERIDChanging(value)
				Me.SendPropertyChanging
				Me._EDITUSERID = value
				Me.SendPropertyChanged("EDITUSERID")
				Me.OnEDITUSERIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITDATE", DbType:="DateTime")>  _
	Public Property EDITDATE() As System.Nullable(Of Date)
		Get
			Return Me._EDITDATE
		End Get
		Set
			If (Me._EDITDATE.Equals(value) = false) Then
				Me.OnEDITDATEChanging(value)
				Me.SendPropertyChanging
				Me._EDITDATE = value
				Me.SendPropertyChanged("EDITDATE")
				Me.OnEDITDATEChanged
			End If
		End Set
	End Property
	
	''' <summary>
	''' Association whose key flows from the priority into ACTIVITYPRIORITYID; the other three
	''' associations below follow the same steps.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACTIVITYSERIESITEM_ACTIVITYPRIORITYID_FK", Storage:="_TBL_ACTIVITYPRIORITY", ThisKey:="ACTIVITYPRIORITYID", OtherKey:="ACTIVITYPRIORITYID", IsForeignKey:=true)>  _
	Public Property TBL_ACTIVITYPRIORITY() As TBL_ACTIVITYPRIORITY
		Get
			Return Me._TBL_ACTIVITYPRIORITY.Entity
		End Get
		Set
			Dim previousValue As TBL_ACTIVITYPRIORITY = Me._TBL_ACTIVITYPRIORITY.Entity
			' Runs for a different entity, or when the holder has never been loaded or assigned,
			' so assigning Nothing to an untouched reference still marks it as assigned and raises
			' the events.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_ACTIVITYPRIORITY.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					' Cleared before the old priority's collection is updated, so during that
					' removal this item no longer refers to the old priority.
					Me._TBL_ACTIVITYPRIORITY.Entity = Nothing
					previousValue.TBL_ACTIVITYSERIESITEM.Remove(Me)
				End If
				Me._TBL_ACTIVITYPRIORITY.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					' Adding to the new parent's collection keeps both sides of the relationship
					' in step with the reference just stored.
					value.TBL_ACTIVITYSERIESITEM.Add(Me)
					' Written to the field rather than through ACTIVITYPRIORITYID, whose guard
					' would throw now that the holder is assigned; a priority whose
					' ACTIVITYPRIORITYID is 2 leaves this item's key at 2.
					Me._ACTIVITYPRIORITYID = value.ACTIVITYPRIORITYID
				Else
					' CType(Nothing, Byte) is 0, the Byte default, since the field cannot be null.
					Me._ACTIVITYPRIORITYID = CType(Nothing, Byte)
				End If
				Me.SendPropertyChanged("TBL_ACTIVITYPRIORITY")
			End If
		End Set
	End Property
	
	''' <summary>
	''' DeleteOnNull means that, for an item tracked by a DataContext, setting this reference to
	''' Nothing schedules the item's deletion on submit instead of saving a default key into the NOT
	''' NULL column.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACTIVITYSERIESITEM_ACTIVITYSERIESID_FK", Storage:="_TBL_ACTIVITYSERIES", ThisKey:="ACTIVITYSERIESID", OtherKey:="ACTIVITYSERIESID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_ACTIVITYSERIES() As TBL_ACTIVITYSERIES
		Get
			Return Me._TBL_ACTIVITYSERIES.Entity
		End Get
		Set
			Dim previousValue As TBL_ACTIVITYSERIES = Me._TBL_ACTIVITYSERIES.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_ACTIVITYSERIES.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._TBL_ACTIVITYSERIES.Entity = Nothing
					previousValue.TBL_ACTIVITYSERIESITEM.Remove(Me)
				End If
				Me._TBL_ACTIVITYSERIES.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.TBL_ACTIVITYSERIESITEM.Add(Me)
					Me._ACTIVITYSERIESID = value.ACTIVITYSERIESID
				Else
					' The field type cannot hold null, so clearing the series writes the Guid
					' default here.
					Me._ACTIVITYSERIESID = CType(Nothing, System.Guid)
				End If
				Me.SendPropertyChanged("TBL_ACTIVITYSERIES")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACTIVITYSERIESITEM_ACTIVITYTYPEID_FK", Storage:="_TBL_ACTIVITYTYPE", ThisKey:="ACTIVITYTYPEID", OtherKey:="ACTIVITYTYPEID", IsForeignKey:=true)>  _
	Public Property TBL_ACTIVITYTYPE() As TBL_ACTIVITYTYPE
		Get
			Return Me._TBL_ACTIVITYTYPE.Entity
		End Get
		Set
			Dim previousValue As TBL_ACTIVITYTYPE = Me._TBL_ACTIVITYTYPE.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_ACTIVITYTYPE.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._TBL_ACTIVITYTYPE.Entity = Nothing
					previousValue.TBL_ACTIVITYSERIESITEM.Remove(Me)
				End If
				Me._TBL_ACTIVITYTYPE.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.TBL_ACTIVITYSERIESITEM.Add(Me)
					' The activity type's key is copied as is, so a type with key 7 leaves
					' ACTIVITYTYPEID at 7; clearing resets it to an empty Nullable.
					Me._ACTIVITYTYPEID = value.ACTIVITYTYPEID
				Else
					Me._ACTIVITYTYPEID = New System.Nullable(Of Short)()
				End If
				Me.SendPropertyChanged("TBL_ACTIVITYTYPE")
			End If
		End Set
	End Property
	
	''' <summary>
	''' ThisKey ORGANIZEUSERID pairs with the accessor's ACCESSORID, so the key copied near the end
	''' of this setter comes from value.ACCESSORID.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACTIVITYSERIESITEM_ORGANIZEUSERID_FK", Storage:="_TBL_ACCESSOR", ThisKey:="ORGANIZEUSERID", OtherKey:="ACCESSORID", IsForeignKey:=true)>  _
	Public Property TBL_ACCESSOR() As TBL_ACCESSOR
		Get
			Return Me._TBL_ACCESSOR.Entity
		End Get
		Set
			Dim previousValue As TBL_ACCESSOR = Me._TBL_ACCESSOR.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_ACCESSOR.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					' Same ordering as the other associations: the holder is cleared before the
					' old accessor's collection is updated.
					Me._TBL_ACCESSOR.Entity = Nothing
					previousValue.TBL_ACTIVITYSERIESITEM.Remove(Me)
				End If
				Me._TBL_ACCESSOR.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.TBL_ACTIVITYSERIESITEM.Add(Me)
					Me._ORGANIZEUSERID = value.ACCESSORID
				Else
					' Clearing the accessor leaves ORGANIZEUSERID as an empty Nullable, which its
					' nullable column accepts.
					Me._ORGANIZEUSERID = New System.Nullable(Of System.Guid)()
				End If
				Me.SendPropertyChanged("TBL_ACCESSOR")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Overridable so a subclass can change how notification is raised; PropertyChangingEvent is
	''' the event's backing delegate, Nothing while no handler is attached.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	''' <summary>
	''' Builds new arguments carrying the property's name on each call, unlike the shared nameless
	''' one used for PropertyChanging.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
