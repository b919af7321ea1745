' Maps one row of the dbo.CTL_OLEDBVIEW table for LINQ to SQL, keyed by view name, and owns five
' child collections linked to it through VIEWNAME. Each collection is an EntitySet whose add and
' remove callbacks are wired in the constructor. Each callback raises this object's changing
' notice and then sets or clears the child's CTL_OLEDBVIEW back reference, so both ends of each
' link stay in step. The scalar setters act only when the value really differs. They raise
' PropertyChanging before writing the field and PropertyChanged after, which lets a change tracker
' capture the old value first.
Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Table(Name:="dbo.CTL_OLEDBVIEW")> _
Public Class CTL_OLEDBVIEW
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	''' <summary>
	''' One shared args instance serves every changing notification of every object of this class,
	''' so no allocation happens per change. Listeners cannot learn from it which property is
	''' changing; the property name arrives only with PropertyChanged.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _VIEWNAME As String
	
	Private _ISDISPLAYED As Boolean
	
	''' <summary>
	''' The five child sets are created once in the constructor and never replaced, because the
	''' collection setters copy contents in with Assign.
	''' </summary>
	Private _CTL_OLEDBVIEW_DERIVEDCOLUMN As EntitySet(Of CTL_OLEDBVIEW_DERIVEDCOLUMN)
	
	Private _CTL_OLEDBVIEW_JOINDATA As EntitySet(Of CTL_OLEDBVIEW_JOINDATA)
	
	Private _CTL_OLEDBVIEW_KEYINDEX As EntitySet(Of CTL_OLEDBVIEW_KEYINDEX)
	
	Private _CTL_OLEDBVIEW_OLEDBFUNCTION As EntitySet(Of CTL_OLEDBVIEW_OLEDBFUNCTION)
	
	Private _CTL_OLEDBVIEW_PROVIDERVIEW As EntitySet(Of CTL_OLEDBVIEW_PROVIDERVIEW)
	
	#Region "Extensibility Method Definitions"
	#End Region
	
	Public Sub New()
		MyBase.New
		' Each set gets its matching attach and detach method below as callbacks, so adding a
		' child to a set points the child at this view and removing it clears that pointer.
		_CTL_OLEDBVIEW_DERIVEDCOLUMN = New EntitySet(Of CTL_OLEDBVIEW_DERIVEDCOLUMN)(AddressOf Me.attach_CTL_OLEDBVIEW_DERIVEDCOLUMN, AddressOf Me.detach_CTL_OLEDBVIEW_DERIVEDCOLUMN)
		_CTL_OLEDBVIEW_JOINDATA = New EntitySet(Of CTL_OLEDBVIEW_JOINDATA)(AddressOf Me.attach_CTL_OLEDBVIEW_JOINDATA, AddressOf Me.detach_CTL_OLEDBVIEW_JOINDATA)
		_CTL_OLEDBVIEW_KEYINDEX = New EntitySet(Of CTL_OLEDBVIEW_KEYINDEX)(AddressOf Me.attach_CTL_OLEDBVIEW_KEYINDEX, AddressOf Me.detach_CTL_OLEDBVIEW_KEYINDEX)
		_CTL_OLEDBVIEW_OLEDBFUNCTION = New EntitySet(Of CTL_OLEDBVIEW_OLEDBFUNCTION)(AddressOf Me.attach_CTL_OLEDBVIEW_OLEDBFUNCTION, AddressOf Me.detach_CTL_OLEDBVIEW_OLEDBFUNCTION)
		_CTL_OLEDBVIEW_PROVIDERVIEW = New EntitySet(Of CTL_OLEDBVIEW_PROVIDERVIEW)(AddressOf Me.attach_CTL_OLEDBVIEW_PROVIDERVIEW, AddressOf Me.detach_CTL_OLEDBVIEW_PROVIDERVIEW)
	End Sub
	
	''' <summary>
	''' Primary key. String.Equals treats two Nothing values as equal, so setting Nothing on a fresh
	''' object raises no notifications.
	''' </summary>
	<Column(Storage:="_VIEWNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
	Public Property VIEWNAME() As String
		Get
			Return Me._VIEWNAME
		End Get
		Set
			If (String.Equals(Me._VIEWNAME, value) = false) Then
				Me.SendPropertyChanging
				Me._VIEWNAME = value
				Me.SendPropertyChanged("VIEWNAME")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ISDISPLAYED", DbType:="Bit NOT NULL")>  _
	Public Property ISDISPLAYED() As Boolean
		Get
			Return Me._ISDISPLAYED
		End Get
		Set
			' The doubled comparison reads as "value differs"; setting the current value is a
			' no-op that raises no events.
			If ((Me._ISDISPLAYED = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ISDISPLAYED = value
				Me.SendPropertyChanged("ISDISPLAYED")
			End If
		End Set
	End Property
	
	''' <summary>
	''' DeleteRule declares the cascading delete of the database foreign key. The setter keeps the
	''' same EntitySet object and swaps its contents with Assign, so the constructor's callbacks
	''' still run for each item removed or added.
	''' </summary>
	<Association(Name:="OLEDBVIEW_DERIVEDCOLUMN_VIEWNAME_FK", Storage:="_CTL_OLEDBVIEW_DERIVEDCOLUMN", ThisKey:="VIEWNAME", OtherKey:="VIEWNAME", DeleteRule:="CASCADE")>  _
	Public Property CTL_OLEDBVIEW_DERIVEDCOLUMN() As EntitySet(Of CTL_OLEDBVIEW_DERIVEDCOLUMN)
		Get
			Return Me._CTL_OLEDBVIEW_DERIVEDCOLUMN
		End Get
		Set
			Me._CTL_OLEDBVIEW_DERIVEDCOLUMN.Assign(value)
		End Set
	End Property
	
	<Association(Name:="OLEDBVIEW_JOINDATA_VIEWNAME_FK", Storage:="_CTL_OLEDBVIEW_JOINDATA", ThisKey:="VIEWNAME", OtherKey:="VIEWNAME", DeleteRule:="CASCADE")>  _
	Public Property CTL_OLEDBVIEW_JOINDATA() As EntitySet(Of CTL_OLEDBVIEW_JOINDATA)
		Get
			Return Me._CTL_OLEDBVIEW_JOINDATA
		End Get
		Set
			Me._CTL_OLEDBVIEW_JOINDATA.Assign(value)
		End Set
	End Property
	
	<Association(Name:="OLEDBVIEW_KEYINDEX_VIEWNAME_FK", Storage:="_CTL_OLEDBVIEW_KEYINDEX", ThisKey:="VIEWNAME", OtherKey:="VIEWNAME", DeleteRule:="CASCADE")>  _
	Public Property CTL_OLEDBVIEW_KEYINDEX() As EntitySet(Of CTL_OLEDBVIEW_KEYINDEX)
		Get
			Return Me._CTL_OLEDBVIEW_KEYINDEX
		End Get
		Set
			Me._CTL_OLEDBVIEW_KEYINDEX.Assign(value)
		End Set
	End Property
	
	<Association(Name:="OLEDBVIEW_OLEDBFUNCTION_VIEWNAME_FK", Storage:="_CTL_OLEDBVIEW_OLEDBFUNCTION", ThisKey:="VIEWNAME", OtherKey:="VIEWNAME", DeleteRule:="CASCADE")>  _
	Public Property CTL_OLEDBVIEW_OLEDBFUNCTION() As EntitySet(Of CTL_OLEDBVIEW_OLEDBFUNCTION)
		Get
			Return Me._CTL_OLEDBVIEW_OLEDBFUNCTION
		End Get
		Set
			Me._CTL_OLEDBVIEW_OLEDBFUNCTION.Assign(value)
		End Set
	End Property
	
	<Association(Name:="OLEDBVIEW_PROVIDERVIEW_VIEWNAME_FK", Storage:="_CTL_OLEDBVIEW_PROVIDERVIEW", ThisKey:="VIEWNAME", OtherKey:="VIEWNAME", DeleteRule:="CASCADE")>  _
	Public Property CTL_OLEDBVIEW_PROVIDERVIEW() As EntitySet(Of CTL_OLEDBVIEW_PROVIDERVIEW)
		Get
			Return Me._CTL_OLEDBVIEW_PROVIDERVIEW
		End Get
		Set
			Me._CTL_OLEDBVIEW_PROVIDERVIEW.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Raises the event only when there are subscribers; with none attached the call does nothing.
	''' It is Overridable, so a derived class can hook every change.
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
	
	''' <summary>
	''' Runs when a derived column enters the set. The changing notice marks this view as modified
	''' before the child's back reference is set. The child's setter then also copies this view's
	''' VIEWNAME into its own key field.
	''' </summary>
	Private Sub attach_CTL_OLEDBVIEW_DERIVEDCOLUMN(ByVal entity As CTL_OLEDBVIEW_DERIVEDCOLUMN)
		Me.SendPropertyChanging
		entity.CTL_OLEDBVIEW = Me
	End Sub
	
	''' <summary>
	''' Runs when a child leaves the set. Clearing the back reference makes a derived column drop
	''' its VIEWNAME, and because that association is DeleteOnNull, a later submit deletes the
	''' orphaned row.
	''' </summary>
	Private Sub detach_CTL_OLEDBVIEW_DERIVEDCOLUMN(ByVal entity As CTL_OLEDBVIEW_DERIVEDCOLUMN)
		Me.SendPropertyChanging
		entity.CTL_OLEDBVIEW = Nothing
	End Sub
	
	''' <summary>
	''' The join data, key index, function and provider-view pairs below follow the same attach and
	''' detach pattern, each for its own set.
	''' </summary>
	Private Sub attach_CTL_OLEDBVIEW_JOINDATA(ByVal entity As CTL_OLEDBVIEW_JOINDATA)
		Me.SendPropertyChanging
		entity.CTL_OLEDBVIEW = Me
	End Sub
	
	Private Sub detach_CTL_OLEDBVIEW_JOINDATA(ByVal entity As CTL_OLEDBVIEW_JOINDATA)
		Me.SendPropertyChanging
		entity.CTL_OLEDBVIEW = Nothing
	End Sub
	
	Private Sub attach_CTL_OLEDBVIEW_KEYINDEX(ByVal entity As CTL_OLEDBVIEW_KEYINDEX)
		Me.SendPropertyChanging
		entity.CTL_OLEDBVIEW = Me
	End Sub
	
	Private Sub detach_CTL_OLEDBVIEW_KEYINDEX(ByVal entity As CTL_OLEDBVIEW_KEYINDEX)
		Me.SendPropertyChanging
		entity.CTL_OLEDBVIEW = Nothing
	End Sub
	
	Private Sub attach_CTL_OLEDBVIEW_OLEDBFUNCTION(ByVal entity As CTL_OLEDBVIEW_OLEDBFUNCTION)
		Me.SendPropertyChanging
		entity.CTL_OLEDBVIEW = Me
	End Sub
	
	Private Sub detach_CTL_OLEDBVIEW_OLEDBFUNCTION(ByVal entity As CTL_OLEDBVIEW_OLEDBFUNCTION)
		Me.SendPropertyChanging
		entity.CTL_OLEDBVIEW = Nothing
	End Sub
	
	Private Sub attach_CTL_OLEDBVIEW_PROVIDERVIEW(ByVal entity As CTL_OLEDBVIEW_PROVIDERVIEW)
		Me.SendPropertyChanging
		entity.CTL_OLEDBVIEW = Me
	End Sub
	
	Private Sub detach_CTL_OLEDBVIEW_PROVIDERVIEW(ByVal entity As CTL_OLEDBVIEW_PROVIDERVIEW)
		Me.SendPropertyChanging
		entity.CTL_OLEDBVIEW = Nothing
	End Sub
End Class
