' Maps rows of dbo.TBL_EXTERNALMAP_SOURCE to objects for LINQ to SQL, keyed by the SOURCEID Guid,
' with a collection of TBL_IMPORT_HISTORY rows that share that key. Every column setter first
' compares the new value with the stored one, and only on a difference does it raise
' PropertyChanging, assign the value, then raise PropertyChanged with the column's property name.
' The collection's attach and detach callbacks announce the change on this object before they set
' or clear the child's TBL_EXTERNALMAP_SOURCE reference.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System.Data.Linq

<Table(Name:="dbo.TBL_EXTERNALMAP_SOURCE")> _
Public Class TBL_EXTERNALMAP_SOURCE
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _SOURCEID As System.Guid
	
	Private _NAME As String
	
	Private _ISCUSTOM As Boolean
	
	Private _CREATEDATE As Date
	
	Private _CREATEUSERID As System.Guid
	
	Private _TBL_IMPORT_HISTORY As EntitySet(Of TBL_IMPORT_HISTORY)

	Public Sub New()
		MyBase.New
		' The callbacks passed here fire for each add or remove on the set, which keeps both sides
		' of the relationship in step.
		Me._TBL_IMPORT_HISTORY = New EntitySet(Of TBL_IMPORT_HISTORY)(AddressOf Me.attach_TBL_IMPORT_HISTORY, AddressOf Me.detach_TBL_IMPORT_HISTORY)
	End Sub
	
	<Column(Storage:="_SOURCEID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property SOURCEID() As System.Guid
		Get
			Return Me._SOURCEID
		End Get
		Set
			' Guid equality decides whether anything fires; assigning the same Guid twice raises
			' no events the second time.
			If ((Me._SOURCEID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._SOURCEID = value
				Me.SendPropertyChanged("SOURCEID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_NAME", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)>  _
	Public Property NAME() As String
		Get
			Return Me._NAME
		End Get
		Set
			' String.Equals accepts Nothing on either side and compares ordinally, so changing
			' "Abc" to "ABC" raises both events, while Nothing to Nothing raises neither.
			If (String.Equals(Me._NAME, value) = false) Then
				Me.SendPropertyChanging
				Me._NAME = value
				Me.SendPropertyChanged("NAME")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ISCUSTOM", DbType:="Bit NOT NULL")>  _
	Public Property ISCUSTOM() As Boolean
		Get
			Return Me._ISCUSTOM
		End Get
		Set
			If ((Me._ISCUSTOM = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ISCUSTOM = value
				Me.SendPropertyChanged("ISCUSTOM")
			End If
		End Set
	End Property
	
	<Column(Storage:="_CREATEDATE", DbType:="DateTime NOT NULL")>  _
	Public Property CREATEDATE() As Date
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
	
	<Column(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property CREATEUSERID() As System.Guid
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
	
	<Association(Name:="IMPORT_HISTORY_SOURCEID_FK", Storage:="_TBL_IMPORT_HISTORY", ThisKey:="SOURCEID", OtherKey:="SOURCEID", DeleteRule:="NO ACTION")>  _
	Public Property TBL_IMPORT_HISTORY() As EntitySet(Of TBL_IMPORT_HISTORY)
		Get
			Return Me._TBL_IMPORT_HISTORY
		End Get
		Set
			' Assigning a new collection copies its entities into the existing set, and each
			' copied entity passes through attach_TBL_IMPORT_HISTORY.
			Me._TBL_IMPORT_HISTORY.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	''' <summary>
	''' Raises this object's changing event before it points the added history row at this instance,
	''' so the relationship change is announced first.
	''' </summary>
	Private Sub attach_TBL_IMPORT_HISTORY(ByVal entity As TBL_IMPORT_HISTORY)
		Me.SendPropertyChanging
		entity.TBL_EXTERNALMAP_SOURCE = Me
	End Sub
	
	''' <summary>
	''' Clears the removed row's reference to this source after the changing event, mirroring the
	''' attach callback.
	''' </summary>
	Private Sub detach_TBL_IMPORT_HISTORY(ByVal entity As TBL_IMPORT_HISTORY)
		Me.SendPropertyChanging
		entity.TBL_EXTERNALMAP_SOURCE = Nothing
	End Sub
End Class
