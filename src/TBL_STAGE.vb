' Maps one row of dbo.TBL_STAGE for LINQ to SQL change tracking: a named, ordered step with a
' probability value and create and edit audit columns. A stage belongs to one TBL_PROCESS through
' PROCESSID and owns collections of TBL_OPPORTUNITY and TBL_STAGE_COLOR rows. Scalar setters raise
' PropertyChanging and PropertyChanged only when the value differs. The TBL_PROCESS setter keeps
' three things in step: the reference, the parent's stage collection and the PROCESSID key. The
' two attach and detach pairs point each child's back-reference at this stage as children enter or
' leave its sets.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_STAGE")>  _
Public Class TBL_STAGE
Implements INotifyPropertyChanging, INotifyPropertyChanged

Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

Private _STAGEID As System.Guid

Private _PROCESSID As System.Guid

Private _ORDINAL As Integer

Private _NAME As String

Private _DESCRIPTION As String

''' <summary>
''' Byte matches the TinyInt column, so values run from 0 to 255, and the setter accepts any of
''' them.
''' </summary>
Private _PROBABILITYPCT As Byte

Private _CREATEUSERID As System.Guid

Private _CREATEDATE As Date

''' <summary>
''' The edit columns are nullable, unlike the create columns, so a row can carry no edit user or
''' date at all.
''' </summary>
Private _EDITUSERID As System.Nullable(Of System.Guid)

Private _EDITDATE As System.Nullable(Of Date)

Private _TBL_OPPORTUNITY As EntitySet(Of TBL_OPPORTUNITY)

Private _TBL_STAGE_COLOR As EntitySet(Of TBL_STAGE_COLOR)

