' Maps one row of the dbo.CTL_SYNCDBMAPINFO table for LINQ to SQL and lets a DataContext track
' edits to it. Every column property setter follows the same sequence: compare with the stored
' field, raise PropertyChanging, write the field, then raise PropertyChanged with the property
' name. SYNCDBMAPID is both the primary key and the foreign key to CTL_SYNCDBMAP. The association
' property keeps that key, the held reference and the parent's back reference in step. NOT NULL
' columns use plain value types, while nullable columns use Nullable fields in which Nothing
' stands for a database NULL.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions



''' <summary>
''' Each ColumnAttribute names a Storage field. LINQ to SQL then reads and writes that private field
''' directly when it loads or saves rows, so materialising an entity does not run the setters or
''' raise the change events.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_SYNCDBMAPINFO")>  _
Public Class CTL_SYNCDBMAPINFO
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	''' <summary>
	''' One shared, reused instance whose property name is empty. A PropertyChanging handler learns
	''' only that something on this entity is about to change, not which member.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	''' <summary>
	''' Key field. It is written by the SYNCDBMAPID setter and also directly by the CTL_SYNCDBMAP
	''' association setter.
	''' </summary>
	Private _SYNCDBMAPID As Short
	
	Private _LAST_SNAPSHOTDATE As Date
	
	Private _LAST_ATTEMPTDATE As Date
	
	Private _LAST_SUCCESSDATE As Date
	
	Private _LAST_SESSIONID As Integer
	
	Private _LAST_RESULT As Integer
	
	Private _ISREPLAY As Boolean
	
	Private _LAST_ADDSYNCROWID As Integer
	
	Private _LAST_DELSYNCROWID As Integer
	
	Private _LAST_UPDSENDDATE As Date
	
	Private _NEXT_ADDSYNCROWID As Integer
	
	Private _NEXT_DELSYNCROWID As Integer
	
	Private _NEXT_UPDSENDDATE As Date
	
	''' <summary>
	''' From here on, each field is Nullable because its column allows NULL. Nothing in the field is
	''' saved as NULL.
	''' </summary>
	Private _RECV_ATTEMPTDATE As System.Nullable(Of Date)
	
	Private _RECV_SUCCESSDATE As System.Nullable(Of Date)
	
	Private _RECV_SESSIONID As System.Nullable(Of Integer)
	
	Private _RECV_RESULT As System.Nullable(Of Integer)
	
	Private _RECV_ADDSYNCROWID As System.Nullable(Of Integer)
	
	Private _RECV_DELSYNCROWID As System.Nullable(Of Integer)
	
	Private _RECV_UPDDATE As System.Nullable(Of Date)
	
	Private _LAST_COMPLETEDATE As System.Nullable(Of Date)
	
	Private _RECV_COMPLETEDATE As System.Nullable(Of Date)
	
	''' <summary>
	''' Holds the related parent row. It starts with no loaded or assigned value, and its
	''' HasLoadedOrAssignedValue flag controls whether the key can still be set directly.
	''' </summary>
	Private _CTL_SYNCDBMAP As EntityRef(Of CTL_SYNCDBMAP)
	
	Public Sub New()
		MyBase.New
		' The default EntityRef has no entity and no assigned flag, so the first assignment
		' through CTL_SYNCDBMAP always runs its body.
		Me._CTL_SYNCDBMAP = CType(Nothing,EntityRef(Of CTL_SYNCDBMAP))
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPID", DbType:="SmallInt NOT NULL", IsPrimaryKey:=true)>  _
	Public Property SYNCDBMAPID() As Short
		Get
			Return Me._SYNCDBMAPID
		End Get
		Set
			' The setter acts only on a real change. Assigning the current value raises no events,
			' so the tracker does not see the row as modified.
			If ((Me._SYNCDBMAPID = value)  _
						= false) Then
				' Once the parent reference is loaded or assigned, the key may change only through
				' the association. Example: after assigning a parent whose SYNCDBMAPID is 5,
				' setting 5 again does nothing because the equality check comes first, but setting
				' 6 throws.
				If Me._CTL_SYNCDBMAP.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				' PropertyChanging fires before the field is overwritten, so a listening change
				' tracker can still capture the original values.
				Me.SendPropertyChanging
				Me._SYNCDBMAPID = value
				Me.SendPropertyChanged("SYNCDBMAPID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_SNAPSHOTDATE", DbType:="DateTime NOT NULL")>  _
	Public Property LAST_SNAPSHOTDATE() As Date
		Get
			Return Me._LAST_SNAPSHOTDATE
		End Get
		Set
			If ((Me._LAST_SNAPSHOTDATE = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._LAST_SNAPSHOTDATE = value
				Me.SendPropertyChanged("LAST_SNAPSHOTDATE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_ATTEMPTDATE", DbType:="DateTime NOT NULL")>  _
	Public Property LAST_ATTEMPTDATE() As Date
		Get
			Return Me._LAST_ATTEMPTDATE
		End Get
		Set
			If ((Me._LAST_ATTEMPTDATE = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._LAST_ATTEMPTDATE = value
				Me.SendPropertyChanged("LAST_ATTEMPTDATE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_SUCCESSDATE", DbType:="DateTime NOT NULL")>  _
	Public Property LAST_SUCCESSDATE() As Date
		Get
			Return Me._LAST_SUCCESSDATE
		End Get
		Set
			If ((Me._LAST_SUCCESSDATE = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._LAST_SUCCESSDATE = value
				Me.SendPropertyChanged("LAST_SUCCESSDATE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_SESSIONID", DbType:="Int NOT NULL")>  _
	Public Property LAST_SESSIONID() As Integer
		Get
			Return Me._LAST_SESSIONID
		End Get
		Set
			If ((Me._LAST_SESSIONID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._LAST_SESSIONID = value
				Me.SendPropertyChanged("LAST_SESSIONID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_RESULT", DbType:="Int NOT NULL")>  _
	Public Property LAST_RESULT() As Integer
		Get
			Return Me._LAST_RESULT
		End Get
		Set
			If ((Me._LAST_RESULT = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._LAST_RESULT = value
				Me.SendPropertyChanged("LAST_RESULT")
			End If
		End Set
	End Property
	
	''' <summary>
	''' The Bit column maps to Boolean. As with the other non-nullable columns, a new instance
	''' starts at the type's default value until it is set.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISREPLAY", DbType:="Bit NOT NULL")>  _
	Public Property ISREPLAY() As Boolean
		Get
			Return Me._ISREPLAY
		End Get
		Set
			If ((Me._ISREPLAY = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ISREPLAY = value
				Me.SendPropertyChanged("ISREPLAY")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_ADDSYNCROWID", DbType:="Int NOT NULL")>  _
	Public Property LAST_ADDSYNCROWID() As Integer
		Get
			Return Me._LAST_ADDSYNCROWID
		End Get
		Set
			If ((Me._LAST_ADDSYNCROWID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._LAST_ADDSYNCROWID = value
				Me.SendPropertyChanged("LAST_ADDSYNCROWID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_DELSYNCROWID", DbType:="Int NOT NULL")>  _
	Public Property LAST_DELSYNCROWID() As Integer
		Get
			Return Me._LAST_DELSYNCROWID
		End Get
		Set
			If ((Me._LAST_DELSYNCROWID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._LAST_DELSYNCROWID = value
				Me.SendPropertyChanged("LAST_DELSYNCROWID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_UPDSENDDATE", DbType:="DateTime NOT NULL")>  _
	Public Property LAST_UPDSENDDATE() As Date
		Get
			Return Me._LAST_UPDSENDDATE
		End Get
		Set
			If ((Me._LAST_UPDSENDDATE = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._LAST_UPDSENDDATE = value
				Me.SendPropertyChanged("LAST_UPDSENDDATE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEXT_ADDSYNCROWID", DbType:="Int NOT NULL")>  _
	Public Property NEXT_ADDSYNCROWID() As Integer
		Get
			Return Me._NEXT_ADDSYNCROWID
		End Get
		Set
			If ((Me._NEXT_ADDSYNCROWID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._NEXT_ADDSYNCROWID = value
				Me.SendPropertyChanged("NEXT_ADDSYNCROWID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEXT_DELSYNCROWID", DbType:="Int NOT NULL")>  _
	Public Property NEXT_DELSYNCROWID() As Integer
		Get
			Return Me._NEXT_DELSYNCROWID
		End Get
		Set
			If ((Me._NEXT_DELSYNCROWID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._NEXT_DELSYNCROWID = value
				Me.SendPropertyChanged("NEXT_DELSYNCROWID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEXT_UPDSENDDATE", DbType:="DateTime NOT NULL")>  _
	Public Property NEXT_UPDSENDDATE() As Date
		Get
			Return Me._NEXT_UPDSENDDATE
		End Get
		Set
			If ((Me._NEXT_UPDSENDDATE = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._NEXT_UPDSENDDATE = value
				Me.SendPropertyChanged("NEXT_UPDSENDDATE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECV_ATTEMPTDATE", DbType:="DateTime")>  _
	Public Property RECV_ATTEMPTDATE() As System.Nullable(Of Date)
		Get
			Return Me._RECV_ATTEMPTDATE
		End Get
		Set
			' Nullable.Equals treats two Nothing values as equal and Nothing versus any value as
			' different. Clearing an already null column therefore raises no events, while setting
			' it from Nothing to a value does.
			If (Me._RECV_ATTEMPTDATE.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RECV_ATTEMPTDATE = value
				Me.SendPropertyChanged("RECV_ATTEMPTDATE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECV_SUCCESSDATE", DbType:="DateTime")>  _
	Public Property RECV_SUCCESSDATE() As System.Nullable(Of Date)
		Get
			Return Me._RECV_SUCCESSDATE
		End Get
		Set
			If (Me._RECV_SUCCESSDATE.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RECV_SUCCESSDATE = value
				Me.SendPropertyChanged("RECV_SUCCESSDATE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECV_SESSIONID", DbType:="Int")>  _
	Public Property RECV_SESSIONID() As System.Nullable(Of Integer)
		Get
			Return Me._RECV_SESSIONID
		End Get
		Set
			If (Me._RECV_SESSIONID.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RECV_SESSIONID = value
				Me.SendPropertyChanged("RECV_SESSIONID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECV_RESULT", DbType:="Int")>  _
	Public Property RECV_RESULT() As System.Nullable(Of Integer)
		Get
			Return Me._RECV_RESULT
		End Get
		Set
			If (Me._RECV_RESULT.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RECV_RESULT = value
				Me.SendPropertyChanged("RECV_RESULT")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECV_ADDSYNCROWID", DbType:="Int")>  _
	Public Property RECV_ADDSYNCROWID() As System.Nullable(Of Integer)
		Get
			Return Me._RECV_ADDSYNCROWID
		End Get
		Set
			If (Me._RECV_ADDSYNCROWID.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RECV_ADDSYNCROWID = value
				Me.SendPropertyChanged("RECV_ADDSYNCROWID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECV_DELSYNCROWID", DbType:="Int")>  _
	Public Property RECV_DELSYNCROWID() As System.Nullable(Of Integer)
		Get
			Return Me._RECV_DELSYNCROWID
		End Get
		Set
			If (Me._RECV_DELSYNCROWID.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RECV_DELSYNCROWID = value
				Me.SendPropertyChanged("RECV_DELSYNCROWID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECV_UPDDATE", DbType:="DateTime")>  _
	Public Property RECV_UPDDATE() As System.Nullable(Of Date)
		Get
			Return Me._RECV_UPDDATE
		End Get
		Set
			If (Me._RECV_UPDDATE.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RECV_UPDDATE = value
				Me.SendPropertyChanged("RECV_UPDDATE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_COMPLETEDATE", DbType:="DateTime")>  _
	Public Property LAST_COMPLETEDATE() As System.Nullable(Of Date)
		Get
			Return Me._LAST_COMPLETEDATE
		End Get
		Set
			If (Me._LAST_COMPLETEDATE.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._LAST_COMPLETEDATE = value
				Me.SendPropertyChanged("LAST_COMPLETEDATE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECV_COMPLETEDATE", DbType:="DateTime")>  _
	Public Property RECV_COMPLETEDATE() As System.Nullable(Of Date)
		Get
			Return Me._RECV_COMPLETEDATE
		End Get
		Set
			If (Me._RECV_COMPLETEDATE.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RECV_COMPLETEDATE = value
				Me.SendPropertyChanged("RECV_COMPLETEDATE")
			End If
		End Set
	End Property
	
	''' <summary>
	''' ThisKey and OtherKey both name SYNCDBMAPID, and IsForeignKey marks this row as the dependent
	''' side. With DeleteOnNull, setting this reference to Nothing makes LINQ to SQL delete this row
	''' on SubmitChanges.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCDBMAPINFO_SYNCDBMAPID_FK", Storage:="_CTL_SYNCDBMAP", ThisKey:="SYNCDBMAPID", OtherKey:="SYNCDBMAPID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property CTL_SYNCDBMAP() As CTL_SYNCDBMAP
		Get
			Return Me._CTL_SYNCDBMAP.Entity
		End Get
		Set
			Dim previousValue As CTL_SYNCDBMAP = Me._CTL_SYNCDBMAP.Entity
			' The body runs when the new parent differs from the current one, or when nothing has
			' been assigned yet. The second condition lets an initial assignment, even of Nothing,
			' mark the reference as assigned.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._CTL_SYNCDBMAP.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					' This side is cleared before the old parent's back reference, so that when
					' the old parent's property runs, this entity no longer points at it and both
					' ends end up detached.
					Me._CTL_SYNCDBMAP.Entity = Nothing
					previousValue.CTL_SYNCDBMAPINFO = Nothing
				End If
				' Assigning the entity sets HasLoadedOrAssignedValue. From then on, any direct
				' change to SYNCDBMAPID through its property throws.
				Me._CTL_SYNCDBMAP.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					' The back reference on the new parent is set so that both ends of the
					' one-to-one link agree.
					value.CTL_SYNCDBMAPINFO = Me
					' The key is copied into the field rather than set through the SYNCDBMAPID
					' property. That setter would throw now that a reference is assigned, and this
					' path raises no separate SYNCDBMAPID notifications.
					Me._SYNCDBMAPID = value.SYNCDBMAPID
				Else
					' Removing the parent resets the key to the Short default of 0.
					Me._SYNCDBMAPID = CType(Nothing,Short)
				End If
				' Only the association name is reported, even though the key field may also have
				' changed.
				Me.SendPropertyChanged("CTL_SYNCDBMAP")
			End If
		End Set
	End Property
	
	''' <summary>
	''' These events are how a DataContext or a UI binding observes edits. They are raised only
	''' through the two Send helpers below.
	''' </summary>
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		' PropertyChangingEvent is the compiler-provided delegate field behind the event. The
		' event is raised only when at least one handler is attached.
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	''' <summary>
	''' Unlike the changing notification, a new args object is created on each call and carries the
	''' specific property name, so handlers can tell which member changed.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
