Option Strict On
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_SYNCDBMAPINFO_HISTORY")>  _
Public Class CTL_SYNCDBMAPINFO_HISTORY
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _SYNCDBMAPINFO_HISTORYID As Integer
	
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
	
	Private _RECV_ATTEMPTDATE As System.Nullable(Of Date)
	
	Private _RECV_SUCCESSDATE As System.Nullable(Of Date)
	
	Private _RECV_SESSIONID As System.Nullable(Of Integer)
	
	Private _RECV_RESULT As System.Nullable(Of Integer)
	
	Private _RECV_ADDSYNCROWID As System.Nullable(Of Integer)
	
	Private _RECV_DELSYNCROWID As System.Nullable(Of Integer)
	
	Private _RECV_UPDDATE As System.Nullable(Of Date)
	
	Private _LAST_COMPLETEDATE As System.Nullable(Of Date)
	
	Private _RECV_COMPLETEDATE As System.Nullable(Of Date)
	
	Private _CTL_SYNCDBMAP As EntityRef(Of CTL_SYNCDBMAP)
	
	<Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1033:InterfaceMethodsShouldBeCallableByChildTypes")>  _
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	<Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1033:InterfaceMethodsShouldBeCallableByChildTypes")>  _
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Public Sub New()
		MyBase.New
		Me._CTL_SYNCDBMAP = CType(Nothing,EntityRef(Of CTL_SYNCDBMAP))
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPINFO_HISTORYID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property SYNCDBMAPINFO_HISTORYID() As Integer
		Get
			Return Me._SYNCDBMAPINFO_HISTORYID
		End Get
		Set
			If ((Me._SYNCDBMAPINFO_HISTORYID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._SYNCDBMAPINFO_HISTORYID = value
				Me.SendPropertyChanged("SYNCDBMAPINFO_HISTORYID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPID", DbType:="SmallInt NOT NULL")>  _
	Public Property SYNCDBMAPID() As Short
		Get
			Return Me._SYNCDBMAPID
		End Get
		Set
			If ((Me._SYNCDBMAPID = value)  _
						= false) Then
				If Me._CTL_SYNCDBMAP.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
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
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCDBMAPINFO_HISTORY_SYNCDBMAPID_FK", Storage:="_CTL_SYNCDBMAP", ThisKey:="SYNCDBMAPID", OtherKey:="SYNCDBMAPID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property CTL_SYNCDBMAP() As CTL_SYNCDBMAP
		Get
			Return Me._CTL_SYNCDBMAP.Entity
		End Get
		Set
			Dim previousValue As CTL_SYNCDBMAP = Me._CTL_SYNCDBMAP.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._CTL_SYNCDBMAP.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._CTL_SYNCDBMAP.Entity = Nothing
					previousValue.CTL_SYNCDBMAPINFO_HISTORY.Remove(Me)
				End If
				Me._CTL_SYNCDBMAP.Entity = value
				If (Not (value) Is Nothing) Then
					value.CTL_SYNCDBMAPINFO_HISTORY.Add(Me)
					Me._SYNCDBMAPID = value.SYNCDBMAPID
				Else
					Me._SYNCDBMAPID = Nothing
				End If
				Me.SendPropertyChanged("CTL_SYNCDBMAP")
			End If
		End Set
	End Property
	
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

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_SYNCROW_ADD")>  _
Public Class CTL_SYNCROW_ADD
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _SYNCROWID As Integer
	
	Private _TABLELUID As Short
	
	Private _ROWID1 As System.Guid
	
	Private _ROWID2 As System.Nullable(Of System.Guid)
	
	Private _ROWID3 As System.Nullable(Of System.Guid)
	
	Private _ORIGIN_SYNCDBID As Short
	
	Private _ACTIONDATE As Date
	
	Private _ACCESSORLUID As System.Nullable(Of Short)
	
	Private _CTL_SYNCACCESSOR As EntityRef(Of CTL_SYNCACCESSOR)
	
	Private _CTL_SYNCTABLE As EntityRef(Of CTL_SYNCTABLE)
	
	<Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1033:InterfaceMethodsShouldBeCallableByChildTypes")>  _
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	<Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1033:InterfaceMethodsShouldBeCallableByChildTypes")>  _
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Public Sub New()
		MyBase.New
		Me._CTL_SYNCACCESSOR = CType(Nothing,EntityRef(Of CTL_SYNCACCESSOR))
		Me._CTL_SYNCTABLE = CType(Nothing,EntityRef(Of CTL_SYNCTABLE))
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property SYNCROWID() As Integer
		Get
			Return Me._SYNCROWID
		End Get
		Set
			If ((Me._SYNCROWID = value)  _
						= false) Then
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
						= false) Then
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
						= false) Then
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGIN_SYNCDBID", DbType:="SmallInt NOT NULL")>  _
	Public Property ORIGIN_SYNCDBID() As Short
		Get
			Return Me._ORIGIN_SYNCDBID
		End Get
		Set
			If ((Me._ORIGIN_SYNCDBID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ORIGIN_SYNCDBID = value
				Me.SendPropertyChanged("ORIGIN_SYNCDBID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIONDATE", DbType:="DateTime NOT NULL")>  _
	Public Property ACTIONDATE() As Date
		Get
			Return Me._ACTIONDATE
		End Get
		Set
			If ((Me._ACTIONDATE = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ACTIONDATE = value
				Me.SendPropertyChanged("ACTIONDATE")
			End If
		End Set
	End Property
	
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
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCROW_ADD_ACCESSORLUID_FK", Storage:="_CTL_SYNCACCESSOR", ThisKey:="ACCESSORLUID", OtherKey:="ACCESSORLUID", IsForeignKey:=true)>  _
	Public Property CTL_SYNCACCESSOR() As CTL_SYNCACCESSOR
		Get
			Return Me._CTL_SYNCACCESSOR.Entity
		End Get
		Set
			Dim previousValue As CTL_SYNCACCESSOR = Me._CTL_SYNCACCESSOR.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._CTL_SYNCACCESSOR.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._CTL_SYNCACCESSOR.Entity = Nothing
					previousValue.CTL_SYNCROW_ADD.Remove(Me)
				End If
				Me._CTL_SYNCACCESSOR.Entity = value
				If (Not (value) Is Nothing) Then
					value.CTL_SYNCROW_ADD.Add(Me)
					Me._ACCESSORLUID = value.ACCESSORLUID
				Else
					Me._ACCESSORLUID = Nothing
				End If
				Me.SendPropertyChanged("CTL_SYNCACCESSOR")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCROW_ADD_TABLELUID_FK", Storage:="_CTL_SYNCTABLE", ThisKey:="TABLELUID", OtherKey:="TABLELUID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property CTL_SYNCTABLE() As CTL_SYNCTABLE
		Get
			Return Me._CTL_SYNCTABLE.Entity
		End Get
		Set
			Dim previousValue As CTL_SYNCTABLE = Me._CTL_SYNCTABLE.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._CTL_SYNCTABLE.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._CTL_SYNCTABLE.Entity = Nothing
					previousValue.CTL_SYNCROW_ADD.Remove(Me)
				End If
				Me._CTL_SYNCTABLE.Entity = value
				If (Not (value) Is Nothing) Then
					value.CTL_SYNCROW_ADD.Add(Me)
					Me._TABLELUID = value.TABLELUID
				Else
					Me._TABLELUID = Nothing
				End If
				Me.SendPropertyChanged("CTL_SYNCTABLE")
			End If
		End Set
	End Property
	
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
