' Three LINQ to SQL entity classes map a row-level update header, its per-column updates and a
' set-type lookup table. Each association is held twice: once as a scalar key column and once as
' an EntityRef or EntitySet. The association setters and the attach/detach callbacks keep both
' sides and the key in step. Every setter acts only when the value really changes. It raises
' PropertyChanging before writing and PropertyChanged after, which lets a DataContext track
' original values. A scalar foreign key can be set only while its association has not been loaded
' or assigned; after that it changes through the association property.
Option Strict Off
Option Explicit On

''' <summary>
''' Maps one updated row. SYNCROWID is an identity key, TABLELUID points to the table, ROWID1 to
''' ROWID3 carry up to three Guid parts of the changed row's key, and the entity owns its
''' column-level updates.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_SYNCROW_UPDATE")>  _
Public Class CTL_SYNCROW_UPDATE
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	''' <summary>
	''' One shared instance with an empty property name is reused for every PropertyChanging raise,
	''' so listeners cannot tell from it which property is about to change.
	''' </summary>
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _SYNCROWID As Integer
	
	Private _TABLELUID As Short
	
	Private _ROWID1 As System.Guid
	
	Private _ROWID2 As System.Nullable(Of System.Guid)
	
	Private _ROWID3 As System.Nullable(Of System.Guid)
	
	''' <summary>
	''' Starts as a default EntityRef that is neither loaded nor assigned; this state is what lets
	''' the TABLELUID setter accept a raw key.
	''' </summary>
	Private _CTL_SYNCTABLE As System.Data.Linq.EntityRef(Of CTL_SYNCTABLE)
	
	Private _CTL_SYNCROW_UPDATECOLUMN As System.Data.Linq.EntitySet(Of CTL_SYNCROW_UPDATECOLUMN)
	
	Public Sub New()
		MyBase.New
		Me._CTL_SYNCTABLE = CType(Nothing,System.Data.Linq.EntityRef(Of CTL_SYNCTABLE))
		' The callbacks make adding a column update to this set point the child back at this row,
		' and removing it clear that link.
		Me._CTL_SYNCROW_UPDATECOLUMN = New System.Data.Linq.EntitySet(Of CTL_SYNCROW_UPDATECOLUMN)(AddressOf Me.attach_CTL_SYNCROW_UPDATECOLUMN, AddressOf Me.detach_CTL_SYNCROW_UPDATECOLUMN)
	End Sub
	
	''' <summary>
	''' The database generates the value on insert, and AutoSync.OnInsert reads it back into this
	''' property after the insert is submitted.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property SYNCROWID() As Integer
		Get
			Return Me._SYNCROWID
		End Get
		Set
			' Assigning an equal value returns silently, so the change tracker sees no
			' modification and no events fire.
			If ((Me._SYNCROWID = value)  _
						=  false) Then
				Me.SendPropertyChanging
				Me._SYNCROWID = value
				Me.SendPropertyChanged("SYNCROWID")
			End If
			
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLELUID", DbType:="SmallInt NOT NULL")>  _
	Public Property TABLELUID() As Short
		Get
			Return Me._TABLELUID
		End Get
		Set
			If ((Me._TABLELUID = value)  _
						=  false) Then
				' Once CTL_SYNCTABLE holds a loaded or assigned entity, writing a different key
				' directly would contradict it, so the setter throws
				' ForeignKeyReferenceAlreadyHasValueException. Change the key through
				' CTL_SYNCTABLE instead.
				If Me._CTL_SYNCTABLE.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._TABLELUID = value
				Me.SendPropertyChanged("TABLELUID")
			End If
			
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID1", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property ROWID1() As System.Guid
		Get
			Return Me._ROWID1
		End Get
		Set
			If ((Me._ROWID1 = value)  _
						=  false) Then
				Me.SendPropertyChanging
				Me._ROWID1 = value
				Me.SendPropertyChanged("ROWID1")
			End If
			
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID2", DbType:="UniqueIdentifier")>  _
	Public Property ROWID2() As System.Nullable(Of System.Guid)
		Get
			Return Me._ROWID2
		End Get
		Set
			' Nullable Equals treats two Nothing values as equal, so clearing an already empty
			' ROWID2 raises no events.
			If (Me._ROWID2.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._ROWID2 = value
				Me.SendPropertyChanged("ROWID2")
			End If
			
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID3", DbType:="UniqueIdentifier")>  _
	Public Property ROWID3() As System.Nullable(Of System.Guid)
		Get
			Return Me._ROWID3
		End Get
		Set
			If (Me._ROWID3.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._ROWID3 = value
				Me.SendPropertyChanged("ROWID3")
			End If
			
		End Set
	End Property
	
	''' <summary>
	''' DeleteOnNull means that setting this reference to Nothing on a tracked row schedules the row
	''' for deletion rather than leaving it with no table.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCROW_UPDATE_TABLELUID_FK", Storage:="_CTL_SYNCTABLE", ThisKey:="TABLELUID", OtherKey:="TABLELUID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property CTL_SYNCTABLE() As CTL_SYNCTABLE
		Get
			Return Me._CTL_SYNCTABLE.Entity
		End Get
		Set
			Dim previousValue As CTL_SYNCTABLE = Me._CTL_SYNCTABLE.Entity
			' The second condition lets even an equal value, such as Nothing on an unloaded
			' reference, run the block, which marks the reference as assigned.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._CTL_SYNCTABLE.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				' The reference is cleared before Remove. The old parent's detach callback sets
				' this property back to Nothing, finds no change and returns instead of recursing.
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._CTL_SYNCTABLE.Entity = Nothing
					previousValue.CTL_SYNCROW_UPDATE.Remove(Me)
				End If
				Me._CTL_SYNCTABLE.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					' Add fires the parent's attach callback, which assigns this property again.
					' Because Entity already equals value, that nested call does nothing.
					value.CTL_SYNCROW_UPDATE.Add(Me)
					' The key is copied straight into the field, bypassing the TABLELUID setter's
					' guard. For example, a table whose TABLELUID is 7 leaves this row with
					' TABLELUID 7.
					Me._TABLELUID = value.TABLELUID
				Else
					' With no table the key falls back to 0, because the column is a non-nullable
					' Short.
					Me._TABLELUID = CType(Nothing,Short)
				End If
				Me.SendPropertyChanged("CTL_SYNCTABLE")
			End If
			
		End Set
	End Property
	
	''' <summary>
	''' The CASCADE delete rule is the database's: deleting this row deletes its column updates
	''' there.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCROW_UPDATECOLUMN_SYNCROWID_FK", Storage:="_CTL_SYNCROW_UPDATECOLUMN", ThisKey:="SYNCROWID", OtherKey:="SYNCROWID", DeleteRule:="CASCADE")>  _
	Public Property CTL_SYNCROW_UPDATECOLUMN() As System.Data.Linq.EntitySet(Of CTL_SYNCROW_UPDATECOLUMN)
		Get
			Return Me._CTL_SYNCROW_UPDATECOLUMN
		End Get
		Set
			' Assign replaces the contents; removed items go through detach and added items
			' through attach, so back references follow.
			Me._CTL_SYNCROW_UPDATECOLUMN.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Raised before any field write so a change tracker can snapshot the old values; Overridable
	''' lets subclasses hook in.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
		
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
		
	End Sub
	
	''' <summary>
	''' The parent raises its own PropertyChanging, then sets the child's reference, and the child's
	''' setter copies this SYNCROWID into its key.
	''' </summary>
	Private Sub attach_CTL_SYNCROW_UPDATECOLUMN(ByVal entity As CTL_SYNCROW_UPDATECOLUMN)
		Me.SendPropertyChanging
		entity.CTL_SYNCROW_UPDATE = Me
	End Sub
	
	Private Sub detach_CTL_SYNCROW_UPDATECOLUMN(ByVal entity As CTL_SYNCROW_UPDATECOLUMN)
		Me.SendPropertyChanging
		entity.CTL_SYNCROW_UPDATE = Nothing
	End Sub
	
