Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Table(Name:="dbo.TBL_ACTIVITYPRIORITY")>  _
Public Class TBL_ACTIVITYPRIORITY
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	#Region "Private Fields"
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		Private _ACTIVITYPRIORITYGUID As System.Guid
		Private _ACTIVITYPRIORITYID As System.Byte
		Private _NAME As String
		Private _DESCRIPTION As String
		Private _ISACTIVE As Boolean
		Private _ORDINAL As System.Byte
		Private _CREATEUSERID As System.Guid
		Private _CREATEDATE As Date
		Private _EDITUSERID As Global.System.Nullable(Of System.Guid)
		Private _EDITDATE As Global.System.Nullable(Of Date)
		Private _CTL_ABL_ACTIVITY As EntitySet(Of CTL_ABL_ACTIVITY)
		Private _TBL_ACCESSOR_ACTIVITY As EntitySet(Of TBL_ACCESSOR_ACTIVITY)
		Private _TBL_ACTIVITYSERIESITEM As EntitySet(Of TBL_ACTIVITYSERIESITEM)
	#End Region
	
	Public Sub New()
		MyBase.New
		Me._CTL_ABL_ACTIVITY = New EntitySet(Of CTL_ABL_ACTIVITY)(AddressOf Me.attach_CTL_ABL_ACTIVITY, AddressOf Me.detach_CTL_ABL_ACTIVITY)
		Me._TBL_ACCESSOR_ACTIVITY = New EntitySet(Of TBL_ACCESSOR_ACTIVITY)(AddressOf Me.attach_TBL_ACCESSOR_ACTIVITY, AddressOf Me.detach_TBL_ACCESSOR_ACTIVITY)
		Me._TBL_ACTIVITYSERIESITEM = New EntitySet(Of TBL_ACTIVITYSERIESITEM)(AddressOf Me.attach_TBL_ACTIVITYSERIESITEM, AddressOf Me.detach_TBL_ACTIVITYSERIESITEM)
	End Sub
	
	<Column(Storage:="_ACTIVITYPRIORITYGUID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property ACTIVITYPRIORITYGUID As System.Guid
		Get
			Return Me._ACTIVITYPRIORITYGUID
		End Get
		Set
			If ((Me._ACTIVITYPRIORITYGUID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ACTIVITYPRIORITYGUID = value
				Me.SendPropertyChanged("ACTIVITYPRIORITYGUID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ACTIVITYPRIORITYID", DbType:="TinyInt NOT NULL")>  _
	Public Property ACTIVITYPRIORITYID As System.Byte
		Get
			Return Me._ACTIVITYPRIORITYID
		End Get
		Set
			If ((Me._ACTIVITYPRIORITYID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ACTIVITYPRIORITYID = value
				Me.SendPropertyChanged("ACTIVITYPRIORITYID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_NAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property NAME As String
		Get
			Return Me._NAME
		End Get
		Set
			If (String.Equals(Me._NAME, value) = false) Then
				Me.SendPropertyChanging
				Me._NAME = value
				Me.SendPropertyChanged("NAME")
			End If
		End Set
	End Property
	
	<Column(Storage:="_DESCRIPTION", DbType:="NVarChar(64)")>  _
	Public Property DESCRIPTION As String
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
	
	<Column(Storage:="_ISACTIVE", DbType:="Bit NOT NULL")>  _
	Public Property ISACTIVE As Boolean
		Get
			Return Me._ISACTIVE
		End Get
		Set
			If ((Me._ISACTIVE = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ISACTIVE = value
				Me.SendPropertyChanged("ISACTIVE")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ORDINAL", DbType:="TinyInt NOT NULL")>  _
	Public Property ORDINAL As System.Byte
		Get
			Return Me._ORDINAL
		End Get
		Set
			If ((Me._ORDINAL = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ORDINAL = value
				Me.SendPropertyChanged("ORDINAL")
			End If
		End Set
	End Property
	
	<Column(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property CREATEUSERID As System.Guid
		Get
			Return Me._CREATEUSERID
		End Get
		Set
			If ((Me._CREATEUSERID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._CREATEUSERID = value
				Me.SendPropertyChanged("CREATEUSERID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_CREATEDATE", DbType:="DateTime NOT NULL")>  _
	Public Property CREATEDATE As Date
		Get
			Return Me._CREATEDATE
		End Get
		Set
			If ((Me._CREATEDATE = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._CREATEDATE = value
				Me.SendPropertyChanged("CREATEDATE")
			End If
		End Set
	End Property
	
	<Column(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
	Public Property EDITUSERID As Global.System.Nullable(Of System.Guid)
		Get
			Return Me._EDITUSERID
		End Get
		Set
			If (Me._EDITUSERID.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._EDITUSERID = value
				Me.SendPropertyChanged("EDITUSERID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_EDITDATE", DbType:="DateTime")>  _
	Public Property EDITDATE As Global.System.Nullable(Of Date)
		Get
			Return Me._EDITDATE
		End Get
		Set
			If (Me._EDITDATE.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._EDITDATE = value
				Me.SendPropertyChanged("EDITDATE")
			End If
		End Set
	End Property
	
	<Association(Name:="ABL_ACTIVITY_ACTIVITYPRIORITYID_FK", Storage:="_CTL_ABL_ACTIVITY", ThisKey:="ACTIVITYPRIORITYID", OtherKey:="ACTIVITYPRIORITYID", DeleteRule:="NO ACTION")>  _
	Public Property CTL_ABL_ACTIVITY As EntitySet(Of CTL_ABL_ACTIVITY)
		Get
			Return Me._CTL_ABL_ACTIVITY
		End Get
		Set
			Me._CTL_ABL_ACTIVITY.Assign(value)
		End Set
	End Property
	
	<Association(Name:="ACCESSOR_ACTIVITY_ACTIVITYPRIORITYID_FK", Storage:="_TBL_ACCESSOR_ACTIVITY", ThisKey:="ACTIVITYPRIORITYID", OtherKey:="ACTIVITYPRIORITYID", DeleteRule:="NO ACTION")>  _
	Public Property TBL_ACCESSOR_ACTIVITY As EntitySet(Of TBL_ACCESSOR_ACTIVITY)
		Get
			Return Me._TBL_ACCESSOR_ACTIVITY
		End Get
		Set
			Me._TBL_ACCESSOR_ACTIVITY.Assign(value)
		End Set
	End Property
	
	<Association(Name:="ACTIVITYSERIESITEM_ACTIVITYPRIORITYID_FK", Storage:="_TBL_ACTIVITYSERIESITEM", ThisKey:="ACTIVITYPRIORITYID", OtherKey:="ACTIVITYPRIORITYID", DeleteRule:="NO ACTION")>  _
	Public Property TBL_ACTIVITYSERIESITEM As EntitySet(Of TBL_ACTIVITYSERIESITEM)
		Get
			Return Me._TBL_ACTIVITYSERIESITEM
		End Get
		Set
			Me._TBL_ACTIVITYSERIESITEM.Assign(value)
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
	
	Private Sub attach_CTL_ABL_ACTIVITY(ByVal entity As CTL_ABL_ACTIVITY)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITYPRIORITY = Me
	End Sub
	
	Private Sub detach_CTL_ABL_ACTIVITY(ByVal entity As CTL_ABL_ACTIVITY)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITYPRIORITY = Nothing
	End Sub
	
	Private Sub attach_TBL_ACCESSOR_ACTIVITY(ByVal entity As TBL_ACCESSOR_ACTIVITY)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITYPRIORITY = Me
	End Sub
	
	Private Sub detach_TBL_ACCESSOR_ACTIVITY(ByVal entity As TBL_ACCESSOR_ACTIVITY)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITYPRIORITY = Nothing
	End Sub
	
	Private Sub attach_TBL_ACTIVITYSERIESITEM(ByVal entity As TBL_ACTIVITYSERIESITEM)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITYPRIORITY = Me
	End Sub
	
	Private Sub detach_TBL_ACTIVITYSERIESITEM(ByVal entity As TBL_ACTIVITYSERIESITEM)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITYPRIORITY = Nothing
	End Sub
End Class

<Table(Name:="dbo.TBL_ACTIVITYSERIES")>  _
Public Class TBL_ACTIVITYSERIES
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	#Region "Private Fields"
		Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
		Private _ACTIVITYSERIESID As System.Guid
		Private _NAME As String
		Private _DESCRIPTION As String
		Private _ISPRIVATE As Boolean
		Private _MANAGEUSERID As System.Guid
		Private _CREATEUSERID As System.Guid
		Private _CREATEDATE As Date
		Private _EDITUSERID As Global.System.Nullable(Of System.Guid)
		Private _EDITDATE As Global.System.Nullable(Of Date)
		Private _TBL_ACTIVITYSERIESAPPLIED As EntitySet(Of TBL_ACTIVITYSERIESAPPLIED)
		Private _TBL_ACTIVITYSERIESITEM As EntitySet(Of TBL_ACTIVITYSERIESITEM)
	#End Region
	
	Public Sub New()
		MyBase.New
		Me._TBL_ACTIVITYSERIESAPPLIED = New EntitySet(Of TBL_ACTIVITYSERIESAPPLIED)(AddressOf Me.attach_TBL_ACTIVITYSERIESAPPLIED, AddressOf Me.detach_TBL_ACTIVITYSERIESAPPLIED)
		Me._TBL_ACTIVITYSERIESITEM = New EntitySet(Of TBL_ACTIVITYSERIESITEM)(AddressOf Me.attach_TBL_ACTIVITYSERIESITEM, AddressOf Me.detach_TBL_ACTIVITYSERIESITEM)
	End Sub
	
	<Column(Storage:="_ACTIVITYSERIESID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property ACTIVITYSERIESID As System.Guid
		Get
			Return Me._ACTIVITYSERIESID
		End Get
		Set
			If ((Me._ACTIVITYSERIESID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ACTIVITYSERIESID = value
				Me.SendPropertyChanged("ACTIVITYSERIESID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_NAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property NAME As String
		Get
			Return Me._NAME
		End Get
		Set
			If (String.Equals(Me._NAME, value) = false) Then
				Me.SendPropertyChanging
				Me._NAME = value
				Me.SendPropertyChanged("NAME")
			End If
		End Set
	End Property
	
	<Column(Storage:="_DESCRIPTION", DbType:="NVarChar(256)")>  _
	Public Property DESCRIPTION As String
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
	
	<Column(Storage:="_ISPRIVATE", DbType:="Bit NOT NULL")>  _
	Public Property ISPRIVATE As Boolean
		Get
			Return Me._ISPRIVATE
		End Get
		Set
			If ((Me._ISPRIVATE = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ISPRIVATE = value
				Me.SendPropertyChanged("ISPRIVATE")
			End If
		End Set
	End Property
	
	<Column(Storage:="_MANAGEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property MANAGEUSERID As System.Guid
		Get
			Return Me._MANAGEUSERID
		End Get
		Set
			If ((Me._MANAGEUSERID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._MANAGEUSERID = value
				Me.SendPropertyChanged("MANAGEUSERID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property CREATEUSERID As System.Guid
		Get
			Return Me._CREATEUSERID
		End Get
		Set
			If ((Me._CREATEUSERID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._CREATEUSERID = value
				Me.SendPropertyChanged("CREATEUSERID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_CREATEDATE", DbType:="DateTime NOT NULL")>  _
	Public Property CREATEDATE As Date
		Get
			Return Me._CREATEDATE
		End Get
		Set
			If ((Me._CREATEDATE = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._CREATEDATE = value
				Me.SendPropertyChanged("CREATEDATE")
			End If
		End Set
	End Property
	
	<Column(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
	Public Property EDITUSERID As Global.System.Nullable(Of System.Guid)
		Get
			Return Me._EDITUSERID
		End Get
		Set
			If (Me._EDITUSERID.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._EDITUSERID = value
				Me.SendPropertyChanged("EDITUSERID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_EDITDATE", DbType:="DateTime")>  _
	Public Property EDITDATE As Global.System.Nullable(Of Date)
		Get
			Return Me._EDITDATE
		End Get
		Set
			If (Me._EDITDATE.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._EDITDATE = value
				Me.SendPropertyChanged("EDITDATE")
			End If
		End Set
	End Property
	
	<Association(Name:="ACTIVITYSERIESAPPLIED_ACTIVITYSERIESID_FK", Storage:="_TBL_ACTIVITYSERIESAPPLIED", ThisKey:="ACTIVITYSERIESID", OtherKey:="ACTIVITYSERIESID", DeleteRule:="CASCADE")>  _
	Public Property TBL_ACTIVITYSERIESAPPLIED As EntitySet(Of TBL_ACTIVITYSERIESAPPLIED)
		Get
			Return Me._TBL_ACTIVITYSERIESAPPLIED
		End Get
		Set
			Me._TBL_ACTIVITYSERIESAPPLIED.Assign(value)
		End Set
	End Property
	
	<Association(Name:="ACTIVITYSERIESITEM_ACTIVITYSERIESID_FK", Storage:="_TBL_ACTIVITYSERIESITEM", ThisKey:="ACTIVITYSERIESID", OtherKey:="ACTIVITYSERIESID", DeleteRule:="CASCADE")>  _
	Public Property TBL_ACTIVITYSERIESITEM As EntitySet(Of TBL_ACTIVITYSERIESITEM)
		Get
			Return Me._TBL_ACTIVITYSERIESITEM
		End Get
		Set
			Me._TBL_ACTIVITYSERIESITEM.Assign(value)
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
	
	Private Sub attach_TBL_ACTIVITYSERIESAPPLIED(ByVal entity As TBL_ACTIVITYSERIESAPPLIED)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITYSERIES = Me
	End Sub
	
	Private Sub detach_TBL_ACTIVITYSERIESAPPLIED(ByVal entity As TBL_ACTIVITYSERIESAPPLIED)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITYSERIES = Nothing
	End Sub
	
	Private Sub attach_TBL_ACTIVITYSERIESITEM(ByVal entity As TBL_ACTIVITYSERIESITEM)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITYSERIES = Me
	End Sub
	
	Private Sub detach_TBL_ACTIVITYSERIESITEM(ByVal entity As TBL_ACTIVITYSERIESITEM)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITYSERIES = Nothing
	End Sub
End Class
