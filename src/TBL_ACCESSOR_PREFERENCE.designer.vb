<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_ACCESSOR_PREFERENCE")>  _
Public Class TBL_ACCESSOR_PREFERENCE
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _ACCESSORID As System.Guid
	
	Private _PREFERENCEID As System.Guid
	
	Private _OBJECTBINARYVALUE As System.Data.Linq.Binary
	
	Private _OBJECTSTRINGVALUE As String
	
	Private _TBL_ACCESSOR As System.Data.Linq.EntityRef(Of TBL_ACCESSOR)
	
	Private _TBL_PREFERENCE As System.Data.Linq.EntityRef(Of TBL_PREFERENCE)
	
	Public Sub New()
		MyBase.New
		Me._TBL_ACCESSOR = CType(Nothing, System.Data.Linq.EntityRef(Of TBL_ACCESSOR))
		Me._TBL_PREFERENCE = CType(Nothing, System.Data.Linq.EntityRef(Of TBL_PREFERENCE))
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PREFERENCEID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property PREFERENCEID() As System.Guid
		Get
			Return Me._PREFERENCEID
		End Get
		Set
			If ((Me._PREFERENCEID = value)  _
						= false) Then
				If Me._TBL_PREFERENCE.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._PREFERENCEID = value
				Me.SendPropertyChanged("PREFERENCEID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBJECTBINARYVALUE", DbType:="VarBinary(6000)", CanBeNull:=true)>  _
	Public Property OBJECTBINARYVALUE() As System.Data.Linq.Binary
		Get
			Return Me._OBJECTBINARYVALUE
		End Get
		Set
			If (Object.Equals(Me._OBJECTBINARYVALUE, value) = false) Then
				Me.SendPropertyChanging
				Me._OBJECTBINARYVALUE = value
				Me.SendPropertyChanged("OBJECTBINARYVALUE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OBJECTSTRINGVALUE", DbType:="NVarChar(256) NOT NULL", CanBeNull:=false)>  _
	Public Property OBJECTSTRINGVALUE() As String
		Get
			Return Me._OBJECTSTRINGVALUE
		End Get
		Set
			If (String.Equals(Me._OBJECTSTRINGVALUE, value) = false) Then
				Me.SendPropertyChanging
				Me._OBJECTSTRINGVALUE = value
				Me.SendPropertyChanged("OBJECTSTRINGVALUE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACCESSOR_PREFERENCE_ACCESSORID_FK", Storage:="_TBL_ACCESSOR", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", IsForeignKey:=true, DeleteOnNull:=true)>  _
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
					previousValue.TBL_ACCESSOR_PREFERENCE.Remove(Me)
				End If
				Me._TBL_ACCESSOR.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.TBL_ACCESSOR_PREFERENCE.Add(Me)
					Me._ACCESSORID = value.ACCESSORID
				Else
					Me._ACCESSORID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_ACCESSOR")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACCESSOR_PREFERENCE_PREFERENCEID_FK", Storage:="_TBL_PREFERENCE", ThisKey:="PREFERENCEID", OtherKey:="PREFERENCEID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_PREFERENCE() As TBL_PREFERENCE
		Get
			Return Me._TBL_PREFERENCE.Entity
		End Get
		Set
			Dim previousValue As TBL_PREFERENCE = Me._TBL_PREFERENCE.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_PREFERENCE.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._TBL_PREFERENCE.Entity = Nothing
					previousValue.TBL_ACCESSOR_PREFERENCE.Remove(Me)
				End If
				Me._TBL_PREFERENCE.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.TBL_ACCESSOR_PREFERENCE.Add(Me)
					Me._PREFERENCEID = value.PREFERENCEID
				Else
					Me._PREFERENCEID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_PREFERENCE")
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
