' Maps one row of dbo.TBL_COMPANY_ACTIVITY, pairing a company and an activity through a two-Guid
' primary key. The key setters and the TBL_COMPANY/TBL_ACTIVITY association setters both write the
' same key fields. The association path also adds or removes this row in the parent's
' TBL_COMPANY_ACTIVITY collection. All changes are bracketed by PropertyChanging and
' PropertyChanged for LINQ to SQL change tracking.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_COMPANY_ACTIVITY")>  _
Public Class TBL_COMPANY_ACTIVITY
    Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	''' <summary>
	''' Shared across all instances and reused for every changing notification.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _COMPANYID As System.Guid
	
	Private _ACTIVITYID As System.Guid
	
	Private _TBL_ACTIVITY As EntityRef(Of TBL_ACTIVITY)
	
	Private _TBL_COMPANY As EntityRef(Of TBL_COMPANY)
	
    ''' <summary>
    ''' Default EntityRef values report no loaded or assigned entity, which is what lets COMPANYID
    ''' and ACTIVITYID be set freely on a fresh row.
    ''' </summary>
    Public Sub New()
        MyBase.New
		Me._TBL_ACTIVITY = CType(Nothing,EntityRef(Of TBL_ACTIVITY))
		Me._TBL_COMPANY = CType(Nothing,EntityRef(Of TBL_COMPANY))
    End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property COMPANYID() As System.Guid
		Get
			Return Me._COMPANYID
		End Get
		Set
			If ((Me._COMPANYID = Value)  _
						= false) Then
				If Me._TBL_COMPANY.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._COMPANYID = Value
				Me.SendPropertyChanged("COMPANYID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property ACTIVITYID() As System.Guid
		Get
			Return Me._ACTIVITYID
		End Get
		Set
			If ((Me._ACTIVITYID = Value)  _
						= false) Then
				' Throws once an activity is attached; to move the row to another activity, assign
				' TBL_ACTIVITY instead.
				If Me._TBL_ACTIVITY.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._ACTIVITYID = Value
				Me.SendPropertyChanged("ACTIVITYID")
			End If
		End Set
	End Property
	
	''' <summary>
	''' DeleteOnNull makes assigning Nothing here delete the row on submit.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANY_ACTIVITY_ACTIVITYID_FK", Storage:="_TBL_ACTIVITY", ThisKey:="ACTIVITYID", OtherKey:="ACTIVITYID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_ACTIVITY() As TBL_ACTIVITY
		Get
			Return Me._TBL_ACTIVITY.Entity
		End Get
		Set
			Dim previousValue As TBL_ACTIVITY = Me._TBL_ACTIVITY.Entity
			' Example: when a row already linked to activity A is set to A again, Object.Equals is
			' true and the reference is assigned, so nothing happens and no events fire. Setting
			' it to B runs the whole sequence.
			If (((Object.Equals(previousValue, Value) = false)  _
						OrElse (Me._TBL_ACTIVITY.HasLoadedOrAssignedValue = false))  _
						= true) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					' Clearing first guards against re-entry if the old activity's collection
					' removal sets this property back to Nothing.
					Me._TBL_ACTIVITY.Entity = Nothing
					previousValue.TBL_COMPANY_ACTIVITY.Remove(Me)
				End If
				Me._TBL_ACTIVITY.Entity = Value
				If ((Value Is Nothing)  _
							= false) Then
					Value.TBL_COMPANY_ACTIVITY.Add(Me)
					' Copies the parent's key straight into the field, keeping ACTIVITYID
					' consistent with the attached entity without tripping the setter's lock.
					Me._ACTIVITYID = Value.ACTIVITYID
				Else
					' With no activity, the key falls back to Guid.Empty.
					Me._ACTIVITYID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_ACTIVITY")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANY_ACTIVITY_COMPANYID_FK", Storage:="_TBL_COMPANY", ThisKey:="COMPANYID", OtherKey:="COMPANYID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_COMPANY() As TBL_COMPANY
		Get
			Return Me._TBL_COMPANY.Entity
		End Get
		Set
			Dim previousValue As TBL_COMPANY = Me._TBL_COMPANY.Entity
			If (((Object.Equals(previousValue, Value) = false)  _
						OrElse (Me._TBL_COMPANY.HasLoadedOrAssignedValue = false))  _
						= true) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._TBL_COMPANY.Entity = Nothing
					previousValue.TBL_COMPANY_ACTIVITY.Remove(Me)
				End If
				Me._TBL_COMPANY.Entity = Value
				If ((Value Is Nothing)  _
							= false) Then
					Value.TBL_COMPANY_ACTIVITY.Add(Me)
					Me._COMPANYID = Value.COMPANYID
				Else
					Me._COMPANYID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_COMPANY")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Sent before any field changes so listeners can capture the old state.
	''' </summary>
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
End Class
