Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Collections.Generic
Imports System.Linq.Expressions



<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_SYSENTITY_SYSTABLE")>  _
Partial Public Class TBL_SYSENTITY_SYSTABLE
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _ENTITYID As Global.System.Guid
	
	Private _TABLEID As Global.System.Guid
	
	Private _ISPRIMARYTABLE As Boolean
	
	Private _TBL_SYSENTITY As EntityRef(Of TBL_SYSENTITY)
	
	Private _TBL_SYSTABLE As EntityRef(Of TBL_SYSTABLE)
	
	Public Sub New()
		MyBase.New
		Me._TBL_SYSENTITY = CType(Nothing,EntityRef(Of TBL_SYSENTITY))
		Me._TBL_SYSTABLE = CType(Nothing,EntityRef(Of TBL_SYSTABLE))
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property ENTITYID() As Global.System.Guid
		Get
			Return Me._ENTITYID
		End Get
		Set
			If ((Me._ENTITYID = value)  _
						= false) Then
				If Me._TBL_SYSENTITY.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._ENTITYID = value
				Me.SendPropertyChanged("ENTITYID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLEID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property TABLEID() As Global.System.Guid
		Get
			Return Me._TABLEID
		End Get
		Set
			If ((Me._TABLEID = value)  _
						= false) Then
				If Me._TBL_SYSTABLE.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._TABLEID = value
				Me.SendPropertyChanged("TABLEID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISPRIMARYTABLE", DbType:="Bit NOT NULL")>  _
	Public Property ISPRIMARYTABLE() As Boolean
		Get
			Return Me._ISPRIMARYTABLE
		End Get
		Set
			If ((Me._ISPRIMARYTABLE = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ISPRIMARYTABLE = value
				Me.SendPropertyChanged("ISPRIMARYTABLE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSENTITY_SYSTABLE_ENTITYID_FK", Storage:="_TBL_SYSENTITY", ThisKey:="ENTITYID", OtherKey:="ENTITYID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_SYSENTITY() As TBL_SYSENTITY
		Get
			Return Me._TBL_SYSENTITY.Entity
		End Get
		Set
			Dim previousValue As TBL_SYSENTITY = Me._TBL_SYSENTITY.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_SYSENTITY.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._TBL_SYSENTITY.Entity = Nothing
					previousValue.TBL_SYSENTITY_SYSTABLE.Remove(Me)
				End If
				Me._TBL_SYSENTITY.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.TBL_SYSENTITY_SYSTABLE.Add(Me)
					Me._ENTITYID = value.ENTITYID
				Else
					Me._ENTITYID = CType(Nothing,Global.System.Guid)
				End If
				Me.SendPropertyChanged("TBL_SYSENTITY")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSENTITY_SYSTABLE_TABLEID_FK", Storage:="_TBL_SYSTABLE", ThisKey:="TABLEID", OtherKey:="TABLEID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_SYSTABLE() As TBL_SYSTABLE
		Get
			Return Me._TBL_SYSTABLE.Entity
		End Get
		Set
			Dim previousValue As TBL_SYSTABLE = Me._TBL_SYSTABLE.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_SYSTABLE.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._TBL_SYSTABLE.Entity = Nothing
					previousValue.TBL_SYSENTITY_SYSTABLE.Remove(Me)
				End If
				Me._TBL_SYSTABLE.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.TBL_SYSENTITY_SYSTABLE.Add(Me)
					Me._TABLEID = value.TABLEID
				Else
					Me._TABLEID = CType(Nothing,Global.System.Guid)
				End If
				Me.SendPropertyChanged("TBL_SYSTABLE")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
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
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_SYSENTITYRELATION")>  _
Partial Public Class TBL_SYSENTITYRELATION
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _FROM_ENTITYID As Global.System.Guid
	
	Private _TO_ENTITYID As Global.System.Guid
	
	Private _FROM_CARDINALITY As String
	
	Private _TO_CARDINALITY As String
	
	Private _ROLETYPENUM As Byte
	
	Private _HASCREATEEDIT As Boolean
	
	Private _HASDETAILS As Boolean
	
	Private _ISCUSTOM As Boolean
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FROM_ENTITYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property FROM_ENTITYID() As Global.System.Guid
		Get
			Return Me._FROM_ENTITYID
		End Get
		Set
			If ((Me._FROM_ENTITYID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._FROM_ENTITYID = value
				Me.SendPropertyChanged("FROM_ENTITYID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TO_ENTITYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property TO_ENTITYID() As Global.System.Guid
		Get
			Return Me._TO_ENTITYID
		End Get
		Set
			If ((Me._TO_ENTITYID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._TO_ENTITYID = value
				Me.SendPropertyChanged("TO_ENTITYID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FROM_CARDINALITY", DbType:="VarChar(3) NOT NULL", CanBeNull:=false)>  _
	Public Property FROM_CARDINALITY() As String
		Get
			Return Me._FROM_CARDINALITY
		End Get
		Set
			If (String.Equals(Me._FROM_CARDINALITY, value) = false) Then
				Me.SendPropertyChanging
				Me._FROM_CARDINALITY = value
				Me.SendPropertyChanged("FROM_CARDINALITY")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TO_CARDINALITY", DbType:="VarChar(3) NOT NULL", CanBeNull:=false)>  _
	Public Property TO_CARDINALITY() As String
		Get
			Return Me._TO_CARDINALITY
		End Get
		Set
			If (String.Equals(Me._TO_CARDINALITY, value) = false) Then
				Me.SendPropertyChanging
				Me._TO_CARDINALITY = value
				Me.SendPropertyChanged("TO_CARDINALITY")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROLETYPENUM", DbType:="TinyInt NOT NULL")>  _
	Public Property ROLETYPENUM() As Byte
		Get
			Return Me._ROLETYPENUM
		End Get
		Set
			If ((Me._ROLETYPENUM = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ROLETYPENUM = value
				Me.SendPropertyChanged("ROLETYPENUM")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HASCREATEEDIT", DbType:="Bit NOT NULL")>  _
	Public Property HASCREATEEDIT() As Boolean
		Get
			Return Me._HASCREATEEDIT
		End Get
		Set
			If ((Me._HASCREATEEDIT = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._HASCREATEEDIT = value
				Me.SendPropertyChanged("HASCREATEEDIT")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HASDETAILS", DbType:="Bit NOT NULL")>  _
	Public Property HASDETAILS() As Boolean
		Get
			Return Me._HASDETAILS
		End Get
		Set
			If ((Me._HASDETAILS = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._HASDETAILS = value
				Me.SendPropertyChanged("HASDETAILS")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISCUSTOM", DbType:="Bit NOT NULL")>  _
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
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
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
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_SYSLOCALCOLUMN")>  _
Partial Public Class TBL_SYSLOCALCOLUMN
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _COLUMNNAME As String
	
	Private _LOCALNAME As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
	Public Property COLUMNNAME() As String
		Get
			Return Me._COLUMNNAME
		End Get
		Set
			If (String.Equals(Me._COLUMNNAME, value) = false) Then
				Me.SendPropertyChanging
				Me._COLUMNNAME = value
				Me.SendPropertyChanged("COLUMNNAME")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LOCALNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property LOCALNAME() As String
		Get
			Return Me._LOCALNAME
		End Get
		Set
			If (String.Equals(Me._LOCALNAME, value) = false) Then
				Me.SendPropertyChanging
				Me._LOCALNAME = value
				Me.SendPropertyChanged("LOCALNAME")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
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
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_SYSLOCALMESSAGE")>  _
Partial Public Class TBL_SYSLOCALMESSAGE
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _MESSAGEKEY As String
	
	Private _MESSAGESTRING As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESSAGEKEY", DbType:="VarChar(64) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
	Public Property MESSAGEKEY() As String
		Get
			Return Me._MESSAGEKEY
		End Get
		Set
			If (String.Equals(Me._MESSAGEKEY, value) = false) Then
				Me.SendPropertyChanging
				Me._MESSAGEKEY = value
				Me.SendPropertyChanged("MESSAGEKEY")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MESSAGESTRING", DbType:="NVarChar(2000) NOT NULL", CanBeNull:=false)>  _
	Public Property MESSAGESTRING() As String
		Get
			Return Me._MESSAGESTRING
		End Get
		Set
			If (String.Equals(Me._MESSAGESTRING, value) = false) Then
				Me.SendPropertyChanging
				Me._MESSAGESTRING = value
				Me.SendPropertyChanged("MESSAGESTRING")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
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
End Class
