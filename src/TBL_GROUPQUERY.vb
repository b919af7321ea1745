' A LINQ to SQL entity that maps rows of dbo.TBL_GROUPQUERY and reports every edit through
' PropertyChanging and PropertyChanged, so a DataContext can track it. Scalar properties hold the
' column values. Five EntityRef fields hold the related rows for the foreign keys. Each
' association setter writes its key field directly. Each key setter throws once its related entity
' has been loaded or assigned, so the key and the entity cannot drift apart. Every setter raises
' PropertyChanging before writing the field and PropertyChanged after it, and raises neither when
' the new value equals the old one.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel


<Table(Name:="dbo.TBL_GROUPQUERY")> _
Public Class TBL_GROUPQUERY
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	''' <summary>
	''' One shared instance with an empty property name is reused for every PropertyChanging event,
	''' so no allocation happens per set. As a result, listeners to the changing event cannot tell
	''' which property is about to change.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _GROUPQUERYID As System.Guid
	
	Private _GROUPID As System.Guid
	
	Private _QUERYVERSIONID As System.Guid
	
	Private _ORDINAL As Short
	
	Private _LEFTPAREN As Byte
	
	Private _RIGHTPAREN As Byte
	
	Private _LOGICALOPERATOR As Byte
	
	Private _COLUMNID As System.Guid
	
	Private _OPERATORID As Byte
	
	Private _VALUEID1 As System.Nullable(Of Byte)
	
	Private _VALUEID2 As System.Nullable(Of Byte)
	
	Private _VALUESTRING1 As String
	
	Private _VALUESTRING2 As String
	
	''' <summary>
	''' Backing store for the TBL_SYSCOLUMN association, linked through COLUMNID. Its
	''' HasLoadedOrAssignedValue flag decides whether COLUMNID may still be set directly.
	''' </summary>
	Private _TBL_SYSCOLUMN As EntityRef(Of TBL_SYSCOLUMN)
	
	Private _TBL_GROUP As EntityRef(Of TBL_GROUP)
	
	Private _TBL_SYSOPERATOR As EntityRef(Of TBL_SYSOPERATOR)
	
	''' <summary>
	''' Two references point at TBL_SYSVALUE, one per key: this one follows VALUEID1 and
	''' _VALUEID2TBL_SYSVALUE follows VALUEID2.
	''' </summary>
	Private _TBL_SYSVALUE As EntityRef(Of TBL_SYSVALUE)
	
	Private _VALUEID2TBL_SYSVALUE As EntityRef(Of TBL_SYSVALUE)
	
	''' <summary>
	''' Resets each EntityRef structure to its default, which is neither loaded nor assigned, so the
	''' key setters are allowed until an association is assigned.
	''' </summary>
	Public Sub New()
		MyBase.New
		Me._TBL_SYSCOLUMN = CType(Nothing, EntityRef(Of TBL_SYSCOLUMN))
		Me._TBL_GROUP = CType(Nothing, EntityRef(Of TBL_GROUP))
		Me._TBL_SYSOPERATOR = CType(Nothing, EntityRef(Of TBL_SYSOPERATOR))
		Me._TBL_SYSVALUE = CType(Nothing, EntityRef(Of TBL_SYSVALUE))
		Me._VALUEID2TBL_SYSVALUE = CType(Nothing, EntityRef(Of TBL_SYSVALUE))
	End Sub
	
	''' <summary>
	''' As the primary key, this property has no related EntityRef, so its setter has no foreign-key
	''' guard.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROUPQUERYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property GROUPQUERYID() As System.Guid
		Get
			Return Me._GROUPQUERYID
		End Get
		Set
			' The value is compared first, so assigning the current value leaves the entity
			' unmarked and raises no events.
			If ((Me._GROUPQUERYID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._GROUPQUERYID = value
				Me.SendPropertyChanged("GROUPQUERYID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROUPID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property GROUPID() As System.Guid
		Get
			Return Me._GROUPID
		End Get
		Set
			If ((Me._GROUPID = value)  _
						= false) Then
				' Once TBL_GROUP has been loaded or assigned, changing GROUPID directly would
				' leave the key and the entity out of step, so it throws
				' ForeignKeyReferenceAlreadyHasValueException. Change the group through the
				' TBL_GROUP property instead.
				If Me._TBL_GROUP.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				' Changing is raised before the field is written, so a tracker listening to it can
				' still see the original value.
				Me.SendPropertyChanging
				Me._GROUPID = value
				Me.SendPropertyChanged("GROUPID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_QUERYVERSIONID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property QUERYVERSIONID() As System.Guid
		Get
			Return Me._QUERYVERSIONID
		End Get
		Set
			If ((Me._QUERYVERSIONID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._QUERYVERSIONID = value
				Me.SendPropertyChanged("QUERYVERSIONID")
			End If
		End Set
	End Property
	
	''' <summary>
	''' SmallInt maps to Short, so the ordinal is limited to -32768 through 32767.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORDINAL", DbType:="SmallInt NOT NULL")>  _
	Public Property ORDINAL() As Short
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
	
	''' <summary>
	''' TinyInt maps to Byte, so values are limited to 0 through 255 and anything larger fails at
	''' conversion before reaching this setter.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LEFTPAREN", DbType:="TinyInt NOT NULL")>  _
	Public Property LEFTPAREN() As Byte
		Get
			Return Me._LEFTPAREN
		End Get
		Set
			If ((Me._LEFTPAREN = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._LEFTPAREN = value
				Me.SendPropertyChanged("LEFTPAREN")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RIGHTPAREN", DbType:="TinyInt NOT NULL")>  _
	Public Property RIGHTPAREN() As Byte
		Get
			Return Me._RIGHTPAREN
		End Get
		Set
			If ((Me._RIGHTPAREN = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._RIGHTPAREN = value
				Me.SendPropertyChanged("RIGHTPAREN")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LOGICALOPERATOR", DbType:="TinyInt NOT NULL")>  _
	Public Property LOGICALOPERATOR() As Byte
		Get
			Return Me._LOGICALOPERATOR
		End Get
		Set
			If ((Me._LOGICALOPERATOR = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._LOGICALOPERATOR = value
				Me.SendPropertyChanged("LOGICALOPERATOR")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property COLUMNID() As System.Guid
		Get
			Return Me._COLUMNID
		End Get
		Set
			If ((Me._COLUMNID = value)  _
						= false) Then
				If Me._TBL_SYSCOLUMN.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._COLUMNID = value
				Me.SendPropertyChanged("COLUMNID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPERATORID", DbType:="TinyInt NOT NULL")>  _
	Public Property OPERATORID() As Byte
		Get
			Return Me._OPERATORID
		End Get
		Set
			If ((Me._OPERATORID = value)  _
						= false) Then
				If Me._TBL_SYSOPERATOR.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._OPERATORID = value
				Me.SendPropertyChanged("OPERATORID")
			End If
		End Set
	End Property
	
	''' <summary>
	''' This TinyInt column is nullable, so Nothing is stored as a database NULL.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VALUEID1", DbType:="TinyInt")>  _
	Public Property VALUEID1() As System.Nullable(Of Byte)
		Get
			Return Me._VALUEID1
		End Get
		Set
			' Nullable.Equals treats two Nothing values as equal and Nothing against 5 as
			' different, so setting Nothing over Nothing raises no events.
			If (Me._VALUEID1.Equals(value) = false) Then
				If Me._TBL_SYSVALUE.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._VALUEID1 = value
				Me.SendPropertyChanged("VALUEID1")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VALUEID2", DbType:="TinyInt")>  _
	Public Property VALUEID2() As System.Nullable(Of Byte)
		Get
			Return Me._VALUEID2
		End Get
		Set
			If (Me._VALUEID2.Equals(value) = false) Then
				' This guard checks the second TBL_SYSVALUE reference, the one bound to VALUEID2,
				' not the VALUEID1 reference.
				If Me._VALUEID2TBL_SYSVALUE.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._VALUEID2 = value
				Me.SendPropertyChanged("VALUEID2")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Declared as NVarChar(500), but the setter does not check length, so an overlong string is
	''' only rejected by the database.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VALUESTRING1", DbType:="NVarChar(500)")>  _
	Public Property VALUESTRING1() As String
		Get
			Return Me._VALUESTRING1
		End Get
		Set
			' String.Equals accepts Nothing on either side and compares ordinally, so changing "a"
			' to "A" counts as a change.
			If (String.Equals(Me._VALUESTRING1, value) = false) Then
				Me.SendPropertyChanging
				Me._VALUESTRING1 = value
				Me.SendPropertyChanged("VALUESTRING1")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VALUESTRING2", DbType:="NVarChar(500)")>  _
	Public Property VALUESTRING2() As String
		Get
			Return Me._VALUESTRING2
		End Get
		Set
			If (String.Equals(Me._VALUESTRING2, value) = false) Then
				Me.SendPropertyChanging
				Me._VALUESTRING2 = value
				Me.SendPropertyChanged("VALUESTRING2")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Unlike TBL_GROUP and TBL_SYSOPERATOR, this association has no DeleteOnNull, so clearing it
	''' only clears COLUMNID.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUPQUERY_COLUMNID_FK", Storage:="_TBL_SYSCOLUMN", ThisKey:="COLUMNID", OtherKey:="COLUMNID", IsForeignKey:=true)>  _
	Public Property TBL_SYSCOLUMN() As TBL_SYSCOLUMN
		Get
			Return Me._TBL_SYSCOLUMN.Entity
		End Get
		Set
			Dim previousValue As TBL_SYSCOLUMN = Me._TBL_SYSCOLUMN.Entity
			' The setter also proceeds when the reference has not been loaded or assigned yet,
			' even if the value equals the current Nothing. This way the first assignment,
			' including one of Nothing, marks the reference as assigned.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_SYSCOLUMN.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					' The reference is cleared before calling Remove, so any re-entry into this
					' setter during removal finds no previous entity.
					Me._TBL_SYSCOLUMN.Entity = Nothing
					previousValue.TBL_GROUPQUERY.Remove(Me)
				End If
				Me._TBL_SYSCOLUMN.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.TBL_GROUPQUERY.Add(Me)
					' The field is written directly because the COLUMNID setter would now throw,
					' since the reference has just been assigned.
					Me._COLUMNID = value.COLUMNID
				Else
					' Clearing the association sets the key to the default Guid, because the NOT
					' NULL column cannot hold NULL.
					Me._COLUMNID = CType(Nothing, System.Guid)
				End If
				Me.SendPropertyChanged("TBL_SYSCOLUMN")
			End If
		End Set
	End Property
	
	''' <summary>
	''' DeleteOnNull makes LINQ to SQL delete this row on submit when TBL_GROUP is set to Nothing,
	''' instead of orphaning it.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUPQUERY_GROUPID_FK", Storage:="_TBL_GROUP", ThisKey:="GROUPID", OtherKey:="GROUPID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_GROUP() As TBL_GROUP
		Get
			Return Me._TBL_GROUP.Entity
		End Get
		Set
			Dim previousValue As TBL_GROUP = Me._TBL_GROUP.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_GROUP.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._TBL_GROUP.Entity = Nothing
					previousValue.TBL_GROUPQUERY.Remove(Me)
				End If
				Me._TBL_GROUP.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.TBL_GROUPQUERY.Add(Me)
					Me._GROUPID = value.GROUPID
				Else
					Me._GROUPID = CType(Nothing, System.Guid)
				End If
				Me.SendPropertyChanged("TBL_GROUP")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUPQUERY_OPERATORID_FK", Storage:="_TBL_SYSOPERATOR", ThisKey:="OPERATORID", OtherKey:="OPERATORID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_SYSOPERATOR() As TBL_SYSOPERATOR
		Get
			Return Me._TBL_SYSOPERATOR.Entity
		End Get
		Set
			Dim previousValue As TBL_SYSOPERATOR = Me._TBL_SYSOPERATOR.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_SYSOPERATOR.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._TBL_SYSOPERATOR.Entity = Nothing
					previousValue.TBL_GROUPQUERY.Remove(Me)
				End If
				Me._TBL_SYSOPERATOR.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.TBL_GROUPQUERY.Add(Me)
					Me._OPERATORID = value.OPERATORID
				Else
					' Clearing the operator sets OPERATORID to the Byte default, 0, while
					' DeleteOnNull schedules the row for deletion.
					Me._OPERATORID = CType(Nothing, Byte)
				End If
				Me.SendPropertyChanged("TBL_SYSOPERATOR")
			End If
		End Set
	End Property
	
	''' <summary>
	''' ThisKey VALUEID1 is matched against VALUEID on TBL_SYSVALUE. The nullable key means this
	''' association may legitimately be empty.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUPQUERY_VALUEID1_FK", Storage:="_TBL_SYSVALUE", ThisKey:="VALUEID1", OtherKey:="VALUEID", IsForeignKey:=true)>  _
	Public Property TBL_SYSVALUE() As TBL_SYSVALUE
		Get
			Return Me._TBL_SYSVALUE.Entity
		End Get
		Set
			Dim previousValue As TBL_SYSVALUE = Me._TBL_SYSVALUE.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_SYSVALUE.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._TBL_SYSVALUE.Entity = Nothing
					previousValue.TBL_GROUPQUERY.Remove(Me)
				End If
				Me._TBL_SYSVALUE.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.TBL_GROUPQUERY.Add(Me)
					Me._VALUEID1 = value.VALUEID
				Else
					' Because VALUEID1 is nullable, clearing the association writes NULL rather
					' than a default number.
					Me._VALUEID1 = CType(Nothing, Global.System.Nullable(Of Byte))
				End If
				Me.SendPropertyChanged("TBL_SYSVALUE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUPQUERY_VALUEID2_FK", Storage:="_VALUEID2TBL_SYSVALUE", ThisKey:="VALUEID2", OtherKey:="VALUEID", IsForeignKey:=true)>  _
	Public Property VALUEID2TBL_SYSVALUE() As TBL_SYSVALUE
		Get
			Return Me._VALUEID2TBL_SYSVALUE.Entity
		End Get
		Set
			Dim previousValue As TBL_SYSVALUE = Me._VALUEID2TBL_SYSVALUE.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._VALUEID2TBL_SYSVALUE.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._VALUEID2TBL_SYSVALUE.Entity = Nothing
					' This side detaches from the GROUPQUERY_VALUEID2_FK collection, not
					' TBL_GROUPQUERY, so a TBL_SYSVALUE keeps separate lists for rows that refer
					' to it through VALUEID1 and through VALUEID2.
					previousValue.GROUPQUERY_VALUEID2_FK.Remove(Me)
				End If
				Me._VALUEID2TBL_SYSVALUE.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.GROUPQUERY_VALUEID2_FK.Add(Me)
					' VALUEID2 takes the same VALUEID source key as VALUEID1 does. For example,
					' assigning one TBL_SYSVALUE to both associations gives both keys the same
					' byte.
					Me._VALUEID2 = value.VALUEID
				Else
					Me._VALUEID2 = CType(Nothing, Global.System.Nullable(Of Byte))
				End If
				Me.SendPropertyChanged("VALUEID2TBL_SYSVALUE")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Raises the event only when there is at least one subscriber. Overriding this method changes
	''' notification for every property setter at once.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	''' <summary>
	''' Unlike the changing event, each call creates new arguments that carry the property name,
	''' such as "GROUPID" or "TBL_GROUP".
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
