<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_ACCESSOR_SETTING")>  _
Public Class TBL_ACCESSOR_SETTING
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _ACCESSORID As System.Guid
	
	Private _SETTINGID As System.Guid
	
	Private _SETTINGSTRINGVALUE As String
	
	Private _EDITUSERID As System.Guid
	
	Private _EDITDATE As Date
	
	Private _TBL_ACCESSOR As System.Data.Linq.EntityRef(Of TBL_ACCESSOR)
	
	Private _TBL_SETTING As System.Data.Linq.EntityRef(Of TBL_SETTING)
	
	Public Sub New()
		MyBase.New
		Me._TBL_ACCESSOR = CType(Nothing, System.Data.Linq.EntityRef(Of TBL_ACCESSOR))
		Me._TBL_SETTING = CType(Nothing, System.Data.Linq.EntityRef(Of TBL_SETTING))
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property ACCESSORID() As System.Guid
		Get
			Return Me._ACCESSORID
		End Get
		Set
			If ((Me._ACCESSORID = value)  _
						= false) Then
				If Me._TBL_ACCESSOR.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._ACCESSORID = value
				Me.SendPropertyChanged("ACCESSORID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SETTINGID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property SETTINGID() As System.Guid
		Get
			Return Me._SETTINGID
		End Get
		Set
			If ((Me._SETTINGID = value)  _
						= false) Then
				If Me._TBL_SETTING.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._SETTINGID = value
				Me.SendPropertyChanged("SETTINGID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SETTINGSTRINGVALUE", DbType:="NVarChar(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property SETTINGSTRINGVALUE() As String
		Get
			Return Me._SETTINGSTRINGVALUE
		End Get
		Set
			If (String.Equals(Me._SETTINGSTRINGVALUE, value) = false) Then
				Me.SendPropertyChanging
				Me._SETTINGSTRINGVALUE = value
				Me.SendPropertyChanged("SETTINGSTRINGVALUE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property EDITUSERID() As System.Guid
		Get
			Return Me._EDITUSERID
		End Get
		Set
			If ((Me._EDITUSERID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._EDITUSERID = value
				Me.SendPropertyChanged("EDITUSERID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITDATE", DbType:="DateTime NOT NULL")>  _
	Public Property EDITDATE() As Date
		Get
			Return Me._EDITDATE
		End Get
		Set
			If ((Me._EDITDATE = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._EDITDATE = value
				Me.SendPropertyChanged("EDITDATE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACCESSOR_SETTING_ACCESSORID_FK", Storage:="_TBL_ACCESSOR", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_ACCESSOR() As TBL_ACCESSOR
		Get
			Return Me._TBL_ACCESSOR.Entity
		End Get
		Set
			Dim previousValue As TBL_ACCESSOR = Me._TBL_ACCESSOR.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_ACCESSOR.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._TBL_ACCESSOR.Entity = Nothing
					previousValue.TBL_ACCESSOR_SETTING.Remove(Me)
				End If
				Me._TBL_ACCESSOR.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.TBL_ACCESSOR_SETTING.Add(Me)
					Me._ACCESSORID = value.ACCESSORID
				Else
					Me._ACCESSORID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_ACCESSOR")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACCESSOR_SETTING_SETTINGID_FK", Storage:="_TBL_SETTING", ThisKey:="SETTINGID", OtherKey:="SETTINGID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_SETTING() As TBL_SETTING
		Get
			Return Me._TBL_SETTING.Entity
		End Get
		Set
			Dim previousValue As TBL_SETTING = Me._TBL_SETTING.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_SETTING.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._TBL_SETTING.Entity = Nothing
					previousValue.TBL_ACCESSOR_SETTING.Remove(Me)
				End If
				Me._TBL_SETTING.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.TBL_ACCESSOR_SETTING.Add(Me)
					Me._SETTINGID = value.SETTINGID
				Else
					Me._SETTINGID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_SETTING")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging() 
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
		
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String) 
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
		
	End Sub
End Class
