' Two LINQ to SQL entity classes: one maps a function row with a database-generated key, and the
' other maps the link rows that tie a function to a system column. The function entity owns two
' EntitySets, and their attach and detach callbacks set or clear the back-reference on each child.
' The link entity has a two-part primary key of COLUMNID and FUNCTIONID, and each part is also a
' foreign key held through an EntityRef. Setting a reference property updates both ends and copies
' the parent's key into the link, and after that the raw key setters refuse to change. Every
' setter raises PropertyChanging before it writes and PropertyChanged after it writes, and does
' neither when the value is unchanged.
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

		
<Table(Name:="dbo.CTL_OLEDBFUNCTION")> _
Public Class CTL_OLEDBFUNCTION
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	''' <summary>
	''' One shared instance with an empty property name serves every PropertyChanging raise in this
	''' class, so no object is created per change, but listeners are not told which property is
	''' changing.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = new PropertyChangingEventArgs(String.Empty)
	
	Private _FUNCTIONID As Int32
	
	Private _FUNCTIONNAME As String
	
	Private _TABLENAME As String
	
	Private _CTL_OLEDBFUNCTION_SYSCOLUMN As EntitySet(Of CTL_OLEDBFUNCTION_SYSCOLUMN)
	
	Private _CTL_OLEDBVIEW_OLEDBFUNCTION As EntitySet(Of CTL_OLEDBVIEW_OLEDBFUNCTION)
	
	Public Sub New()
		MyBase.New
		' Adding to or removing from either set invokes these callbacks, which set or clear the
		' child's reference to this object so both ends of the link agree.
		Me._CTL_OLEDBFUNCTION_SYSCOLUMN = New EntitySet(Of CTL_OLEDBFUNCTION_SYSCOLUMN)(AddressOf Me.attach_CTL_OLEDBFUNCTION_SYSCOLUMN, AddressOf Me.detach_CTL_OLEDBFUNCTION_SYSCOLUMN)
		Me._CTL_OLEDBVIEW_OLEDBFUNCTION = New EntitySet(Of CTL_OLEDBVIEW_OLEDBFUNCTION)(AddressOf Me.attach_CTL_OLEDBVIEW_OLEDBFUNCTION, AddressOf Me.detach_CTL_OLEDBVIEW_OLEDBFUNCTION)
	End Sub
	
	''' <summary>
	''' The database assigns this identity, and AutoSync.OnInsert reads it back into _FUNCTIONID
	''' after insert, so an unsaved entity holds 0.
	''' </summary>
	<Column(Storage:="_FUNCTIONID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property FUNCTIONID() As Int32
		Get
			Return Me._FUNCTIONID
		End Get
		Set
			' An equal value is a no-op with no events; otherwise the order is always changing,
			' write, then changed.
			If ((Me._FUNCTIONID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._FUNCTIONID = value
				Me.SendPropertyChanged("FUNCTIONID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_FUNCTIONNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property FUNCTIONNAME() As String
		Get
			Return Me._FUNCTIONNAME
		End Get
		Set
			' The shared String.Equals accepts Nothing on either side and compares ordinally, so
			' "abc" to "ABC" counts as a change but Nothing to Nothing does not.
			If (String.Equals(Me._FUNCTIONNAME, value) = false) Then
				Me.SendPropertyChanging
				Me._FUNCTIONNAME = value
				Me.SendPropertyChanged("FUNCTIONNAME")
			End If
		End Set
	End Property
	
	<Column(Storage:="_TABLENAME", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property TABLENAME() As String
		Get
			Return Me._TABLENAME
		End Get
		Set
			If (String.Equals(Me._TABLENAME, value) = false) Then
				Me.SendPropertyChanging
				Me._TABLENAME = value
				Me.SendPropertyChanged("TABLENAME")
			End If
		End Set
	End Property
	
	<Association(Name:="OLEDBFUNCTION_SYSCOLUMN_FUNCTIONID_FK", Storage:="_CTL_OLEDBFUNCTION_SYSCOLUMN", ThisKey:="FUNCTIONID", OtherKey:="FUNCTIONID", DeleteRule:="CASCADE")>  _
	Public Property CTL_OLEDBFUNCTION_SYSCOLUMN() As EntitySet(Of CTL_OLEDBFUNCTION_SYSCOLUMN)
		Get
			Return Me._CTL_OLEDBFUNCTION_SYSCOLUMN
		End Get
		Set
			' Assign replaces the contents of the existing set rather than the set itself, so the
			' callbacks wired in the constructor stay in effect.
			Me._CTL_OLEDBFUNCTION_SYSCOLUMN.Assign(value)
		End Set
	End Property
	
	<Association(Name:="OLEDBVIEW_OLEDBFUNCTION_FUNCTIONID_FK", Storage:="_CTL_OLEDBVIEW_OLEDBFUNCTION", ThisKey:="FUNCTIONID", OtherKey:="FUNCTIONID", DeleteRule:="CASCADE")>  _
	Public Property CTL_OLEDBVIEW_OLEDBFUNCTION() As EntitySet(Of CTL_OLEDBVIEW_OLEDBFUNCTION)
		Get
			Return Me._CTL_OLEDBVIEW_OLEDBFUNCTION
		End Get
		Set
			Me._CTL_OLEDBVIEW_OLEDBFUNCTION.Assign(value)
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
	''' Setting the child's reference runs its setter, which copies this object's FUNCTIONID into
	''' the child's key.
	''' </summary>
	Private Sub attach_CTL_OLEDBFUNCTION_SYSCOLUMN(ByVal entity As CTL_OLEDBFUNCTION_SYSCOLUMN)
		Me.SendPropertyChanging
		entity.CTL_OLEDBFUNCTION = Me
	End Sub
	
	''' <summary>
	''' Clearing the reference resets the child's FUNCTIONID to 0, and DeleteOnNull on the child's
	''' association makes LINQ to SQL delete that orphaned row on submit.
	''' </summary>
	Private Sub detach_CTL_OLEDBFUNCTION_SYSCOLUMN(ByVal entity As CTL_OLEDBFUNCTION_SYSCOLUMN)
		Me.SendPropertyChanging
		entity.CTL_OLEDBFUNCTION = Nothing
	End Sub
	
	''' <summary>
	''' Same wiring for the second set: the added entity's CTL_OLEDBFUNCTION is pointed at this
	''' object.
	''' </summary>
	Private Sub attach_CTL_OLEDBVIEW_OLEDBFUNCTION(ByVal entity As CTL_OLEDBVIEW_OLEDBFUNCTION)
		Me.SendPropertyChanging
		entity.CTL_OLEDBFUNCTION = Me
	End Sub
	
	Private Sub detach_CTL_OLEDBVIEW_OLEDBFUNCTION(ByVal entity As CTL_OLEDBVIEW_OLEDBFUNCTION)
		Me.SendPropertyChanging
		entity.CTL_OLEDBFUNCTION = Nothing
	End Sub
End Class

<Table(Name:="dbo.CTL_OLEDBFUNCTION_SYSCOLUMN")> _
Public Class CTL_OLEDBFUNCTION_SYSCOLUMN
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = new PropertyChangingEventArgs(String.Empty)
	
	Private _COLUMNID As System.Guid
	
	Private _FUNCTIONID As Int32
	
	Private _FUNCTIONCOLUMN As String
	
	Private _ISVIEWCOLUMN As Boolean
	
	Private _TBL_SYSCOLUMN As EntityRef(Of TBL_SYSCOLUMN)
	
	Private _CTL_OLEDBFUNCTION As EntityRef(Of CTL_OLEDBFUNCTION)
	
	Public Sub New()
		MyBase.New
		' The default EntityRef is neither loaded nor assigned, which the key setters and
		' reference setters below test through HasLoadedOrAssignedValue.
		Me._TBL_SYSCOLUMN = CType(Nothing,EntityRef(Of TBL_SYSCOLUMN))
		Me._CTL_OLEDBFUNCTION = CType(Nothing,EntityRef(Of CTL_OLEDBFUNCTION))
	End Sub
	
	''' <summary>
	''' COLUMNID and FUNCTIONID together form the primary key, so each pair of function and column
	''' can appear only once.
	''' </summary>
	<Column(Storage:="_COLUMNID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property COLUMNID() As System.Guid
		Get
			Return Me._COLUMNID
		End Get
		Set
			If ((Me._COLUMNID = value)  _
						= false) Then
				' Once the reference is loaded or assigned, it owns this key, and changing the raw
				' Guid would contradict it; change TBL_SYSCOLUMN instead. Setting the same value
				' never throws.
				If Me._TBL_SYSCOLUMN.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._COLUMNID = value
				Me.SendPropertyChanged("COLUMNID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_FUNCTIONID", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property FUNCTIONID() As Int32
		Get
			Return Me._FUNCTIONID
		End Get
		Set
			If ((Me._FUNCTIONID = value)  _
						= false) Then
				' Same rule as COLUMNID: once the function reference is set, the key can only
				' change through the CTL_OLEDBFUNCTION property.
				If Me._CTL_OLEDBFUNCTION.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._FUNCTIONID = value
				Me.SendPropertyChanged("FUNCTIONID")
			End If
		End Set
	End Property
	
	<Column(Storage:="_FUNCTIONCOLUMN", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property FUNCTIONCOLUMN() As String
		Get
			Return Me._FUNCTIONCOLUMN
		End Get
		Set
			If (String.Equals(Me._FUNCTIONCOLUMN, value) = false) Then
				Me.SendPropertyChanging
				Me._FUNCTIONCOLUMN = value
				Me.SendPropertyChanged("FUNCTIONCOLUMN")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ISVIEWCOLUMN", DbType:="Bit NOT NULL")>  _
	Public Property ISVIEWCOLUMN() As Boolean
		Get
			Return Me._ISVIEWCOLUMN
		End Get
		Set
			If ((Me._ISVIEWCOLUMN = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ISVIEWCOLUMN = value
				Me.SendPropertyChanged("ISVIEWCOLUMN")
			End If
		End Set
	End Property
	
	<Association(Name:="OLEDBFUNCTION_SYSCOLUMN_COLUMNID_FK", Storage:="_TBL_SYSCOLUMN", ThisKey:="COLUMNID", OtherKey:="COLUMNID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_SYSCOLUMN() As TBL_SYSCOLUMN
		Get
			Return Me._TBL_SYSCOLUMN.Entity
		End Get
		Set
			Dim previousValue As TBL_SYSCOLUMN = Me._TBL_SYSCOLUMN.Entity
			' The setter also runs when the ref was never loaded or assigned, so a first
			' assignment of Nothing still marks the ref as assigned and resets the key.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_SYSCOLUMN.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				' The old reference is cleared before removal, in the same order used and traced
				' for the function reference below.
				If (Not (previousValue) Is Nothing) Then
					Me._TBL_SYSCOLUMN.Entity = Nothing
					previousValue.CTL_OLEDBFUNCTION_SYSCOLUMN.Remove(Me)
				End If
				Me._TBL_SYSCOLUMN.Entity = value
				If (Not (value) Is Nothing) Then
					value.CTL_OLEDBFUNCTION_SYSCOLUMN.Add(Me)
					' The key always follows the reference: it is copied from the new parent, or
					' reset to the default Guid when the reference is cleared.
					Me._COLUMNID = value.COLUMNID
				Else
					Me._COLUMNID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_SYSCOLUMN")
			End If
		End Set
	End Property
	
	<Association(Name:="OLEDBFUNCTION_SYSCOLUMN_FUNCTIONID_FK", Storage:="_CTL_OLEDBFUNCTION", ThisKey:="FUNCTIONID", OtherKey:="FUNCTIONID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property CTL_OLEDBFUNCTION() As CTL_OLEDBFUNCTION
		Get
			Return Me._CTL_OLEDBFUNCTION.Entity
		End Get
		Set
			Dim previousValue As CTL_OLEDBFUNCTION = Me._CTL_OLEDBFUNCTION.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._CTL_OLEDBFUNCTION.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				' Clearing Entity first matters: Remove calls the parent's detach callback, which
				' sets this property to Nothing again. Because Entity is already Nothing and the
				' ref is assigned, that nested call is a no-op and does not recurse.
				If (Not (previousValue) Is Nothing) Then
					Me._CTL_OLEDBFUNCTION.Entity = Nothing
					previousValue.CTL_OLEDBFUNCTION_SYSCOLUMN.Remove(Me)
				End If
				Me._CTL_OLEDBFUNCTION.Entity = value
				If (Not (value) Is Nothing) Then
					' Add fires the parent's attach callback, which sets this property to the same
					' parent; Object.Equals then finds no change, so the nested call does nothing.
					value.CTL_OLEDBFUNCTION_SYSCOLUMN.Add(Me)
					' The key is copied at assignment time: a parent with FUNCTIONID 7 gives this
					' row 7, and Nothing gives 0.
					Me._FUNCTIONID = value.FUNCTIONID
				Else
					Me._FUNCTIONID = CType(Nothing,Int32)
				End If
				Me.SendPropertyChanged("CTL_OLEDBFUNCTION")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Same pattern as the function entity: the shared empty-name arguments are raised before any
	''' field is written.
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
End Class