End Class

''' <summary>
''' Maps one column's value change inside a row update. Its key is SYNCROWID plus COLUMNLUID plus
''' ACTIONDATE, so the same column can appear several times for one row, once per ACTIONDATE.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_SYNCROW_UPDATECOLUMN")>  _
Public Class CTL_SYNCROW_UPDATECOLUMN
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _SYNCROWID As Integer
	
	Private _COLUMNLUID As Short
	
	Private _ACTIONDATE As Date
	
	Private _APPLYDATE As Date
	
	Private _ORIGIN_SYNCDBID As Short
	
	Private _ACCESSORLUID As System.Nullable(Of Short)
	
	Private _COLUMNVALUE As String
	
	Private _CTL_SYNCACCESSOR As System.Data.Linq.EntityRef(Of CTL_SYNCACCESSOR)
	
	Private _CTL_SYNCCOLUMN As System.Data.Linq.EntityRef(Of CTL_SYNCCOLUMN)
	
	Private _CTL_SYNCROW_UPDATE As System.Data.Linq.EntityRef(Of CTL_SYNCROW_UPDATE)
	
	Public Sub New()
		MyBase.New
		Me._CTL_SYNCACCESSOR = CType(Nothing,System.Data.Linq.EntityRef(Of CTL_SYNCACCESSOR))
		Me._CTL_SYNCCOLUMN = CType(Nothing,System.Data.Linq.EntityRef(Of CTL_SYNCCOLUMN))
		Me._CTL_SYNCROW_UPDATE = CType(Nothing,System.Data.Linq.EntityRef(Of CTL_SYNCROW_UPDATE))
	End Sub
	
	''' <summary>
	''' This is both part of the composite key and the foreign key to the header. It throws if the
	''' header reference is already loaded or assigned.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWID", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property SYNCROWID() As Integer
		Get
			Return Me._SYNCROWID
		End Get
		Set
			If ((Me._SYNCROWID = value)  _
						=  false) Then
				If Me._CTL_SYNCROW_UPDATE.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._SYNCROWID = value
				Me.SendPropertyChanged("SYNCROWID")
			End If
			
		End Set
	End Property
	
	''' <summary>
	''' Part of the key and the foreign key to CTL_SYNCCOLUMN, guarded the same way against a loaded
	''' column reference.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNLUID", DbType:="SmallInt NOT NULL", IsPrimaryKey:=true)>  _
	Public Property COLUMNLUID() As Short
		Get
			Return Me._COLUMNLUID
		End Get
		Set
			If ((Me._COLUMNLUID = value)  _
						=  false) Then
				If Me._CTL_SYNCCOLUMN.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._COLUMNLUID = value
				Me.SendPropertyChanged("COLUMNLUID")
			End If
			
		End Set
	End Property
	
	''' <summary>
	''' ACTIONDATE completes the primary key, so two updates that differ only in this value are
	''' distinct rows.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIONDATE", DbType:="DateTime NOT NULL", IsPrimaryKey:=true)>  _
	Public Property ACTIONDATE() As Date
		Get
			Return Me._ACTIONDATE
		End Get
		Set
			If ((Me._ACTIONDATE = value)  _
						=  false) Then
				Me.SendPropertyChanging
				Me._ACTIONDATE = value
				Me.SendPropertyChanged("ACTIONDATE")
			End If
			
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_APPLYDATE", DbType:="DateTime NOT NULL")>  _
	Public Property APPLYDATE() As Date
		Get
			Return Me._APPLYDATE
		End Get
		Set
			If ((Me._APPLYDATE = value)  _
						=  false) Then
				Me.SendPropertyChanging
				Me._APPLYDATE = value
				Me.SendPropertyChanged("APPLYDATE")
			End If
			
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGIN_SYNCDBID", DbType:="SmallInt NOT NULL")>  _
	Public Property ORIGIN_SYNCDBID() As Short
		Get
			Return Me._ORIGIN_SYNCDBID
		End Get
		Set
			If ((Me._ORIGIN_SYNCDBID = value)  _
						=  false) Then
				Me.SendPropertyChanging
				Me._ORIGIN_SYNCDBID = value
				Me.SendPropertyChanged("ORIGIN_SYNCDBID")
			End If
			
		End Set
	End Property
	
	''' <summary>
	''' Nullable foreign key; Nothing means the update has no accessor.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORLUID", DbType:="SmallInt")>  _
	Public Property ACCESSORLUID() As System.Nullable(Of Short)
		Get
			Return Me._ACCESSORLUID
		End Get
		Set
			If (Me._ACCESSORLUID.Equals(value) = false) Then
				If Me._CTL_SYNCACCESSOR.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._ACCESSORLUID = value
				Me.SendPropertyChanged("ACCESSORLUID")
			End If
			
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNVALUE", DbType:="NVarChar(500)")>  _
	Public Property COLUMNVALUE() As String
		Get
			Return Me._COLUMNVALUE
		End Get
		Set
			' String.Equals distinguishes Nothing from an empty string, so switching between them
			' counts as a change.
			If (String.Equals(Me._COLUMNVALUE, value) = false) Then
				Me.SendPropertyChanging
				Me._COLUMNVALUE = value
				Me.SendPropertyChanged("COLUMNVALUE")
			End If
			
		End Set
	End Property
	
	''' <summary>
	''' This association has no DeleteOnNull, so clearing it only sets ACCESSORLUID to null and
	''' keeps the row.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCROW_UPDATECOLUMN_ACCESSORLUID_FK", Storage:="_CTL_SYNCACCESSOR", ThisKey:="ACCESSORLUID", OtherKey:="ACCESSORLUID", IsForeignKey:=true)>  _
	Public Property CTL_SYNCACCESSOR() As CTL_SYNCACCESSOR
		Get
			Return Me._CTL_SYNCACCESSOR.Entity
		End Get
		Set
			Dim previousValue As CTL_SYNCACCESSOR = Me._CTL_SYNCACCESSOR.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._CTL_SYNCACCESSOR.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._CTL_SYNCACCESSOR.Entity = Nothing
					previousValue.CTL_SYNCROW_UPDATECOLUMN.Remove(Me)
				End If
				Me._CTL_SYNCACCESSOR.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.CTL_SYNCROW_UPDATECOLUMN.Add(Me)
					Me._ACCESSORLUID = value.ACCESSORLUID
				Else
					' Clearing the accessor stores a null key, which the nullable SmallInt column
					' accepts.
					Me._ACCESSORLUID = CType(Nothing,System.Nullable(Of Short))
				End If
				Me.SendPropertyChanged("CTL_SYNCACCESSOR")
			End If
			
		End Set
	End Property
	
	''' <summary>
	''' With DeleteOnNull, clearing this reference schedules the column update for deletion.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCROW_UPDATECOLUMN_COLUMNLUID_FK", Storage:="_CTL_SYNCCOLUMN", ThisKey:="COLUMNLUID", OtherKey:="COLUMNLUID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property CTL_SYNCCOLUMN() As CTL_SYNCCOLUMN
		Get
			Return Me._CTL_SYNCCOLUMN.Entity
		End Get
		Set
			Dim previousValue As CTL_SYNCCOLUMN = Me._CTL_SYNCCOLUMN.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._CTL_SYNCCOLUMN.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._CTL_SYNCCOLUMN.Entity = Nothing
					previousValue.CTL_SYNCROW_UPDATECOLUMN.Remove(Me)
				End If
				Me._CTL_SYNCCOLUMN.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.CTL_SYNCROW_UPDATECOLUMN.Add(Me)
					Me._COLUMNLUID = value.COLUMNLUID
				Else
					' A cleared column leaves COLUMNLUID at 0, the default for the non-nullable
					' key.
					Me._COLUMNLUID = CType(Nothing,Short)
				End If
				Me.SendPropertyChanged("CTL_SYNCCOLUMN")
			End If
			
		End Set
	End Property
	
	''' <summary>
	''' The reverse side of the header's CTL_SYNCROW_UPDATECOLUMN set. The header's attach and
	''' detach callbacks call this setter.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCROW_UPDATECOLUMN_SYNCROWID_FK", Storage:="_CTL_SYNCROW_UPDATE", ThisKey:="SYNCROWID", OtherKey:="SYNCROWID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property CTL_SYNCROW_UPDATE() As CTL_SYNCROW_UPDATE
		Get
			Return Me._CTL_SYNCROW_UPDATE.Entity
		End Get
		Set
			Dim previousValue As CTL_SYNCROW_UPDATE = Me._CTL_SYNCROW_UPDATE.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._CTL_SYNCROW_UPDATE.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._CTL_SYNCROW_UPDATE.Entity = Nothing
					previousValue.CTL_SYNCROW_UPDATECOLUMN.Remove(Me)
				End If
				Me._CTL_SYNCROW_UPDATE.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.CTL_SYNCROW_UPDATECOLUMN.Add(Me)
					' The header's current SYNCROWID is copied into this row's key. For example, a
					' header with SYNCROWID 42 gives this update SYNCROWID 42.
					Me._SYNCROWID = value.SYNCROWID
				Else
					Me._SYNCROWID = CType(Nothing,Integer)
				End If
				Me.SendPropertyChanged("CTL_SYNCROW_UPDATE")
			End If
			
		End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
		
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
		
	End Sub
	
