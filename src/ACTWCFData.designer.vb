Option Strict On
Option Explicit On



<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_ABL_CONNECTOR_ENTITYSCHEMA")>  _
Partial Public Class CTL_ABL_CONNECTOR_ENTITYSCHEMA
	Implements Global.System.ComponentModel.INotifyPropertyChanging
	Implements Global.System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _CONNECTOR_ENTITYID As System.Guid
	
	Private _ENTITYID As System.Guid
	
	Private _ORDINAL As Byte
	
	Private _TABLENAME As String
	
	Private _COLUMNNAME As String
	
	Private _CTL_ABL_CONNECTOR_ENTITY As Global.System.Data.Linq.EntityRef(Of CTL_ABL_CONNECTOR_ENTITY)
	
	Private _TBL_SYSENTITY As Global.System.Data.Linq.EntityRef(Of TBL_SYSENTITY)
	
#Region "Extensibility Method Declarations"
	Partial Private Sub OnLoaded()
	End Sub
	Partial Private Sub OnValidate(ByVal action As Global.System.Data.Linq.ChangeAction)
	End Sub
	Partial Private Sub OnCreated()
	End Sub
	Partial Private Sub OnCONNECTOR_ENTITYIDChanging(ByVal value As System.Guid)
	End Sub
	Partial Private Sub OnCONNECTOR_ENTITYIDChanged()
	End Sub
	Partial Private Sub OnENTITYIDChanging(ByVal value As System.Guid)
	End Sub
	Partial Private Sub OnENTITYIDChanged()
	End Sub
	Partial Private Sub OnORDINALChanging(ByVal value As Byte)
	End Sub
	Partial Private Sub OnORDINALChanged()
	End Sub
	Partial Private Sub OnTABLENAMEChanging(ByVal value As String)
	End Sub
	Partial Private Sub OnTABLENAMEChanged()
	End Sub
	Partial Private Sub OnCOLUMNNAMEChanging(ByVal value As String)
	End Sub
	Partial Private Sub OnCOLUMNNAMEChanged()
	End Sub
#End Region
	
	Public Sub New()
		MyBase.New
		Me._CTL_ABL_CONNECTOR_ENTITY = CType(Nothing,Global.System.Data.Linq.EntityRef(Of CTL_ABL_CONNECTOR_ENTITY))
		Me._TBL_SYSENTITY = CType(Nothing,Global.System.Data.Linq.EntityRef(Of TBL_SYSENTITY))
		Me.OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONNECTOR_ENTITYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property CONNECTOR_ENTITYID() As System.Guid
		Get
			Return Me._CONNECTOR_ENTITYID
		End Get
		Set
			If ((Me._CONNECTOR_ENTITYID = value)  _
						= false) Then
				If Me._CTL_ABL_CONNECTOR_ENTITY.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.OnCONNECTOR_ENTITYIDChanging(value)
				Me.SendPropertyChanging
				Me._CONNECTOR_ENTITYID = value
				Me.SendPropertyChanged("CONNECTOR_ENTITYID")
				Me.OnCONNECTOR_ENTITYIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property ENTITYID() As System.Guid
		Get
			Return Me._ENTITYID
		End Get
		Set
			If ((Me._ENTITYID = value)  _
						= false) Then
				If Me._TBL_SYSENTITY.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.OnENTITYIDChanging(value)
				Me.SendPropertyChanging
				Me._ENTITYID = value
				Me.SendPropertyChanged("ENTITYID")
				Me.OnENTITYIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORDINAL", DbType:="TinyInt NOT NULL", IsPrimaryKey:=true)>  _
	Public Property ORDINAL() As Byte
		Get
			Return Me._ORDINAL
		End Get
		Set
			If ((Me._ORDINAL = value)  _
						= false) Then
				Me.OnORDINALChanging(value)
				Me.SendPropertyChanging
				Me._ORDINAL = value
				Me.SendPropertyChanged("ORDINAL")
				Me.OnORDINALChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLENAME", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property TABLENAME() As String
		Get
			Return Me._TABLENAME
		End Get
		Set
			If (String.Equals(Me._TABLENAME, value) = false) Then
				Me.OnTABLENAMEChanging(value)
				Me.SendPropertyChanging
				Me._TABLENAME = value
				Me.SendPropertyChanged("TABLENAME")
				Me.OnTABLENAMEChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property COLUMNNAME() As String
		Get
			Return Me._COLUMNNAME
		End Get
		Set
			If (String.Equals(Me._COLUMNNAME, value) = false) Then
				Me.OnCOLUMNNAMEChanging(value)
				Me.SendPropertyChanging
				Me._COLUMNNAME = value
				Me.SendPropertyChanged("COLUMNNAME")
				Me.OnCOLUMNNAMEChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_CONNECTOR_ENTITYSCHEMA_CONNECTOR_ENTITYID_FK", Storage:="_CTL_ABL_CONNECTOR_ENTITY", ThisKey:="CONNECTOR_ENTITYID", OtherKey:="CONNECTOR_ENTITYID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property CTL_ABL_CONNECTOR_ENTITY() As CTL_ABL_CONNECTOR_ENTITY
		Get
			Return Me._CTL_ABL_CONNECTOR_ENTITY.Entity
		End Get
		Set
			Dim previousValue As CTL_ABL_CONNECTOR_ENTITY = Me._CTL_ABL_CONNECTOR_ENTITY.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._CTL_ABL_CONNECTOR_ENTITY.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._CTL_ABL_CONNECTOR_ENTITY.Entity = Nothing
					previousValue.CTL_ABL_CONNECTOR_ENTITYSCHEMA.Remove(Me)
				End If
				Me._CTL_ABL_CONNECTOR_ENTITY.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.CTL_ABL_CONNECTOR_ENTITYSCHEMA.Add(Me)
					Me._CONNECTOR_ENTITYID = value.CONNECTOR_ENTITYID
				Else
					Me._CONNECTOR_ENTITYID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("CTL_ABL_CONNECTOR_ENTITY")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_CONNECTOR_ENTITYSCHEMA_ENTITYID_FK", Storage:="_TBL_SYSENTITY", ThisKey:="ENTITYID", OtherKey:="ENTITYID", IsForeignKey:=true, DeleteOnNull:=true)>  _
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
					previousValue.CTL_ABL_CONNECTOR_ENTITYSCHEMA.Remove(Me)
				End If
				Me._TBL_SYSENTITY.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.CTL_ABL_CONNECTOR_ENTITYSCHEMA.Add(Me)
					Me._ENTITYID = value.ENTITYID
				Else
					Me._ENTITYID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_SYSENTITY")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_ABL_CONNECTORTYPE")>  _
