' Maps rows of dbo.TBL_FEATURESET to objects for LINQ to SQL, with scalar columns and two child
' collections, TBL_PERMISSION and TBL_SYSENTITY, both joined on FEATURESETID. Each setter follows
' the same compare, PropertyChanging, assign, PropertyChanged sequence, so a tracking DataContext
' can capture the original value before it is overwritten. The create columns are non-nullable
' value types, while the edit columns use Nullable so they can hold a NULL from the database.
' Adding a child to or removing one from either collection runs a callback that announces the
' change here and then sets or clears that child's TBL_FEATURESET reference.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System.Data.Linq

<Table(Name:="dbo.TBL_FEATURESET")> _
Public Class TBL_FEATURESET
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _FEATURESETID As System.Guid
	
	Private _NAME As String
	
	Private _DESCRIPTION As String
	
	Private _CREATEUSERID As System.Guid
	
	Private _CREATEDATE As Date
	
	''' <summary>
	''' Nullable because the EDITUSERID column has no NOT NULL, unlike CREATEUSERID.
	''' </summary>
	Private _EDITUSERID As System.Nullable(Of System.Guid)
	
	Private _EDITDATE As System.Nullable(Of Date)
	
	Private _DISPLAYNAME As String
	
	Private _ISCUSTOM As Boolean
	
	Private _TBL_PERMISSION As EntitySet(Of TBL_PERMISSION)
	
	Private _TBL_SYSENTITY As EntitySet(Of TBL_SYSENTITY)

	Public Sub New()
		MyBase.New
		Me._TBL_PERMISSION = New EntitySet(Of TBL_PERMISSION)(AddressOf Me.attach_TBL_PERMISSION, AddressOf Me.detach_TBL_PERMISSION)
		' Each set gets its own attach and detach pair, so permissions and system entities are
		' linked back independently.
		Me._TBL_SYSENTITY = New EntitySet(Of TBL_SYSENTITY)(AddressOf Me.attach_TBL_SYSENTITY, AddressOf Me.detach_TBL_SYSENTITY)
	End Sub
	
	<Column(Storage:="_FEATURESETID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property FEATURESETID() As System.Guid
		Get
			Return Me._FEATURESETID
		End Get
		Set
			If ((Me._FEATURESETID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._FEATURESETID = value
				Me.SendPropertyChanged("FEATURESETID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_NAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property NAME() As String
		Get
			Return Me._NAME
		End Get
		Set
			' The NVarChar(64) limit lives only in the mapping; this setter stores a string of any
			' length.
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
	
	<Column(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
	Public Property EDITUSERID() As System.Nullable(Of System.Guid)
		Get
			Return Me._EDITUSERID
		End Get
		Set
			' Nullable Equals treats two Nothing values as equal. Nothing to Nothing raises no
			' events, while Nothing to a Guid, or one Guid to another, raises both.
			If (Me._EDITUSERID.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._EDITUSERID = value
				Me.SendPropertyChanged("EDITUSERID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_EDITDATE", DbType:="DateTime")>  _
	Public Property EDITDATE() As System.Nullable(Of Date)
		Get
			Return Me._EDITDATE
		End Get
		Set
			' Follows the same rule as EDITUSERID. For example, clearing a set date back to
			' Nothing counts as a change and raises both events.
			If (Me._EDITDATE.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._EDITDATE = value
				Me.SendPropertyChanged("EDITDATE")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Unlike DESCRIPTION, this column is NOT NULL with CanBeNull false, so the mapping expects a
	''' value, although the setter itself accepts Nothing.
	''' </summary>
	<Column(Storage:="_DISPLAYNAME", DbType:="NVarChar(96) NOT NULL", CanBeNull:=false)>  _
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
	
	''' <summary>
	''' The mapping records CASCADE for permissions, whereas the TBL_SYSENTITY association below
	''' records NO ACTION.
	''' </summary>
	<Association(Name:="PERMISSION_FEATURESETID_FK", Storage:="_TBL_PERMISSION", ThisKey:="FEATURESETID", OtherKey:="FEATURESETID", DeleteRule:="CASCADE")>  _
	Public Property TBL_PERMISSION() As EntitySet(Of TBL_PERMISSION)
		Get
			Return Me._TBL_PERMISSION
		End Get
		Set
			' Assign replaces the contents of the existing set, so every entity added passes
			' through attach_TBL_PERMISSION.
			Me._TBL_PERMISSION.Assign(value)
		End Set
	End Property
	
	<Association(Name:="SYSENTITY_FEATURESETID_FK", Storage:="_TBL_SYSENTITY", ThisKey:="FEATURESETID", OtherKey:="FEATURESETID", DeleteRule:="NO ACTION")>  _
	Public Property TBL_SYSENTITY() As EntitySet(Of TBL_SYSENTITY)
		Get
			Return Me._TBL_SYSENTITY
		End Get
		Set
			Me._TBL_SYSENTITY.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Overridable, so a subclass can change or suppress how the parameterless changing
	''' notification is raised for every setter and callback.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	''' <summary>
	''' A new args object is made on each call because, unlike the changing event, this one carries
	''' the property name.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	''' <summary>
	''' Announces the change on this feature set before it makes the added permission refer to it.
	''' </summary>
	Private Sub attach_TBL_PERMISSION(ByVal entity As TBL_PERMISSION)
		Me.SendPropertyChanging
		entity.TBL_FEATURESET = Me
	End Sub
	
	Private Sub detach_TBL_PERMISSION(ByVal entity As TBL_PERMISSION)
		Me.SendPropertyChanging
		entity.TBL_FEATURESET = Nothing
	End Sub
	
	''' <summary>
	''' Works like the permission callback, but for the TBL_SYSENTITY set.
	''' </summary>
	Private Sub attach_TBL_SYSENTITY(ByVal entity As TBL_SYSENTITY)
		Me.SendPropertyChanging
		entity.TBL_FEATURESET = Me
	End Sub
	
	''' <summary>
	''' After the changing event, sets the removed system entity's reference to Nothing.
	''' </summary>
	Private Sub detach_TBL_SYSENTITY(ByVal entity As TBL_SYSENTITY)
		Me.SendPropertyChanging
		entity.TBL_FEATURESET = Nothing
	End Sub
End Class