''' <summary>
''' Holds the loaded or assigned parent process, and PROCESSID holds the key of that same link.
''' </summary>
Private _TBL_PROCESS As EntityRef(Of TBL_PROCESS)

Public Sub New()
	MyBase.New
	Me._TBL_OPPORTUNITY = New EntitySet(Of TBL_OPPORTUNITY)(AddressOf Me.attach_TBL_OPPORTUNITY, AddressOf Me.detach_TBL_OPPORTUNITY)
	Me._TBL_STAGE_COLOR = New EntitySet(Of TBL_STAGE_COLOR)(AddressOf Me.attach_TBL_STAGE_COLOR, AddressOf Me.detach_TBL_STAGE_COLOR)
	Me._TBL_PROCESS = New EntityRef(Of TBL_PROCESS)
End Sub

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STAGEID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
Public Property STAGEID() As System.Guid
	Get
		Return Me._STAGEID
	End Get
	Set
		If ((Me._STAGEID = value)  _
					= false) Then
			Me.SendPropertyChanging
			Me._STAGEID = value
			Me.SendPropertyChanged("STAGEID")
		End If
	End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PROCESSID", DbType:="UniqueIdentifier NOT NULL")>  _
Public Property PROCESSID() As System.Guid
	Get
		Return Me._PROCESSID
	End Get
	Set
		If ((Me._PROCESSID = value)  _
					= false) Then
			' Once a process object has been loaded or assigned, the raw key cannot change on its
			' own, because key and link would then disagree. Change the link through TBL_PROCESS
			' instead, which rewrites PROCESSID itself.
			If Me._TBL_PROCESS.HasLoadedOrAssignedValue Then
				Throw New ForeignKeyReferenceAlreadyHasValueException
			End If
			Me.SendPropertyChanging
			Me._PROCESSID = value
			Me.SendPropertyChanged("PROCESSID")
		End If
	End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORDINAL", DbType:="Int NOT NULL")>  _
Public Property ORDINAL() As Integer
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

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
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

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(256)")>  _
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

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PROBABILITYPCT", DbType:="TinyInt NOT NULL")>  _
Public Property PROBABILITYPCT() As Byte
	Get
		Return Me._PROBABILITYPCT
	End Get
	Set
		If ((Me._PROBABILITYPCT = value)  _
					= false) Then
			Me.SendPropertyChanging
			Me._PROBABILITYPCT = value
			Me.SendPropertyChanged("PROBABILITYPCT")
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
			Me.SendPropertyChanging
			Me._CREATEUSERID = value
			Me.SendPropertyChanged("CREATEUSERID")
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
			Me.SendPropertyChanging
			Me._CREATEDATE = value
			Me.SendPropertyChanged("CREATEDATE")
		End If
	End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
Public Property EDITUSERID() As System.Nullable(Of System.Guid)
	Get
		Return Me._EDITUSERID
	End Get
	Set
		' Nullable Equals treats two Nothing values as equal and Nothing versus a value as
		' different, so clearing or setting the edit user raises the events once per real change.
		If ((Me._EDITUSERID.Equals(value) = false)  _
					= true) Then
			Me.SendPropertyChanging
			Me._EDITUSERID = value
			Me.SendPropertyChanged("EDITUSERID")
		End If
	End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITDATE", DbType:="DateTime")>  _
Public Property EDITDATE() As System.Nullable(Of Date)
	Get
		Return Me._EDITDATE
	End Get
	Set
		If ((Me._EDITDATE.Equals(value) = false)  _
					= true) Then
			Me.SendPropertyChanging
			Me._EDITDATE = value
			Me.SendPropertyChanged("EDITDATE")
		End If
	End Set
End Property

''' <summary>
''' The recorded rule is NO ACTION, unlike the cascading color link, so the database rejects
''' deleting a stage that opportunities still reference rather than removing them.
''' </summary>
<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="OPPORTUNITY_STAGEID_FK", Storage:="_TBL_OPPORTUNITY", ThisKey:="STAGEID", OtherKey:="STAGEID", DeleteRule:="NO ACTION")>  _
Public Property TBL_OPPORTUNITY() As EntitySet(Of TBL_OPPORTUNITY)
	Get
		Return Me._TBL_OPPORTUNITY
	End Get
	Set
		Me._TBL_OPPORTUNITY.Assign(value)
	End Set
End Property

<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="STAGE_COLOR_STAGEID_FK", Storage:="_TBL_STAGE_COLOR", ThisKey:="STAGEID", OtherKey:="STAGEID", DeleteRule:="CASCADE")>  _
Public Property TBL_STAGE_COLOR() As EntitySet(Of TBL_STAGE_COLOR)
	Get
		Return Me._TBL_STAGE_COLOR
	End Get
	Set
		Me._TBL_STAGE_COLOR.Assign(value)
	End Set
End Property

<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="STAGE_PROCESSID_FK", Storage:="_TBL_PROCESS", ThisKey:="PROCESSID", OtherKey:="PROCESSID", IsForeignKey:=true, DeleteOnNull:=true)>  _
Public Property TBL_PROCESS() As TBL_PROCESS
	Get
		Return Me._TBL_PROCESS.Entity
	End Get
	Set
		Dim previousValue As TBL_PROCESS = Me._TBL_PROCESS.Entity
		' The second test lets the first assignment go through even when the value equals the
		' current Entity, such as setting Nothing on a fresh stage whose link was never loaded.
		If ((Object.Equals(previousValue, value) = false)  _
					OrElse (Me._TBL_PROCESS.HasLoadedOrAssignedValue = false)) Then
			Me.SendPropertyChanging
			' Entity is cleared before the stage is removed from the old parent's collection, so a
			' handler that resets this link during Remove finds it already matching and does not
			' recurse.
			If ((previousValue Is Nothing)  _
						= false) Then
				Me._TBL_PROCESS.Entity = Nothing
				previousValue.TBL_STAGE.Remove(Me)
			End If
			' Entity is set before the stage is added to the new parent's collection, so a handler
			' that sets the link back to this value sees equality and stops. Moving from process A
			' to B clears the link, drops this stage from A's set, links B, adds the stage to B's
			' set, then copies B's PROCESSID.
			Me._TBL_PROCESS.Entity = value
			If ((value Is Nothing)  _
						= false) Then
				value.TBL_STAGE.Add(Me)
				Me._PROCESSID = value.PROCESSID
			Else
				' With no parent the key falls back to the default Guid, and DeleteOnNull on the
				' association marks the orphaned stage for deletion at submit time.
				Me._PROCESSID = CType(Nothing,System.Guid)
			End If
			Me.SendPropertyChanged("TBL_PROCESS")
		End If
	End Set
End Property

Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

''' <summary>
''' Called before field writes so a tracking context can record the old state; the property name is
''' left empty.
''' </summary>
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
''' Adding an opportunity to this set raises changing on the stage, then points the opportunity's
''' own TBL_STAGE link here; detach sets that link to Nothing.
''' </summary>
Private Sub attach_TBL_OPPORTUNITY(ByVal entity As TBL_OPPORTUNITY)
	Me.SendPropertyChanging
	entity.TBL_STAGE = Me
End Sub

Private Sub detach_TBL_OPPORTUNITY(ByVal entity As TBL_OPPORTUNITY)
	Me.SendPropertyChanging
	entity.TBL_STAGE = Nothing
End Sub

''' <summary>
''' Adding a color row here runs that row's TBL_STAGE setter, which copies this STAGEID into the
''' row's key.
''' </summary>
Private Sub attach_TBL_STAGE_COLOR(ByVal entity As TBL_STAGE_COLOR)
	Me.SendPropertyChanging
	entity.TBL_STAGE = Me
End Sub

Private Sub detach_TBL_STAGE_COLOR(ByVal entity As TBL_STAGE_COLOR)
	Me.SendPropertyChanging
	entity.TBL_STAGE = Nothing
End Sub
End Class
