<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_ACTIVITYTYPE")>  _
Public Class TBL_ACTIVITYTYPE
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _ACTIVITYTYPEGUID As System.Guid
	
	Private _ACTIVITYTYPEID As Short
	
	Private _NAME As String
	
	Private _DESCRIPTION As String
	
	Private _ISACTIVE As Boolean
	
	Private _ISCUSTOM As Boolean
	
	Private _REGARDING_PICKLISTID As System.Guid
	
	Private _TYPEIMAGE As System.Data.Linq.Binary
	
	Private _CREATEUSERID As System.Guid
	
	Private _CREATEDATE As Date
	
	Private _EDITUSERID As System.Nullable(Of System.Guid)
	
	Private _EDITDATE As System.Nullable(Of Date)
	
	Private _CTL_ABL_ACTIVITY As System.Data.Linq.EntitySet(Of CTL_ABL_ACTIVITY)
	
	Private _TBL_ACTIVITY As System.Data.Linq.EntitySet(Of TBL_ACTIVITY)
	
	Private _TBL_ACTIVITYSERIESITEM As System.Data.Linq.EntitySet(Of TBL_ACTIVITYSERIESITEM)
	
	Private _TBL_PICKLIST As System.Data.Linq.EntityRef(Of TBL_PICKLIST)
	
	Private _TBL_HISTORYTYPE As System.Data.Linq.EntitySet(Of TBL_HISTORYTYPE)
	
	<Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	<Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Public Sub New()
		MyBase.New
		Me._CTL_ABL_ACTIVITY = New System.Data.Linq.EntitySet(Of CTL_ABL_ACTIVITY)(AddressOf Me.attach_CTL_ABL_ACTIVITY, AddressOf Me.detach_CTL_ABL_ACTIVITY)
		Me._TBL_ACTIVITY = New System.Data.Linq.EntitySet(Of TBL_ACTIVITY)(AddressOf Me.attach_TBL_ACTIVITY, AddressOf Me.detach_TBL_ACTIVITY)
		Me._TBL_ACTIVITYSERIESITEM = New System.Data.Linq.EntitySet(Of TBL_ACTIVITYSERIESITEM)(AddressOf Me.attach_TBL_ACTIVITYSERIESITEM, AddressOf Me.detach_TBL_ACTIVITYSERIESITEM)
		Me._TBL_PICKLIST = CType(Nothing,System.Data.Linq.EntityRef(Of TBL_PICKLIST))
		Me._TBL_HISTORYTYPE = New System.Data.Linq.EntitySet(Of TBL_HISTORYTYPE)(AddressOf Me.attach_TBL_HISTORYTYPE, AddressOf Me.detach_TBL_HISTORYTYPE)
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYTYPEGUID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property ACTIVITYTYPEGUID() As System.Guid
		Get
			Return Me._ACTIVITYTYPEGUID
		End Get
		Set
			If ((Me._ACTIVITYTYPEGUID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ACTIVITYTYPEGUID = value
				Me.SendPropertyChanged("ACTIVITYTYPEGUID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYTYPEID", DbType:="SmallInt NOT NULL")>  _
	Public Property ACTIVITYTYPEID() As Short
		Get
			Return Me._ACTIVITYTYPEID
		End Get
		Set
			If ((Me._ACTIVITYTYPEID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ACTIVITYTYPEID = value
				Me.SendPropertyChanged("ACTIVITYTYPEID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISACTIVE", DbType:="Bit NOT NULL")>  _
	Public Property ISACTIVE() As Boolean
		Get
			Return Me._ISACTIVE
		End Get
		Set
			If ((Me._ISACTIVE = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ISACTIVE = value
				Me.SendPropertyChanged("ISACTIVE")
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REGARDING_PICKLISTID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property REGARDING_PICKLISTID() As System.Guid
		Get
			Return Me._REGARDING_PICKLISTID
		End Get
		Set
			If ((Me._REGARDING_PICKLISTID = value)  _
						= false) Then
				If Me._TBL_PICKLIST.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._REGARDING_PICKLISTID = value
				Me.SendPropertyChanged("REGARDING_PICKLISTID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPEIMAGE", DbType:="VarBinary(MAX)", CanBeNull:=true, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property TYPEIMAGE() As System.Data.Linq.Binary
		Get
			Return Me._TYPEIMAGE
		End Get
		Set
			If (Object.Equals(Me._TYPEIMAGE, value) = false) Then
				Me.SendPropertyChanging
				Me._TYPEIMAGE = value
				Me.SendPropertyChanged("TYPEIMAGE")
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
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_ACTIVITY_ACTIVITYTYPEID_FK", Storage:="_CTL_ABL_ACTIVITY", ThisKey:="ACTIVITYTYPEID", OtherKey:="ACTIVITYTYPEID", DeleteRule:="NO ACTION")>  _
	Public Property CTL_ABL_ACTIVITY() As System.Data.Linq.EntitySet(Of CTL_ABL_ACTIVITY)
		Get
			Return Me._CTL_ABL_ACTIVITY
		End Get
		Set
			Me._CTL_ABL_ACTIVITY.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACTIVITY_ACTIVITYTYPEID_FK", Storage:="_TBL_ACTIVITY", ThisKey:="ACTIVITYTYPEID", OtherKey:="ACTIVITYTYPEID", DeleteRule:="NO ACTION")>  _
	Public Property TBL_ACTIVITY() As System.Data.Linq.EntitySet(Of TBL_ACTIVITY)
		Get
			Return Me._TBL_ACTIVITY
		End Get
		Set
			Me._TBL_ACTIVITY.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACTIVITYSERIESITEM_ACTIVITYTYPEID_FK", Storage:="_TBL_ACTIVITYSERIESITEM", ThisKey:="ACTIVITYTYPEID", OtherKey:="ACTIVITYTYPEID", DeleteRule:="NO ACTION")>  _
	Public Property TBL_ACTIVITYSERIESITEM() As System.Data.Linq.EntitySet(Of TBL_ACTIVITYSERIESITEM)
		Get
			Return Me._TBL_ACTIVITYSERIESITEM
		End Get
		Set
			Me._TBL_ACTIVITYSERIESITEM.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ACTIVITYTYPE_REGARDING_PICKLISTID_FK", Storage:="_TBL_PICKLIST", ThisKey:="REGARDING_PICKLISTID", OtherKey:="PICKLISTID", IsForeignKey:=true)>  _
	Public Property TBL_PICKLIST() As TBL_PICKLIST
		Get
			Return Me._TBL_PICKLIST.Entity
		End Get
		Set
			Dim previousValue As TBL_PICKLIST = Me._TBL_PICKLIST.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_PICKLIST.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._TBL_PICKLIST.Entity = Nothing
					previousValue.TBL_ACTIVITYTYPE.Remove(Me)
				End If
				Me._TBL_PICKLIST.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.TBL_ACTIVITYTYPE.Add(Me)
					Me._REGARDING_PICKLISTID = value.PICKLISTID
				Else
					Me._REGARDING_PICKLISTID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_PICKLIST")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="HISTORYTYPE_ACTIVITYTYPEID_FK", Storage:="_TBL_HISTORYTYPE", ThisKey:="ACTIVITYTYPEID", OtherKey:="ACTIVITYTYPEID", DeleteRule:="CASCADE")>  _
	Public Property TBL_HISTORYTYPE() As System.Data.Linq.EntitySet(Of TBL_HISTORYTYPE)
		Get
			Return Me._TBL_HISTORYTYPE
		End Get
		Set
			Me._TBL_HISTORYTYPE.Assign(value)
		End Set
	End Property
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_CTL_ABL_ACTIVITY(ByVal entity As CTL_ABL_ACTIVITY)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITYTYPE = Me
	End Sub
	
	Private Sub detach_CTL_ABL_ACTIVITY(ByVal entity As CTL_ABL_ACTIVITY)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITYTYPE = Nothing
	End Sub
	
	Private Sub attach_TBL_ACTIVITY(ByVal entity As TBL_ACTIVITY)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITYTYPE = Me
	End Sub
	
	Private Sub detach_TBL_ACTIVITY(ByVal entity As TBL_ACTIVITY)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITYTYPE = Nothing
	End Sub
	
	Private Sub attach_TBL_ACTIVITYSERIESITEM(ByVal entity As TBL_ACTIVITYSERIESITEM)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITYTYPE = Me
	End Sub
	
	Private Sub detach_TBL_ACTIVITYSERIESITEM(ByVal entity As TBL_ACTIVITYSERIESITEM)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITYTYPE = Nothing
	End Sub
	
	Private Sub attach_TBL_HISTORYTYPE(ByVal entity As TBL_HISTORYTYPE)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITYTYPE = Me
	End Sub
	
	Private Sub detach_TBL_HISTORYTYPE(ByVal entity As TBL_HISTORYTYPE)
		Me.SendPropertyChanging
		entity.TBL_ACTIVITYTYPE = Nothing
	End Sub
	
End Class
