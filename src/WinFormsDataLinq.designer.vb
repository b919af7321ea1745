Option Strict On
Option Explicit On



<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_SYNCDB")>  _
Partial Public Class CTL_SYNCDB
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _SYNCDBID As Short
	
	Private _SYNCDBGUID As System.Guid
	
	#Region "Extensibility Method Definitions"
	#End Region
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="SmallInt NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property SYNCDBID() As Short
		Get
			Return Me._SYNCDBID
		End Get
		Set
			If ((Me._SYNCDBID = Value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._SYNCDBID = value
				Me.SendPropertyChanged("SYNCDBID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBGUID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property SYNCDBGUID() As System.Guid
		Get
			Return Me._SYNCDBGUID
		End Get
		Set
			If ((Me._SYNCDBGUID = Value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._SYNCDBGUID = value
				Me.SendPropertyChanged("SYNCDBGUID")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_SYNCDBMAP")>  _
Partial Public Class CTL_SYNCDBMAP
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _SYNCDBMAPID As Short
	
	Private _PUBDBID As Short
	
	Private _SUBDBID As Short
	
	Private _CTL_SYNCDBMAP_SESSION As Global.System.Data.Linq.EntitySet(Of CTL_SYNCDBMAP_SESSION)
	
	Private _CTL_SYNCDBMAPINFO_HISTORY As Global.System.Data.Linq.EntitySet(Of CTL_SYNCDBMAPINFO_HISTORY)
	
	Private _CTL_SYNCDBMAPINFO As Global.System.Data.Linq.EntityRef(Of CTL_SYNCDBMAPINFO)
	
	Private _CTL_SYNCROW_EXCEPTION As Global.System.Data.Linq.EntitySet(Of CTL_SYNCROW_EXCEPTION)
	
	#Region "Extensibility Method Definitions"
	#End Region
	
	Public Sub New()
		MyBase.New
		Me._CTL_SYNCDBMAP_SESSION = New Global.System.Data.Linq.EntitySet(Of CTL_SYNCDBMAP_SESSION)(AddressOf Me.attach_CTL_SYNCDBMAP_SESSION, AddressOf Me.detach_CTL_SYNCDBMAP_SESSION)
		Me._CTL_SYNCDBMAPINFO_HISTORY = New Global.System.Data.Linq.EntitySet(Of CTL_SYNCDBMAPINFO_HISTORY)(AddressOf Me.attach_CTL_SYNCDBMAPINFO_HISTORY, AddressOf Me.detach_CTL_SYNCDBMAPINFO_HISTORY)
		Me._CTL_SYNCDBMAPINFO = New Global.System.Data.Linq.EntityRef(Of CTL_SYNCDBMAPINFO)()
		Me._CTL_SYNCROW_EXCEPTION = New Global.System.Data.Linq.EntitySet(Of CTL_SYNCROW_EXCEPTION)(AddressOf Me.attach_CTL_SYNCROW_EXCEPTION, AddressOf Me.detach_CTL_SYNCROW_EXCEPTION)
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="SmallInt NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property SYNCDBMAPID() As Short
		Get
			Return Me._SYNCDBMAPID
		End Get
		Set
			If ((Me._SYNCDBMAPID = Value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._SYNCDBMAPID = value
				Me.SendPropertyChanged("SYNCDBMAPID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUBDBID", DbType:="SmallInt NOT NULL")>  _
	Public Property PUBDBID() As Short
		Get
			Return Me._PUBDBID
		End Get
		Set
			If ((Me._PUBDBID = Value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._PUBDBID = value
				Me.SendPropertyChanged("PUBDBID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SUBDBID", DbType:="SmallInt NOT NULL")>  _
	Public Property SUBDBID() As Short
		Get
			Return Me._SUBDBID
		End Get
		Set
			If ((Me._SUBDBID = Value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._SUBDBID = value
				Me.SendPropertyChanged("SUBDBID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCDBMAP_SESSION_SYNCDBMAPID_FK", Storage:="_CTL_SYNCDBMAP_SESSION", ThisKey:="SYNCDBMAPID", OtherKey:="SYNCDBMAPID", DeleteRule:="CASCADE")>  _
	Public Property CTL_SYNCDBMAP_SESSION() As Global.System.Data.Linq.EntitySet(Of CTL_SYNCDBMAP_SESSION)
		Get
			Return Me._CTL_SYNCDBMAP_SESSION
		End Get
		Set
			Me._CTL_SYNCDBMAP_SESSION.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCDBMAPINFO_HISTORY_SYNCDBMAPID_FK", Storage:="_CTL_SYNCDBMAPINFO_HISTORY", ThisKey:="SYNCDBMAPID", OtherKey:="SYNCDBMAPID", DeleteRule:="CASCADE")>  _
	Public Property CTL_SYNCDBMAPINFO_HISTORY() As Global.System.Data.Linq.EntitySet(Of CTL_SYNCDBMAPINFO_HISTORY)
		Get
			Return Me._CTL_SYNCDBMAPINFO_HISTORY
		End Get
		Set
			Me._CTL_SYNCDBMAPINFO_HISTORY.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCDBMAPINFO_SYNCDBMAPID_FK", Storage:="_CTL_SYNCDBMAPINFO", ThisKey:="SYNCDBMAPID", OtherKey:="SYNCDBMAPID", IsUnique:=true, IsForeignKey:=false, DeleteRule:="CASCADE")>  _
	Public Property CTL_SYNCDBMAPINFO() As CTL_SYNCDBMAPINFO
		Get
			Return Me._CTL_SYNCDBMAPINFO.Entity
		End Get
		Set
			Dim previousValue As CTL_SYNCDBMAPINFO = Me._CTL_SYNCDBMAPINFO.Entity
			If ((Object.Equals(previousValue, value) _
						= false)  _
						OrElse (Me._CTL_SYNCDBMAPINFO.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._CTL_SYNCDBMAPINFO.Entity = Nothing
					previousValue.CTL_SYNCDBMAP = Nothing
				End If
				Me._CTL_SYNCDBMAPINFO.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.CTL_SYNCDBMAP = Me
				End If
				Me.SendPropertyChanged("CTL_SYNCDBMAPINFO")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCROW_EXCEPTION_SYNCDBMAPID_FK", Storage:="_CTL_SYNCROW_EXCEPTION", ThisKey:="SYNCDBMAPID", OtherKey:="SYNCDBMAPID", DeleteRule:="CASCADE")>  _
	Public Property CTL_SYNCROW_EXCEPTION() As Global.System.Data.Linq.EntitySet(Of CTL_SYNCROW_EXCEPTION)
		Get
			Return Me._CTL_SYNCROW_EXCEPTION
		End Get
		Set
			Me._CTL_SYNCROW_EXCEPTION.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_CTL_SYNCDBMAP_SESSION(ByVal entity As CTL_SYNCDBMAP_SESSION)
		Me.SendPropertyChanging
		entity.CTL_SYNCDBMAP = Me
	End Sub
	
	Private Sub detach_CTL_SYNCDBMAP_SESSION(ByVal entity As CTL_SYNCDBMAP_SESSION)
		Me.SendPropertyChanging
		entity.CTL_SYNCDBMAP = Nothing
	End Sub
	
	Private Sub attach_CTL_SYNCDBMAPINFO_HISTORY(ByVal entity As CTL_SYNCDBMAPINFO_HISTORY)
		Me.SendPropertyChanging
		entity.CTL_SYNCDBMAP = Me
	End Sub
	
	Private Sub detach_CTL_SYNCDBMAPINFO_HISTORY(ByVal entity As CTL_SYNCDBMAPINFO_HISTORY)
		Me.SendPropertyChanging
		entity.CTL_SYNCDBMAP = Nothing
	End Sub
	
	Private Sub attach_CTL_SYNCROW_EXCEPTION(ByVal entity As CTL_SYNCROW_EXCEPTION)
		Me.SendPropertyChanging
		entity.CTL_SYNCDBMAP = Me
	End Sub
	
	Private Sub detach_CTL_SYNCROW_EXCEPTION(ByVal entity As CTL_SYNCROW_EXCEPTION)
		Me.SendPropertyChanging
		entity.CTL_SYNCDBMAP = Nothing
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_SYNCDBMAP_ROWCOMPLETED")>  _
Partial Public Class CTL_SYNCDBMAP_ROWCOMPLETED
	
	Private _SYNCDBMAPID As Short
	
	Private _TABLELUID As Short
	
	Private _ROWID1 As System.Guid
	
	Private _ROWID2 As Global.System.Nullable(Of System.Guid)
	
	Private _ROWID3 As Global.System.Nullable(Of System.Guid)
	
	Private _STATUS As String
	
	Private _ACTIONCODE As String
	
	#Region "Extensibility Method Definitions"
	#End Region
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPID", DbType:="SmallInt NOT NULL")>  _
	Public Property SYNCDBMAPID() As Short
		Get
			Return Me._SYNCDBMAPID
		End Get
		Set
			If ((Me._SYNCDBMAPID = Value)  _
						= false) Then
				Me._SYNCDBMAPID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLELUID", DbType:="SmallInt NOT NULL")>  _
	Public Property TABLELUID() As Short
		Get
			Return Me._TABLELUID
		End Get
		Set
			If ((Me._TABLELUID = Value)  _
						= false) Then
				Me._TABLELUID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID1", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property ROWID1() As System.Guid
		Get
			Return Me._ROWID1
		End Get
		Set
			If ((Me._ROWID1 = Value)  _
						= false) Then
				Me._ROWID1 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID2", DbType:="UniqueIdentifier")>  _
	Public Property ROWID2() As Global.System.Nullable(Of System.Guid)
		Get
			Return Me._ROWID2
		End Get
		Set
			If (Me._ROWID2.Equals(Value) = false) Then
				Me._ROWID2 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID3", DbType:="UniqueIdentifier")>  _
	Public Property ROWID3() As Global.System.Nullable(Of System.Guid)
		Get
			Return Me._ROWID3
		End Get
		Set
			If (Me._ROWID3.Equals(Value) = false) Then
				Me._ROWID3 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUS", DbType:="Char(1) NOT NULL", CanBeNull:=false)>  _
	Public Property STATUS() As String
		Get
			Return Me._STATUS
		End Get
		Set
			If (String.Equals(Me._STATUS, Value) = false) Then
				Me._STATUS = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIONCODE", DbType:="Char(2) NOT NULL", CanBeNull:=false)>  _
	Public Property ACTIONCODE() As String
		Get
			Return Me._ACTIONCODE
		End Get
		Set
			If (String.Equals(Me._ACTIONCODE, Value) = false) Then
				Me._ACTIONCODE = value
			End If
		End Set
	End Property
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_SYNCDBMAP_ROWDATA")>  _
Partial Public Class CTL_SYNCDBMAP_ROWDATA
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _SYNCDBMAPID As Short
	
	Private _ORDINAL As Integer
	
	Private _SYNCROWID As Global.System.Nullable(Of Integer)
	
	Private _STATUS As String
	
	Private _ACTIONCODE As String
	
	Private _ACTIONDATE As Date
	
	Private _TABLELUID As Global.System.Nullable(Of Short)
	
	Private _ROWID1 As Global.System.Nullable(Of System.Guid)
	
	Private _ROWID2 As Global.System.Nullable(Of System.Guid)
	
	Private _ROWID3 As Global.System.Nullable(Of System.Guid)
	
	#Region "Extensibility Method Definitions"
	#End Region
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPID", DbType:="SmallInt NOT NULL", IsPrimaryKey:=true)>  _
	Public Property SYNCDBMAPID() As Short
		Get
			Return Me._SYNCDBMAPID
		End Get
		Set
			If ((Me._SYNCDBMAPID = Value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._SYNCDBMAPID = value
				Me.SendPropertyChanged("SYNCDBMAPID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORDINAL", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property ORDINAL() As Integer
		Get
			Return Me._ORDINAL
		End Get
		Set
			If ((Me._ORDINAL = Value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ORDINAL = value
				Me.SendPropertyChanged("ORDINAL")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWID", DbType:="Int")>  _
	Public Property SYNCROWID() As Global.System.Nullable(Of Integer)
		Get
			Return Me._SYNCROWID
		End Get
		Set
			If (Me._SYNCROWID.Equals(Value) = false) Then
				Me.SendPropertyChanging
				Me._SYNCROWID = value
				Me.SendPropertyChanged("SYNCROWID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUS", DbType:="Char(1) NOT NULL", CanBeNull:=false)>  _
	Public Property STATUS() As String
		Get
			Return Me._STATUS
		End Get
		Set
			If (String.Equals(Me._STATUS, Value) = false) Then
				Me.SendPropertyChanging
				Me._STATUS = value
				Me.SendPropertyChanged("STATUS")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIONCODE", DbType:="Char(2) NOT NULL", CanBeNull:=false)>  _
	Public Property ACTIONCODE() As String
		Get
			Return Me._ACTIONCODE
		End Get
		Set
			If (String.Equals(Me._ACTIONCODE, Value) = false) Then
				Me.SendPropertyChanging
				Me._ACTIONCODE = value
				Me.SendPropertyChanged("ACTIONCODE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIONDATE", DbType:="DateTime NOT NULL")>  _
	Public Property ACTIONDATE() As Date
		Get
			Return Me._ACTIONDATE
		End Get
		Set
			If ((Me._ACTIONDATE = Value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ACTIONDATE = value
				Me.SendPropertyChanged("ACTIONDATE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLELUID", DbType:="SmallInt")>  _
	Public Property TABLELUID() As Global.System.Nullable(Of Short)
		Get
			Return Me._TABLELUID
		End Get
		Set
			If (Me._TABLELUID.Equals(Value) = false) Then
				Me.SendPropertyChanging
				Me._TABLELUID = value
				Me.SendPropertyChanged("TABLELUID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID1", DbType:="UniqueIdentifier")>  _
	Public Property ROWID1() As Global.System.Nullable(Of System.Guid)
		Get
			Return Me._ROWID1
		End Get
		Set
			If (Me._ROWID1.Equals(Value) = false) Then
				Me.SendPropertyChanging
				Me._ROWID1 = value
				Me.SendPropertyChanged("ROWID1")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID2", DbType:="UniqueIdentifier")>  _
	Public Property ROWID2() As Global.System.Nullable(Of System.Guid)
		Get
			Return Me._ROWID2
		End Get
		Set
			If (Me._ROWID2.Equals(Value) = false) Then
				Me.SendPropertyChanging
				Me._ROWID2 = value
				Me.SendPropertyChanged("ROWID2")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID3", DbType:="UniqueIdentifier")>  _
	Public Property ROWID3() As Global.System.Nullable(Of System.Guid)
		Get
			Return Me._ROWID3
		End Get
		Set
			If (Me._ROWID3.Equals(Value) = false) Then
				Me.SendPropertyChanging
				Me._ROWID3 = value
				Me.SendPropertyChanged("ROWID3")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