Partial Public Class CTL_ABL_CONNECTORTYPE
	Implements Global.System.ComponentModel.INotifyPropertyChanging
	Implements Global.System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _CONNECTORTYPEID As Integer
	
	Private _NAME As String
	
	Private _ISENTITYFIELDS As Boolean
	
	Private _CTL_ABL_CONNECTOR As Global.System.Data.Linq.EntitySet(Of CTL_ABL_CONNECTOR)
	
#Region "Extensibility Method Declarations"
	Partial Private Sub OnLoaded()
	End Sub
	Partial Private Sub OnValidate(ByVal action As Global.System.Data.Linq.ChangeAction)
	End Sub
	Partial Private Sub OnCreated()
	End Sub
	Partial Private Sub OnCONNECTORTYPEIDChanging(ByVal value As Integer)
	End Sub
	Partial Private Sub OnCONNECTORTYPEIDChanged()
	End Sub
	Partial Private Sub OnNAMEChanging(ByVal value As String)
	End Sub
	Partial Private Sub OnNAMEChanged()
	End Sub
	Partial Private Sub OnISENTITYFIELDSChanging(ByVal value As Boolean)
	End Sub
	Partial Private Sub OnISENTITYFIELDSChanged()
	End Sub
#End Region
	
	Public Sub New()
		MyBase.New
		Me._CTL_ABL_CONNECTOR = New Global.System.Data.Linq.EntitySet(Of CTL_ABL_CONNECTOR)(AddressOf Me.attach_CTL_ABL_CONNECTOR, AddressOf Me.detach_CTL_ABL_CONNECTOR)
		Me.OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONNECTORTYPEID", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property CONNECTORTYPEID() As Integer
		Get
			Return Me._CONNECTORTYPEID
		End Get
		Set
			If ((Me._CONNECTORTYPEID = value)  _
						= false) Then
				Me.OnCONNECTORTYPEIDChanging(value)
				Me.SendPropertyChanging
				Me._CONNECTORTYPEID = value
				Me.SendPropertyChanged("CONNECTORTYPEID")
				Me.OnCONNECTORTYPEIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)>  _
	Public Property NAME() As String
		Get
			Return Me._NAME
		End Get
		Set
			If (String.Equals(Me._NAME, value) = false) Then
				Me.OnNAMEChanging(value)
				Me.SendPropertyChanging
				Me._NAME = value
				Me.SendPropertyChanged("NAME")
				Me.OnNAMEChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISENTITYFIELDS", DbType:="Bit NOT NULL")>  _
	Public Property ISENTITYFIELDS() As Boolean
		Get
			Return Me._ISENTITYFIELDS
		End Get
		Set
			If ((Me._ISENTITYFIELDS = value)  _
						= false) Then
				Me.OnISENTITYFIELDSChanging(value)
				Me.SendPropertyChanging
				Me._ISENTITYFIELDS = value
				Me.SendPropertyChanged("ISENTITYFIELDS")
				Me.OnISENTITYFIELDSChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_CONNECTOR_CONNECTORTYPEID_FK", Storage:="_CTL_ABL_CONNECTOR", ThisKey:="CONNECTORTYPEID", OtherKey:="CONNECTORTYPEID", DeleteRule:="CASCADE")>  _
	Public Property CTL_ABL_CONNECTOR() As Global.System.Data.Linq.EntitySet(Of CTL_ABL_CONNECTOR)
		Get
			Return Me._CTL_ABL_CONNECTOR
		End Get
		Set
			Me._CTL_ABL_CONNECTOR.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_CTL_ABL_CONNECTOR(ByVal entity As CTL_ABL_CONNECTOR)
		Me.SendPropertyChanging
		entity.CTL_ABL_CONNECTORTYPE = Me
	End Sub
	
	Private Sub detach_CTL_ABL_CONNECTOR(ByVal entity As CTL_ABL_CONNECTOR)
		Me.SendPropertyChanging
		entity.CTL_ABL_CONNECTORTYPE = Nothing
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_ABL_DEPENDENT")>  _
Partial Public Class CTL_ABL_DEPENDENT
	Implements Global.System.ComponentModel.INotifyPropertyChanging
	Implements Global.System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _DEPENDENTID As Integer
	
	Private _BACKOFFICE_RECORDID As String
	
	Private _ACT_RECORDID As System.Guid
	
	Private _ACT_TABLEID As System.Nullable(Of System.Guid)
	
	Private _ACT_ENTITYID As System.Nullable(Of System.Guid)
	
	Private _TBL_SYSENTITY As Global.System.Data.Linq.EntityRef(Of TBL_SYSENTITY)
	
	Private _TBL_SYSTABLE As Global.System.Data.Linq.EntityRef(Of TBL_SYSTABLE)
	
	Private _CTL_ABL_LINK_DEPENDENT As Global.System.Data.Linq.EntitySet(Of CTL_ABL_LINK_DEPENDENT)
	
