' Maps rows of dbo.TBL_EVENTLOGTYPE to objects for LINQ to SQL, with one property per column plus
' a collection of CTL_EVENTLOG rows joined on EVENTLOGTYPEID. Each column setter raises
' PropertyChanging before it stores a new value and PropertyChanged after it, so a DataContext
' tracking the object can save the old value first. Adding a child to the collection, or removing
' one, runs the attach or detach callback, which sets or clears that child's back-reference to
' this object.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System.Data.Linq

<Table(Name:="dbo.TBL_EVENTLOGTYPE")> _
Public Class TBL_EVENTLOGTYPE
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	''' <summary>
	''' A single shared instance with an empty property name serves every changing notification, so
	''' handlers learn that something is about to change but not which property.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _EVENTLOGTYPEID As Byte
	
	Private _SECTION As String
	
	Private _NAME As String
	
	Private _DESCRIPTION As String
	
	Private _CTL_EVENTLOG As EntitySet(Of CTL_EVENTLOG)

	Public Sub New()
		MyBase.New
		' The set is created here, so it is never Nothing, and the two callbacks run whenever an
		' entity is added to it or removed from it.
		Me._CTL_EVENTLOG = New EntitySet(Of CTL_EVENTLOG)(AddressOf Me.attach_CTL_EVENTLOG, AddressOf Me.detach_CTL_EVENTLOG)
	End Sub
	
	<Column(Storage:="_EVENTLOGTYPEID", DbType:="TinyInt NOT NULL", IsPrimaryKey:=true)>  _
	Public Property EVENTLOGTYPEID() As Byte
		Get
			Return Me._EVENTLOGTYPEID
		End Get
		Set
			' The events fire only on a real change. Setting 3 when the key is already 3 does
			' nothing, while going from 3 to 5 raises PropertyChanging, stores 5, then raises
			' PropertyChanged("EVENTLOGTYPEID").
			If ((Me._EVENTLOGTYPEID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._EVENTLOGTYPEID = value
				Me.SendPropertyChanged("EVENTLOGTYPEID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_SECTION", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property SECTION() As String
		Get
			Return Me._SECTION
		End Get
		Set
			If (String.Equals(Me._SECTION, value) = false) Then
				Me.SendPropertyChanging
				Me._SECTION = value
				Me.SendPropertyChanged("SECTION")
			End If
		End Set
	End Property
	
	<Column(Storage:="_NAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property NAME() As String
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
	
	<Column(Storage:="_DESCRIPTION", DbType:="NVarChar(128)")>  _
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
	
	<Association(Name:="EVENTLOG_EVENTLOGTYPEID_FK", Storage:="_CTL_EVENTLOG", ThisKey:="EVENTLOGTYPEID", OtherKey:="EVENTLOGTYPEID", DeleteRule:="CASCADE")>  _
	Public Property CTL_EVENTLOG() As EntitySet(Of CTL_EVENTLOG)
		Get
			Return Me._CTL_EVENTLOG
		End Get
		Set
			' Assign replaces the set's contents with the given entities rather than swapping the
			' set object, so the callbacks wired in the constructor stay attached.
			Me._CTL_EVENTLOG.Assign(value)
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
	
	Private Sub attach_CTL_EVENTLOG(ByVal entity As CTL_EVENTLOG)
		Me.SendPropertyChanging
		entity.TBL_EVENTLOGTYPE = Me
	End Sub
	
	Private Sub detach_CTL_EVENTLOG(ByVal entity As CTL_EVENTLOG)
		Me.SendPropertyChanging
		entity.TBL_EVENTLOGTYPE = Nothing
	End Sub
End Class
