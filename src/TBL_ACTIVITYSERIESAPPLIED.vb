' Maps one row of dbo.TBL_ACTIVITYSERIESAPPLIED for LINQ to SQL, with its columns, the
' TBL_ACTIVITY rows pointing back at it and an optional parent TBL_ACTIVITYSERIES. Each column
' setter skips equal values; otherwise it calls its partial Changing hook, raises
' PropertyChanging, writes the field, raises PropertyChanged and calls the Changed hook. The
' TBL_ACTIVITYSERIES setter keeps the reference, the parent's child collection and
' ACTIVITYSERIESID in step. ACTIVITYSERIESID refuses direct changes once that reference is loaded
' or assigned.
Imports System
Imports System.Collections.Generic
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_ACTIVITYSERIESAPPLIED")>  _
Partial Public Class TBL_ACTIVITYSERIESAPPLIED
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	''' <summary>
	''' One shared argument with an empty property name is used for every PropertyChanging raise, so
	''' raising it allocates nothing, and handlers cannot learn from it which property is about to
	''' change.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _ACTIVITYSERIESAPPLIEDID As System.Guid
	
	Private _NAME As String
	
	Private _ACTIVITYSERIESID As System.Nullable(Of System.Guid)
	
	Private _CREATEUSERID As System.Guid
	
	Private _CREATEDATE As Date
	
	''' <summary>
	''' Activities whose ACTIVITYSERIESAPPLIEDID equals this row's key; each add to or removal from
	''' this set runs attach_TBL_ACTIVITY or detach_TBL_ACTIVITY.
	''' </summary>
	Private _TBL_ACTIVITY As EntitySet(Of TBL_ACTIVITY)
	
	Private _TBL_ACTIVITYSERIES As EntityRef(Of TBL_ACTIVITYSERIES)

	#Region "Extensibility Method Definitions"
	Partial Private Sub OnLoaded()
	End Sub
	Partial Private Sub OnValidate(action As ChangeAction)
	End Sub
	Partial Private Sub OnCreated()
	End Sub
	Partial Private Sub OnACTIVITYSERIESAPPLIEDIDChanging(value As System.Guid)
    End Sub
	Partial Private Sub OnACTIVITYSERIESAPPLIEDIDChanged()
    End Sub
	Partial Private Sub OnNAMEChanging(value As String)
    End Sub
	Partial Private Sub OnNAMEChanged()
    End Sub
	Partial Private Sub OnACTIVITYSERIESIDChanging(value As System.Nullable(Of System.Guid))
    End Sub
	Partial Private Sub OnACTIVITYSERIESIDChanged()
    End Sub
	Partial Private Sub OnCREATEUSERIDChanging(value As System.Guid)
    End Sub
	Partial Private Sub OnCREATEUSERIDChanged()
    End Sub
	Partial Private Sub OnCREATEDATEChanging(value As Date)
    End Sub
	Partial Private Sub OnCREATEDATEChanged()
    End Sub
	#End Region	
	
	Public Sub New()
		MyBase.New
		' Passing the attach and detach callbacks here keeps each child's back-reference in step
		' with set membership; OnCreated runs last so a partial implementation sees both holders
		' already built.
		Me._TBL_ACTIVITY = New EntitySet(Of TBL_ACTIVITY)(AddressOf Me.attach_TBL_ACTIVITY, AddressOf Me.detach_TBL_ACTIVITY)
		Me._TBL_ACTIVITYSERIES = New EntityRef(Of TBL_ACTIVITYSERIES)()
		OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYSERIESAPPLIEDID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property ACTIVITYSERIESAPPLIEDID() As System.Guid
		Get
			Return Me._ACTIVITYSERIESAPPLIEDID
		End Get
		Set
			If ((Me._ACTIVITYSERIESAPPLIEDID = value)  _
						= false) Then
				Me.OnACTIVITYSERIESAPPLIEDIDChanging(value)
				' PropertyChanging fires before the field is written so a change tracker listening
				' to it can still capture the old value.
				Me.SendPropertyChanging
				Me._ACTIVITYSERIESAPPLIEDID = value
				Me.SendPropertyChanged("ACTIVITYSERIESAPPLIEDID")
				Me.OnACTIVITYSERIESAPPLIEDIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property NAME() As String
		Get
			Return Me._NAME
		End Get
		Set
			' String.Equals is ordinal and case-sensitive and treats two Nothing values as equal,
			' so "abc" to "ABC" counts as a change while Nothing to Nothing does not.
			If (String.Equals(Me._NAME, value) = false) Then
				Me.OnNAMEChanging(value)
				Me.SendPropertyChanging
				Me._NAME = value
				Me.SendPropertyChanged("NAME")
				Me.OnNAMEChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYSERIESID", DbType:="UniqueIdentifier")>  _
	Public Property ACTIVITYSERIESID() As System.Nullable(Of System.Guid)
		Get
			Return Me._ACTIVITYSERIESID
		End Get
		Set
			If (Me._ACTIVITYSERIESID.Equals(value) = false) Then
				' Once the series has been loaded or assigned, the key must change through
				' TBL_ACTIVITYSERIES, or the key and the held entity could name different rows;
				' the check runs only for a real change.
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
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACTIVITY_ACTIVITYSERIESAPPLIEDID_FK", Storage:="_TBL_ACTIVITY", ThisKey:="ACTIVITYSERIESAPPLIEDID", OtherKey:="ACTIVITYSERIESAPPLIEDID", DeleteRule:="NO ACTION")>  _
	Public Property TBL_ACTIVITY() As EntitySet(Of TBL_ACTIVITY)
		Get
			Return Me._TBL_ACTIVITY
		End Get
		Set
			' Assign replaces the set's contents with the given sequence, so each removed and each
			' added activity passes through detach_TBL_ACTIVITY or attach_TBL_ACTIVITY.
			Me._TBL_ACTIVITY.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACTIVITYSERIESAPPLIED_ACTIVITYSERIESID_FK", Storage:="_TBL_ACTIVITYSERIES", ThisKey:="ACTIVITYSERIESID", OtherKey:="ACTIVITYSERIESID", IsForeignKey:=true)>  _
	Public Property TBL_ACTIVITYSERIES() As TBL_ACTIVITYSERIES
		Get
			Return Me._TBL_ACTIVITYSERIES.Entity
		End Get
		Set
			Dim previousValue As TBL_ACTIVITYSERIES = Me._TBL_ACTIVITYSERIES.Entity
			' Also runs when the reference has never been loaded or assigned, so even assigning
			' Nothing to an untouched reference marks it as assigned.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_ACTIVITYSERIES.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					' The reference is cleared before the old parent's collection is updated, so
					' during that removal this row no longer points at the old parent.
					Me._TBL_ACTIVITYSERIES.Entity = Nothing
					previousValue.TBL_ACTIVITYSERIESAPPLIED.Remove(Me)
				End If
				Me._TBL_ACTIVITYSERIES.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.TBL_ACTIVITYSERIESAPPLIED.Add(Me)
					' The key is written to the field, not through ACTIVITYSERIESID, which would
					' throw now that the reference is assigned; a series with key G leaves
					' ACTIVITYSERIESID at G, and Nothing leaves an empty Nullable.
					Me._ACTIVITYSERIESID = value.ACTIVITYSERIESID
				Else
					Me._ACTIVITYSERIESID = New System.Nullable(Of System.Guid)()
				End If
				Me.SendPropertyChanged("TBL_ACTIVITYSERIES")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_TBL_ACTIVITY(ByVal entity As TBL_ACTIVITY)
		' Announces a change on this row before the child's reference moves, so a tracker sees
		' this row as touched when its child collection changes.
		Me.SendPropertyChanging
		entity.TBL_ACTIVITYSERIESAPPLIED = Me
	End Sub
	
	Private Sub detach_TBL_ACTIVITY(ByVal entity As TBL_ACTIVITY)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITYSERIESAPPLIED = Nothing
	End Sub
End Class
