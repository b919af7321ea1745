' Maps one row of dbo.TBL_STAGE_COLOR for LINQ to SQL: an integer color stored per user and stage.
' The primary key is the pair USERID and STAGEID, and each is also a foreign key whose object link
' lives in an EntityRef. The key setters refuse changes once the matching link is loaded or
' assigned. The TBL_STAGE and TBL_USER setters instead move the row between parent collections and
' copy the parent's key, so keys and links stay in agreement.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_STAGE_COLOR")>  _
Public Class TBL_STAGE_COLOR
Implements INotifyPropertyChanging, INotifyPropertyChanged

Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

Private _USERID As System.Guid

Private _STAGEID As System.Guid

Private _COLOR As Integer

Private _TBL_STAGE As EntityRef(Of TBL_STAGE)

Private _TBL_USER As EntityRef(Of TBL_USER)

Public Sub New()
	MyBase.New
	Me._TBL_STAGE = New EntityRef(Of TBL_STAGE)
	Me._TBL_USER = New EntityRef(Of TBL_USER)
End Sub

''' <summary>
''' With the key split over two columns, a second row with the same user and stage pair would
''' collide, so each user holds at most one color per stage.
''' </summary>
<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
Public Property USERID() As System.Guid
	Get
		Return Me._USERID
	End Get
	Set
		If ((Me._USERID = value)  _
					= false) Then
			' Same guard as on STAGEID: after the TBL_USER link is set, that link owns this key.
			If Me._TBL_USER.HasLoadedOrAssignedValue Then
				Throw New ForeignKeyReferenceAlreadyHasValueException
			End If
			Me.SendPropertyChanging
			Me._USERID = value
			Me.SendPropertyChanged("USERID")
		End If
	End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STAGEID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
Public Property STAGEID() As System.Guid
	Get
		Return Me._STAGEID
	End Get
	Set
		If ((Me._STAGEID = value)  _
					= false) Then
			If Me._TBL_STAGE.HasLoadedOrAssignedValue Then
				Throw New ForeignKeyReferenceAlreadyHasValueException
			End If
			Me.SendPropertyChanging
			Me._STAGEID = value
			Me.SendPropertyChanged("STAGEID")
		End If
	End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLOR", DbType:="Int NOT NULL")>  _
Public Property COLOR() As Integer
	Get
		Return Me._COLOR
	End Get
	Set
		If ((Me._COLOR = value)  _
					= false) Then
			Me.SendPropertyChanging
			Me._COLOR = value
			Me.SendPropertyChanged("COLOR")
		End If
	End Set
End Property

<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="STAGE_COLOR_STAGEID_FK", Storage:="_TBL_STAGE", ThisKey:="STAGEID", OtherKey:="STAGEID", IsForeignKey:=true, DeleteOnNull:=true)>  _
Public Property TBL_STAGE() As TBL_STAGE
	Get
		Return Me._TBL_STAGE.Entity
	End Get
	Set
		Dim previousValue As TBL_STAGE = Me._TBL_STAGE.Entity
		' Assigning stage S to a new row passes this test because the link has no assigned value
		' yet. The old parent is Nothing, so only S's set gains the row, and STAGEID becomes S's
		' STAGEID.
		If ((Object.Equals(previousValue, value) = false)  _
					OrElse (Me._TBL_STAGE.HasLoadedOrAssignedValue = false)) Then
			Me.SendPropertyChanging
			If ((previousValue Is Nothing)  _
						= false) Then
				' Clearing Entity before Remove means TBL_STAGE's detach handler, which sets this
				' property to Nothing, finds no change and returns at once.
				Me._TBL_STAGE.Entity = Nothing
				previousValue.TBL_STAGE_COLOR.Remove(Me)
			End If
			Me._TBL_STAGE.Entity = value
			If ((value Is Nothing)  _
						= false) Then
				' Entity is already S when S's attach handler sets this property back to S, so
				' that inner call sees equal values and does nothing further.
				value.TBL_STAGE_COLOR.Add(Me)
				Me._STAGEID = value.STAGEID
			Else
				' Setting Nothing leaves a default Guid key and, through DeleteOnNull, marks the
				' row for deletion at submit. The TBL_USER link below behaves the same way.
				Me._STAGEID = CType(Nothing,System.Guid)
			End If
			Me.SendPropertyChanged("TBL_STAGE")
		End If
	End Set
End Property

<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="STAGE_COLOR_USERID_FK", Storage:="_TBL_USER", ThisKey:="USERID", OtherKey:="USERID", IsForeignKey:=true, DeleteOnNull:=true)>  _
Public Property TBL_USER() As TBL_USER
	Get
		Return Me._TBL_USER.Entity
	End Get
	Set
		Dim previousValue As TBL_USER = Me._TBL_USER.Entity
		If ((Object.Equals(previousValue, value) = false)  _
					OrElse (Me._TBL_USER.HasLoadedOrAssignedValue = false)) Then
			Me.SendPropertyChanging
			If ((previousValue Is Nothing)  _
						= false) Then
				Me._TBL_USER.Entity = Nothing
				previousValue.TBL_STAGE_COLOR.Remove(Me)
			End If
			Me._TBL_USER.Entity = value
			If ((value Is Nothing)  _
						= false) Then
				value.TBL_STAGE_COLOR.Add(Me)
				Me._USERID = value.USERID
			Else
				Me._USERID = CType(Nothing,System.Guid)
			End If
			Me.SendPropertyChanged("TBL_USER")
		End If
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
End Class
