Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping




<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_OLEDBVIEW_OLEDBFUNCTION")>  _
   Partial Public Class CTL_OLEDBVIEW_OLEDBFUNCTION
	Inherits Object
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _VIEWNAME As String
	
	Private _FUNCTIONID As Integer
	
	Private _ISPRIMARYFUNCTION As Boolean
	
	Private _CTL_OLEDBFUNCTION As EntityRef(Of CTL_OLEDBFUNCTION)
	
	Private _CTL_OLEDBVIEW As EntityRef(Of CTL_OLEDBVIEW)
	
	Public Sub New()
		MyBase.New
		Me._CTL_OLEDBFUNCTION = CType(Nothing,EntityRef(Of CTL_OLEDBFUNCTION))
		Me._CTL_OLEDBVIEW = CType(Nothing,EntityRef(Of CTL_OLEDBVIEW))
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VIEWNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
	Public Property VIEWNAME() As String
		Get
			Return Me._VIEWNAME
		End Get
		Set
			If (String.Equals(Me._VIEWNAME, value) = false) Then
				If (Me._CTL_OLEDBVIEW.HasLoadedOrAssignedValue = true) Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._VIEWNAME = value
				Me.SendPropertyChanged("VIEWNAME")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FUNCTIONID", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property FUNCTIONID() As Integer
		Get
			Return Me._FUNCTIONID
		End Get
		Set
			If ((Me._FUNCTIONID = value)  _
						= false) Then
				If (Me._CTL_OLEDBFUNCTION.HasLoadedOrAssignedValue = true) Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._FUNCTIONID = value
				Me.SendPropertyChanged("FUNCTIONID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISPRIMARYFUNCTION", DbType:="Bit NOT NULL")>  _
	Public Property ISPRIMARYFUNCTION() As Boolean
		Get
			Return Me._ISPRIMARYFUNCTION
		End Get
		Set
			If ((Me._ISPRIMARYFUNCTION = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ISPRIMARYFUNCTION = value
				Me.SendPropertyChanged("ISPRIMARYFUNCTION")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="OLEDBVIEW_OLEDBFUNCTION_FUNCTIONID_FK", Storage:="_CTL_OLEDBFUNCTION", ThisKey:="FUNCTIONID", OtherKey:="FUNCTIONID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property CTL_OLEDBFUNCTION() As CTL_OLEDBFUNCTION
		Get
			Return Me._CTL_OLEDBFUNCTION.Entity
		End Get
		Set
			Dim previousValue As CTL_OLEDBFUNCTION = Me._CTL_OLEDBFUNCTION.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._CTL_OLEDBFUNCTION.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._CTL_OLEDBFUNCTION.Entity = Nothing
					previousValue.CTL_OLEDBVIEW_OLEDBFUNCTION.Remove(Me)
				End If
				Me._CTL_OLEDBFUNCTION.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.CTL_OLEDBVIEW_OLEDBFUNCTION.Add(Me)
					Me._FUNCTIONID = value.FUNCTIONID
				Else
					Me._FUNCTIONID = CType(Nothing,Integer)
				End If
				Me.SendPropertyChanged("CTL_OLEDBFUNCTION")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="OLEDBVIEW_OLEDBFUNCTION_VIEWNAME_FK", Storage:="_CTL_OLEDBVIEW", ThisKey:="VIEWNAME", OtherKey:="VIEWNAME", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property CTL_OLEDBVIEW() As CTL_OLEDBVIEW
		Get
			Return Me._CTL_OLEDBVIEW.Entity
		End Get
		Set
			Dim previousValue As CTL_OLEDBVIEW = Me._CTL_OLEDBVIEW.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._CTL_OLEDBVIEW.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._CTL_OLEDBVIEW.Entity = Nothing
					previousValue.CTL_OLEDBVIEW_OLEDBFUNCTION.Remove(Me)
				End If
				Me._CTL_OLEDBVIEW.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.CTL_OLEDBVIEW_OLEDBFUNCTION.Add(Me)
					Me._VIEWNAME = value.VIEWNAME
				Else
					Me._VIEWNAME = CType(Nothing,String)
				End If
				Me.SendPropertyChanged("CTL_OLEDBVIEW")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing) _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If ((Not (Me.PropertyChangedEvent) Is Nothing) _
					= true) Then
			RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_OLEDBVIEW_PROVIDERVIEW")>  _
   Partial Public Class CTL_OLEDBVIEW_PROVIDERVIEW
	Inherits Object
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _VIEWNAME As String
	
	Private _PROVIDER_VIEWNAME As String
	
	Private _CTL_PROVIDERVIEW As EntityRef(Of CTL_PROVIDERVIEW)
	
	Private _CTL_OLEDBVIEW As EntityRef(Of CTL_OLEDBVIEW)
	
	Public Sub New()
		MyBase.New
		Me._CTL_PROVIDERVIEW = CType(Nothing,EntityRef(Of CTL_PROVIDERVIEW))
		Me._CTL_OLEDBVIEW = CType(Nothing,EntityRef(Of CTL_OLEDBVIEW))
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VIEWNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
	Public Property VIEWNAME() As String
		Get
			Return Me._VIEWNAME
		End Get
		Set
			If (String.Equals(Me._VIEWNAME, value) = false) Then
				If (Me._CTL_OLEDBVIEW.HasLoadedOrAssignedValue = true) Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._VIEWNAME = value
				Me.SendPropertyChanged("VIEWNAME")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PROVIDER_VIEWNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
	Public Property PROVIDER_VIEWNAME() As String
		Get
			Return Me._PROVIDER_VIEWNAME
		End Get
		Set
			If (String.Equals(Me._PROVIDER_VIEWNAME, value) = false) Then
				If (Me._CTL_PROVIDERVIEW.HasLoadedOrAssignedValue = true) Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._PROVIDER_VIEWNAME = value
				Me.SendPropertyChanged("PROVIDER_VIEWNAME")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="OLEDBVIEW_PROVIDERVIEW_PROVIDER_VIEWNAME_FK", Storage:="_CTL_PROVIDERVIEW", ThisKey:="PROVIDER_VIEWNAME", OtherKey:="PROVIDER_VIEWNAME", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property CTL_PROVIDERVIEW() As CTL_PROVIDERVIEW
		Get
			Return Me._CTL_PROVIDERVIEW.Entity
		End Get
		Set
			Dim previousValue As CTL_PROVIDERVIEW = Me._CTL_PROVIDERVIEW.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._CTL_PROVIDERVIEW.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._CTL_PROVIDERVIEW.Entity = Nothing
					previousValue.CTL_OLEDBVIEW_PROVIDERVIEW.Remove(Me)
				End If
				Me._CTL_PROVIDERVIEW.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.CTL_OLEDBVIEW_PROVIDERVIEW.Add(Me)
					Me._PROVIDER_VIEWNAME = value.PROVIDER_VIEWNAME
				Else
					Me._PROVIDER_VIEWNAME = CType(Nothing,String)
				End If
				Me.SendPropertyChanged("CTL_PROVIDERVIEW")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="OLEDBVIEW_PROVIDERVIEW_VIEWNAME_FK", Storage:="_CTL_OLEDBVIEW", ThisKey:="VIEWNAME", OtherKey:="VIEWNAME", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property CTL_OLEDBVIEW() As CTL_OLEDBVIEW
		Get
			Return Me._CTL_OLEDBVIEW.Entity
		End Get
		Set
			Dim previousValue As CTL_OLEDBVIEW = Me._CTL_OLEDBVIEW.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._CTL_OLEDBVIEW.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._CTL_OLEDBVIEW.Entity = Nothing
					previousValue.CTL_OLEDBVIEW_PROVIDERVIEW.Remove(Me)
				End If
				Me._CTL_OLEDBVIEW.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.CTL_OLEDBVIEW_PROVIDERVIEW.Add(Me)
					Me._VIEWNAME = value.VIEWNAME
				Else
					Me._VIEWNAME = CType(Nothing,String)
				End If
				Me.SendPropertyChanged("CTL_OLEDBVIEW")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing) _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If ((Not (Me.PropertyChangedEvent) Is Nothing) _
					= true) Then
			RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_PROVIDERVIEW")>  _
   Partial Public Class CTL_PROVIDERVIEW
	Inherits Object
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _PROVIDER_VIEWNAME As String
	
	Private _DISPLAYNAME As String
	
	Private _DESCRIPTION As String
	
	Private _CTL_OLEDBVIEW_PROVIDERVIEW As EntitySet(Of CTL_OLEDBVIEW_PROVIDERVIEW)
	
	Public Sub New()
		MyBase.New
		Me._CTL_OLEDBVIEW_PROVIDERVIEW = New EntitySet(Of CTL_OLEDBVIEW_PROVIDERVIEW)(AddressOf Me.attach_CTL_OLEDBVIEW_PROVIDERVIEW, AddressOf Me.detach_CTL_OLEDBVIEW_PROVIDERVIEW)
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PROVIDER_VIEWNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
	Public Property PROVIDER_VIEWNAME() As String
		Get
			Return Me._PROVIDER_VIEWNAME
		End Get
		Set
			If (String.Equals(Me._PROVIDER_VIEWNAME, value) = false) Then
				Me.SendPropertyChanging
				Me._PROVIDER_VIEWNAME = value
				Me.SendPropertyChanged("PROVIDER_VIEWNAME")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DISPLAYNAME", DbType:="NVarChar(64)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(1024)")>  _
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
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="OLEDBVIEW_PROVIDERVIEW_PROVIDER_VIEWNAME_FK", Storage:="_CTL_OLEDBVIEW_PROVIDERVIEW", ThisKey:="PROVIDER_VIEWNAME", OtherKey:="PROVIDER_VIEWNAME", DeleteRule:="CASCADE")>  _
	Public Property CTL_OLEDBVIEW_PROVIDERVIEW() As EntitySet(Of CTL_OLEDBVIEW_PROVIDERVIEW)
		Get
			Return Me._CTL_OLEDBVIEW_PROVIDERVIEW
		End Get
		Set
			Me._CTL_OLEDBVIEW_PROVIDERVIEW.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing) _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If ((Not (Me.PropertyChangedEvent) Is Nothing) _
					= true) Then
			RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_CTL_OLEDBVIEW_PROVIDERVIEW(ByVal entity As CTL_OLEDBVIEW_PROVIDERVIEW)
		Me.SendPropertyChanging
		entity.CTL_PROVIDERVIEW = Me
	End Sub
	
	Private Sub detach_CTL_OLEDBVIEW_PROVIDERVIEW(ByVal entity As CTL_OLEDBVIEW_PROVIDERVIEW)
		Me.SendPropertyChanging
		entity.CTL_PROVIDERVIEW = Nothing
	End Sub
End Class