End Class

''' <summary>
''' Maps a lookup of set types, keyed by a byte TYPENUM with a required name and an optional
''' description, and exposes the TBL_SYNCSET rows that reference each type.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_SYNCSETTYPE")>  _
Public Class CTL_SYNCSETTYPE
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _TYPENUM As Byte
	
	Private _NAME As String
	
	Private _DESCRIPTION As String
	
	Private _TBL_SYNCSET As System.Data.Linq.EntitySet(Of TBL_SYNCSET)
	
	Public Sub New()
		MyBase.New
		Me._TBL_SYNCSET = New System.Data.Linq.EntitySet(Of TBL_SYNCSET)(AddressOf Me.attach_TBL_SYNCSET, AddressOf Me.detach_TBL_SYNCSET)
	End Sub
	
	''' <summary>
	''' Not generated by the database, so callers must supply the TYPENUM. As the referenced side,
	''' this setter has no foreign-key guard.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPENUM", DbType:="TinyInt NOT NULL", IsPrimaryKey:=true)>  _
	Public Property TYPENUM() As Byte
		Get
			Return Me._TYPENUM
		End Get
		Set
			If ((Me._TYPENUM = value)  _
						=  false) Then
				Me.SendPropertyChanging
				Me._TYPENUM = value
				Me.SendPropertyChanged("TYPENUM")
			End If
			
		End Set
	End Property
	
	''' <summary>
	''' CanBeNull false makes the mapping reject a Nothing NAME for the NOT NULL column.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(312) NOT NULL", CanBeNull:=false)>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(128)")>  _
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
	
	''' <summary>
	''' The NO ACTION rule means the database refuses to delete a type while any TBL_SYNCSET row
	''' still references it.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCSET_TYPENUM_FK", Storage:="_TBL_SYNCSET", ThisKey:="TYPENUM", OtherKey:="TYPENUM", DeleteRule:="NO ACTION")>  _
	Public Property TBL_SYNCSET() As System.Data.Linq.EntitySet(Of TBL_SYNCSET)
		Get
			Return Me._TBL_SYNCSET
		End Get
		Set
			Me._TBL_SYNCSET.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
		
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
		
	End Sub
	
	''' <summary>
	''' Keeps each added set's CTL_SYNCSETTYPE reference pointing at this type.
	''' </summary>
	Private Sub attach_TBL_SYNCSET(ByVal entity As TBL_SYNCSET)
		Me.SendPropertyChanging
		entity.CTL_SYNCSETTYPE = Me
	End Sub
	
	Private Sub detach_TBL_SYNCSET(ByVal entity As TBL_SYNCSET)
		Me.SendPropertyChanging
		' Detaching clears the set's reference to this type; the cast of Nothing is equivalent to
		' a plain Nothing.
		entity.CTL_SYNCSETTYPE = CType(Nothing,CTL_SYNCSETTYPE)
	End Sub
	
End Class
