<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_ACCESSOR_DELEGATE")>  _
Public Class TBL_ACCESSOR_DELEGATE
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _ACCESSORID As System.Guid
	
	Private _GRANTTOACCESSORID As System.Guid
	
	Private _CALENDARLEVEL As Byte
	
	Private _ROWSOURCE As String
	
	Private _CREATEUSERID As System.Guid
	
	Private _CREATEDATE As Date
	
	Private _EDITUSERID As System.Nullable(Of System.Guid)
	
	Private _EDITDATE As System.Nullable(Of Date)
	
	Private _TBL_ACCESSOR As System.Data.Linq.EntityRef(Of TBL_ACCESSOR)
	
	Private _GRANTTOACCESSOR As System.Data.Linq.EntityRef(Of TBL_ACCESSOR)
	
	Public Sub New()
		MyBase.New
		Me._TBL_ACCESSOR = CType(Nothing, System.Data.Linq.EntityRef(Of TBL_ACCESSOR))
		Me._GRANTTOACCESSOR = CType(Nothing, System.Data.Linq.EntityRef(Of TBL_ACCESSOR))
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GRANTTOACCESSORID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property GRANTTOACCESSORID() As System.Guid
		Get
			Return Me._GRANTTOACCESSORID
		End Get
		Set
			If ((Me._GRANTTOACCESSORID = value)  _
						= false) Then
				If Me._GRANTTOACCESSOR.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._GRANTTOACCESSORID = value
				Me.SendPropertyChanged("GRANTTOACCESSORID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CALENDARLEVEL", DbType:="TinyInt NOT NULL")>  _
	Public Property CALENDARLEVEL() As Byte
		Get
			Return Me._CALENDARLEVEL
		End Get
		Set
			If ((Me._CALENDARLEVEL = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._CALENDARLEVEL = value
				Me.SendPropertyChanged("CALENDARLEVEL")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWSOURCE", DbType:="Char(1) NOT NULL", CanBeNull:=false)>  _
	Public Property ROWSOURCE() As String
		Get
			Return Me._ROWSOURCE
		End Get
		Set
			If (String.Equals(Me._ROWSOURCE, value) = false) Then
				Me.SendPropertyChanging
				Me._ROWSOURCE = value
				Me.SendPropertyChanged("ROWSOURCE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property CREATEUSERID() As System.Guid
		Get
			Return Me._CREATEUSERID
		End Get
		Set
			If ((Me._CREATEUSERID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._CREATEUSERID = value
				Me.SendPropertyChanged("CREATEUSERID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEDATE", DbType:="DateTime NOT NULL")>  _
	Public Property CREATEDATE() As Date
		Get
			Return Me._CREATEDATE
		End Get
		Set
			If ((Me._CREATEDATE = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._CREATEDATE = value
				Me.SendPropertyChanged("CREATEDATE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
	Public Property EDITUSERID() As System.Nullable(Of System.Guid)
		Get
			Return Me._EDITUSERID
		End Get
		Set
			If (Me._EDITUSERID.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._EDITUSERID = value
				Me.SendPropertyChanged("EDITUSERID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITDATE", DbType:="DateTime")>  _
	Public Property EDITDATE() As System.Nullable(Of Date)
		Get
			Return Me._EDITDATE
		End Get
		Set
			If (Me._EDITDATE.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._EDITDATE = value
				Me.SendPropertyChanged("EDITDATE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACCESSOR_DELEGATE_ACCESSORID_FK", Storage:="_TBL_ACCESSOR", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", IsForeignKey:=true, DeleteOnNull:=true)>  _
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
					previousValue.TBL_ACCESSOR_DELEGATE.Remove(Me)
				End If
				Me._TBL_ACCESSOR.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.TBL_ACCESSOR_DELEGATE.Add(Me)
					Me._ACCESSORID = value.ACCESSORID
				Else
					Me._ACCESSORID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_ACCESSOR")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACCESSOR_DELEGATE_GRANTTOACCESSORID_FK", Storage:="_GRANTTOACCESSOR", ThisKey:="GRANTTOACCESSORID", OtherKey:="ACCESSORID", IsForeignKey:=true)>  _
	Public Property GRANTTOACCESSOR() As TBL_ACCESSOR
		Get
			Return Me._GRANTTOACCESSOR.Entity
		End Get
		Set
			Dim previousValue As TBL_ACCESSOR = Me._GRANTTOACCESSOR.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._GRANTTOACCESSOR.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._GRANTTOACCESSOR.Entity = Nothing
					previousValue.ACCESSOR_DELEGATE_GRANTTOACCESSORID_FK.Remove(Me)
				End If
				Me._GRANTTOACCESSOR.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.ACCESSOR_DELEGATE_GRANTTOACCESSORID_FK.Add(Me)
					Me._GRANTTOACCESSORID = value.ACCESSORID
				Else
					Me._GRANTTOACCESSORID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("GRANTTOACCESSOR")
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