#Region "Extensibility Method Declarations"
	Partial Private Sub OnLoaded()
	End Sub
	Partial Private Sub OnValidate(ByVal action As Global.System.Data.Linq.ChangeAction)
	End Sub
	Partial Private Sub OnCreated()
	End Sub
	Partial Private Sub OnDEPENDENTIDChanging(ByVal value As Integer)
	End Sub
	Partial Private Sub OnDEPENDENTIDChanged()
	End Sub
	Partial Private Sub OnBACKOFFICE_RECORDIDChanging(ByVal value As String)
	End Sub
	Partial Private Sub OnBACKOFFICE_RECORDIDChanged()
	End Sub
	Partial Private Sub OnACT_RECORDIDChanging(ByVal value As System.Guid)
	End Sub
	Partial Private Sub OnACT_RECORDIDChanged()
	End Sub
	Partial Private Sub OnACT_TABLEIDChanging(ByVal value As System.Nullable(Of System.Guid))
	End Sub
	Partial Private Sub OnACT_TABLEIDChanged()
	End Sub
	Partial Private Sub OnACT_ENTITYIDChanging(ByVal value As System.Nullable(Of System.Guid))
	End Sub
	Partial Private Sub OnACT_ENTITYIDChanged()
	End Sub
#End Region
	
	Public Sub New()
		MyBase.New
		Me._TBL_SYSENTITY = CType(Nothing,Global.System.Data.Linq.EntityRef(Of TBL_SYSENTITY))
		Me._TBL_SYSTABLE = CType(Nothing,Global.System.Data.Linq.EntityRef(Of TBL_SYSTABLE))
		Me._CTL_ABL_LINK_DEPENDENT = New Global.System.Data.Linq.EntitySet(Of CTL_ABL_LINK_DEPENDENT)(AddressOf Me.attach_CTL_ABL_LINK_DEPENDENT, AddressOf Me.detach_CTL_ABL_LINK_DEPENDENT)
		Me.OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DEPENDENTID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property DEPENDENTID() As Integer
		Get
			Return Me._DEPENDENTID
		End Get
		Set
			If ((Me._DEPENDENTID = value)  _
						= false) Then
				Me.OnDEPENDENTIDChanging(value)
				Me.SendPropertyChanging
				Me._DEPENDENTID = value
				Me.SendPropertyChanged("DEPENDENTID")
				Me.OnDEPENDENTIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BACKOFFICE_RECORDID", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property BACKOFFICE_RECORDID() As String
		Get
			Return Me._BACKOFFICE_RECORDID
		End Get
		Set
			If (String.Equals(Me._BACKOFFICE_RECORDID, value) = false) Then
				Me.OnBACKOFFICE_RECORDIDChanging(value)
				Me.SendPropertyChanging
				Me._BACKOFFICE_RECORDID = value
				Me.SendPropertyChanged("BACKOFFICE_RECORDID")
				Me.OnBACKOFFICE_RECORDIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACT_RECORDID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property ACT_RECORDID() As System.Guid
		Get
			Return Me._ACT_RECORDID
		End Get
		Set
			If ((Me._ACT_RECORDID = value)  _
						= false) Then
				Me.OnACT_RECORDIDChanging(value)
				Me.SendPropertyChanging
				Me._ACT_RECORDID = value
				Me.SendPropertyChanged("ACT_RECORDID")
				Me.OnACT_RECORDIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACT_TABLEID", DbType:="UniqueIdentifier")>  _
	Public Property ACT_TABLEID() As System.Nullable(Of System.Guid)
		Get
			Return Me._ACT_TABLEID
		End Get
		Set
			If (Me._ACT_TABLEID.Equals(value) = false) Then
				If Me._TBL_SYSTABLE.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.OnACT_TABLEIDChanging(value)
				Me.SendPropertyChanging
				Me._ACT_TABLEID = value
				Me.SendPropertyChanged("ACT_TABLEID")
				Me.OnACT_TABLEIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACT_ENTITYID", DbType:="UniqueIdentifier")>  _
	Public Property ACT_ENTITYID() As System.Nullable(Of System.Guid)
		Get
			Return Me._ACT_ENTITYID
		End Get
		Set
			If (Me._ACT_ENTITYID.Equals(value) = false) Then
				If Me._TBL_SYSENTITY.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.OnACT_ENTITYIDChanging(value)
				Me.SendPropertyChanging
				Me._ACT_ENTITYID = value
				Me.SendPropertyChanged("ACT_ENTITYID")
				Me.OnACT_ENTITYIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_DEPENDENT_ACT_ENTITYID_FK", Storage:="_TBL_SYSENTITY", ThisKey:="ACT_ENTITYID", OtherKey:="ENTITYID", IsForeignKey:=true)>  _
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
					previousValue.CTL_ABL_DEPENDENT.Remove(Me)
				End If
				Me._TBL_SYSENTITY.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.CTL_ABL_DEPENDENT.Add(Me)
					Me._ACT_ENTITYID = New System.Nullable(Of System.Guid)(value.ENTITYID)
				Else
					Me._ACT_ENTITYID = CType(Nothing,System.Nullable(Of System.Guid))
				End If
				Me.SendPropertyChanged("TBL_SYSENTITY")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_DEPENDENT_ACT_TABLEID_FK", Storage:="_TBL_SYSTABLE", ThisKey:="ACT_TABLEID", OtherKey:="TABLEID", IsForeignKey:=true)>  _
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
					previousValue.CTL_ABL_DEPENDENT.Remove(Me)
				End If
				Me._TBL_SYSTABLE.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.CTL_ABL_DEPENDENT.Add(Me)
					Me._ACT_TABLEID = New System.Nullable(Of System.Guid)(value.TABLEID)
				Else
					Me._ACT_TABLEID = CType(Nothing,System.Nullable(Of System.Guid))
				End If
				Me.SendPropertyChanged("TBL_SYSTABLE")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="ABL_LINK_DEPENDENT_DEPENDENTID_FK", Storage:="_CTL_ABL_LINK_DEPENDENT", ThisKey:="DEPENDENTID", OtherKey:="DEPENDENTID", DeleteRule:="CASCADE")>  _
	Public Property CTL_ABL_LINK_DEPENDENT() As Global.System.Data.Linq.EntitySet(Of CTL_ABL_LINK_DEPENDENT)
		Get
			Return Me._CTL_ABL_LINK_DEPENDENT
		End Get
		Set
			Me._CTL_ABL_LINK_DEPENDENT.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_CTL_ABL_LINK_DEPENDENT(ByVal entity As CTL_ABL_LINK_DEPENDENT)
		Me.SendPropertyChanging
		entity.CTL_ABL_DEPENDENT = Me
	End Sub
	
	Private Sub detach_CTL_ABL_LINK_DEPENDENT(ByVal entity As CTL_ABL_LINK_DEPENDENT)
		Me.SendPropertyChanging
		entity.CTL_ABL_DEPENDENT = Nothing
	End Sub
End Class
