' Maps rows of dbo.TBL_SYSVALUE to tracked LINQ to SQL objects and exposes the rows that reference
' each value through seven child collections. Scalar setters follow the same sequence of equality
' check, Changing hook, PropertyChanging, store, PropertyChanged and Changed hook. The constructor
' creates each collection with a pair of attach and detach callbacks, which point an added
' entity's reference back at this value and clear it on removal. Company, group and sync-set
' queries each reference values through two keys, VALUEID1 and VALUEID2, which gives each of these
' query types two collections.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_SYSVALUE")>  _
Public Class TBL_SYSVALUE
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
    ''' <summary>
    ''' These shared, unnamed arguments are reused for every PropertyChanging raise, including those
    ''' from the attach and detach callbacks, so a handler cannot tell a column change from a
    ''' collection change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
    ''' <summary>
    ''' Mapped as TinyInt, so the key ranges from 0 to 255.
    ''' </summary>
    Private _VALUEID As Byte
	
	Private _NAME As String
	
	Private _DESCRIPTION As String
	
	Private _CREATEUSERID As System.Guid
	
	Private _CREATEDATE As Date
	
	''' <summary>
	''' Holds queries whose VALUEID1 matches this VALUEID; the field below holds those whose
	''' VALUEID2 matches it, so one query can appear in two sets of the same value or in sets of two
	''' different values.
	''' </summary>
	Private _TBL_COMPANYQUERY As EntitySet(Of TBL_COMPANYQUERY)
	
	Private _COMPANYQUERY_VALUEID2_FK As EntitySet(Of TBL_COMPANYQUERY)
	
	Private _TBL_GROUPQUERY As EntitySet(Of TBL_GROUPQUERY)
	
	Private _GROUPQUERY_VALUEID2_FK As EntitySet(Of TBL_GROUPQUERY)
	
	Private _TBL_SYNCSETQUERY As EntitySet(Of TBL_SYNCSETQUERY)
	
	Private _SYNCSETQUERY_VALUEID2_FK As EntitySet(Of TBL_SYNCSETQUERY)
	
	''' <summary>
	''' This is the only association that matches a child column also named VALUEID and the only one
	''' whose DeleteRule is CASCADE.
	''' </summary>
	Private _TBL_SYSVALUEUSAGE As EntitySet(Of TBL_SYSVALUEUSAGE)
	
	#Region "Extensibility Method Definitions"
	Partial Private Sub OnLoaded()
    End Sub
    Partial Private Sub OnValidate(ByVal action As ChangeAction)
    End Sub
    Partial Private Sub OnCreated()
    End Sub
	Partial Private Sub OnVALUEIDChanging(ByVal value As Byte)
    End Sub
    Partial Private Sub OnVALUEIDChanged()
    End Sub
    Partial Private Sub OnNAMEChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnNAMEChanged()
    End Sub
    Partial Private Sub OnDESCRIPTIONChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnDESCRIPTIONChanged()
    End Sub
    Partial Private Sub OnCREATEUSERIDChanging(ByVal value As System.Guid)
    End Sub
    Partial Private Sub OnCREATEUSERIDChanged()
    End Sub
    Partial Private Sub OnCREATEDATEChanging(ByVal value As Date)
    End Sub
    Partial Private Sub OnCREATEDATEChanged()
    End Sub
	#End Region
	
	''' <summary>
	''' Every EntitySet is created before OnCreated runs, so on a new instance the hook and any
	''' caller find all collection properties non-null.
	''' </summary>
	Public Sub New()
		MyBase.New
        ' The callbacks passed here keep the child side in step: adding a query to this set also
        ' sets that query's own reference to this value.
        _TBL_COMPANYQUERY = New EntitySet(Of TBL_COMPANYQUERY)(AddressOf Me.attach_TBL_COMPANYQUERY, AddressOf Me.detach_TBL_COMPANYQUERY)
        _COMPANYQUERY_VALUEID2_FK = New EntitySet(Of TBL_COMPANYQUERY)(AddressOf Me.attach_COMPANYQUERY_VALUEID2_FK, AddressOf Me.detach_COMPANYQUERY_VALUEID2_FK)
        _TBL_GROUPQUERY = New EntitySet(Of TBL_GROUPQUERY)(AddressOf Me.attach_TBL_GROUPQUERY, AddressOf Me.detach_TBL_GROUPQUERY)
        _GROUPQUERY_VALUEID2_FK = New EntitySet(Of TBL_GROUPQUERY)(AddressOf Me.attach_GROUPQUERY_VALUEID2_FK, AddressOf Me.detach_GROUPQUERY_VALUEID2_FK)
        _TBL_SYNCSETQUERY = New EntitySet(Of TBL_SYNCSETQUERY)(AddressOf Me.attach_TBL_SYNCSETQUERY, AddressOf Me.detach_TBL_SYNCSETQUERY)
        _SYNCSETQUERY_VALUEID2_FK = New EntitySet(Of TBL_SYNCSETQUERY)(AddressOf Me.attach_SYNCSETQUERY_VALUEID2_FK, AddressOf Me.detach_SYNCSETQUERY_VALUEID2_FK)
        _TBL_SYSVALUEUSAGE = New EntitySet(Of TBL_SYSVALUEUSAGE)(AddressOf Me.attach_TBL_SYSVALUEUSAGE, AddressOf Me.detach_TBL_SYSVALUEUSAGE)
        OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VALUEID", DbType:="TinyInt NOT NULL", IsPrimaryKey:=true)>  _
	Public Property VALUEID() As Byte
		Get
			Return Me._VALUEID
		End Get
		Set
			If ((Me._VALUEID = value)  _
						= false) Then
				Me.OnVALUEIDChanging(value)
				Me.SendPropertyChanging
				Me._VALUEID = value
				Me.SendPropertyChanged("VALUEID")
				Me.OnVALUEIDChanged
			End If
		End Set
	End Property
	
	''' <summary>
	''' NAME and DESCRIPTION are the only columns without NOT NULL; Nothing is allowed, and two
	''' Nothing values compare equal, so assigning one over the other raises no events.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(32)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(128)")>  _
	Public Property DESCRIPTION() As String
		Get
			Return Me._DESCRIPTION
		End Get
		Set
			If (String.Equals(Me._DESCRIPTION, value) = false) Then
				Me.OnDESCRIPTIONChanging(value)
				Me.SendPropertyChanging
				Me._DESCRIPTION = value
				Me.SendPropertyChanged("DESCRIPTION")
				Me.OnDESCRIPTIONChanged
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
				Me.OnCREATEUSERIDChanging(value)
				Me.SendPropertyChanging
				Me._CREATEUSERID = value
				Me.SendPropertyChanged("CREATEUSERID")
				Me.OnCREATEUSERIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEDATE", DbType:="DateTime NOT NULL")>  _
	Public Property CREATEDATE() As Date
		Get
			Return Me._CREATEDATE
		End Get
		Set
			' Date equality compares tick values, so reassigning the same moment raises nothing.
			If ((Me._CREATEDATE = value)  _
						= false) Then
				Me.OnCREATEDATEChanging(value)
				Me.SendPropertyChanging
				Me._CREATEDATE = value
				Me.SendPropertyChanged("CREATEDATE")
				Me.OnCREATEDATEChanged
			End If
		End Set
	End Property
	
	''' <summary>
	''' ThisKey and OtherKey match this row's VALUEID to each company query's VALUEID1.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANYQUERY_VALUEID1_FK", Storage:="_TBL_COMPANYQUERY", ThisKey:="VALUEID", OtherKey:="VALUEID1", DeleteRule:="NO ACTION")>  _
	Public Property TBL_COMPANYQUERY() As EntitySet(Of TBL_COMPANYQUERY)
		Get
			Return Me._TBL_COMPANYQUERY
		End Get
		Set
			' Assign fills the existing EntitySet rather than replacing the field, so the
			' callbacks wired in the constructor stay attached.
			Me._TBL_COMPANYQUERY.Assign(value)
		End Set
	End Property
	
	''' <summary>
	''' Same pairing through VALUEID2; on the child side the link is the entity's
	''' VALUEID2TBL_SYSVALUE reference, set in its own attach callback.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANYQUERY_VALUEID2_FK", Storage:="_COMPANYQUERY_VALUEID2_FK", ThisKey:="VALUEID", OtherKey:="VALUEID2", DeleteRule:="NO ACTION")>  _
	Public Property COMPANYQUERY_VALUEID2_FK() As EntitySet(Of TBL_COMPANYQUERY)
		Get
			Return Me._COMPANYQUERY_VALUEID2_FK
		End Get
		Set
			Me._COMPANYQUERY_VALUEID2_FK.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUPQUERY_VALUEID1_FK", Storage:="_TBL_GROUPQUERY", ThisKey:="VALUEID", OtherKey:="VALUEID1", DeleteRule:="NO ACTION")>  _
	Public Property TBL_GROUPQUERY() As EntitySet(Of TBL_GROUPQUERY)
		Get
			Return Me._TBL_GROUPQUERY
		End Get
		Set
			Me._TBL_GROUPQUERY.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="GROUPQUERY_VALUEID2_FK", Storage:="_GROUPQUERY_VALUEID2_FK", ThisKey:="VALUEID", OtherKey:="VALUEID2", DeleteRule:="NO ACTION")>  _
	Public Property GROUPQUERY_VALUEID2_FK() As EntitySet(Of TBL_GROUPQUERY)
		Get
			Return Me._GROUPQUERY_VALUEID2_FK
		End Get
		Set
			Me._GROUPQUERY_VALUEID2_FK.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCSETQUERY_VALUEID1_FK", Storage:="_TBL_SYNCSETQUERY", ThisKey:="VALUEID", OtherKey:="VALUEID1", DeleteRule:="NO ACTION")>  _
	Public Property TBL_SYNCSETQUERY() As EntitySet(Of TBL_SYNCSETQUERY)
		Get
			Return Me._TBL_SYNCSETQUERY
		End Get
		Set
			Me._TBL_SYNCSETQUERY.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYNCSETQUERY_VALUEID2_FK", Storage:="_SYNCSETQUERY_VALUEID2_FK", ThisKey:="VALUEID", OtherKey:="VALUEID2", DeleteRule:="NO ACTION")>  _
	Public Property SYNCSETQUERY_VALUEID2_FK() As EntitySet(Of TBL_SYNCSETQUERY)
		Get
			Return Me._SYNCSETQUERY_VALUEID2_FK
		End Get
		Set
			Me._SYNCSETQUERY_VALUEID2_FK.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="SYSVALUEUSAGE_VALUEID_FK", Storage:="_TBL_SYSVALUEUSAGE", ThisKey:="VALUEID", OtherKey:="VALUEID", DeleteRule:="CASCADE")>  _
	Public Property TBL_SYSVALUEUSAGE() As EntitySet(Of TBL_SYSVALUEUSAGE)
		Get
			Return Me._TBL_SYSVALUEUSAGE
		End Get
		Set
			Me._TBL_SYSVALUEUSAGE.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Called by the scalar setters and by every attach and detach callback, so listeners also hear
	''' about changes to child sets, though only as an unnamed change.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
	End Sub
	
	''' <summary>
	''' The attach and detach callbacks do not call this, so changes to collections raise
	''' PropertyChanging but no PropertyChanged.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
	End Sub
	
	''' <summary>
	''' Runs when an entity joins the VALUEID1 company query set. PropertyChanging is raised first
	''' so a tracker can note this value before the entity's reference is pointed here.
	''' </summary>
	Private Sub attach_TBL_COMPANYQUERY(ByVal entity As TBL_COMPANYQUERY)
        Me.SendPropertyChanging
        entity.TBL_SYSVALUE = Me
	End Sub
	
	''' <summary>
	''' Runs on removal from the set; clearing the entity's reference keeps both sides consistent,
	''' so the removed query no longer refers to this value through that link.
	''' </summary>
	Private Sub detach_TBL_COMPANYQUERY(ByVal entity As TBL_COMPANYQUERY)
        Me.SendPropertyChanging
        entity.TBL_SYSVALUE = Nothing
	End Sub
	
	''' <summary>
	''' Same pattern for the second key, but it sets VALUEID2TBL_SYSVALUE instead of TBL_SYSVALUE,
	''' so the two sets for one query type do not overwrite each other's link.
	''' </summary>
	Private Sub attach_COMPANYQUERY_VALUEID2_FK(ByVal entity As TBL_COMPANYQUERY)
        Me.SendPropertyChanging
        entity.VALUEID2TBL_SYSVALUE = Me
	End Sub
	
	Private Sub detach_COMPANYQUERY_VALUEID2_FK(ByVal entity As TBL_COMPANYQUERY)
        Me.SendPropertyChanging
        entity.VALUEID2TBL_SYSVALUE = Nothing
	End Sub
	
	Private Sub attach_TBL_GROUPQUERY(ByVal entity As TBL_GROUPQUERY)
        Me.SendPropertyChanging
        entity.TBL_SYSVALUE = Me
	End Sub
	
	Private Sub detach_TBL_GROUPQUERY(ByVal entity As TBL_GROUPQUERY)
        Me.SendPropertyChanging
        entity.TBL_SYSVALUE = Nothing
	End Sub
	
	Private Sub attach_GROUPQUERY_VALUEID2_FK(ByVal entity As TBL_GROUPQUERY)
        Me.SendPropertyChanging
        entity.VALUEID2TBL_SYSVALUE = Me
	End Sub
	
	Private Sub detach_GROUPQUERY_VALUEID2_FK(ByVal entity As TBL_GROUPQUERY)
        Me.SendPropertyChanging
        entity.VALUEID2TBL_SYSVALUE = Nothing
	End Sub
	
	Private Sub attach_TBL_SYNCSETQUERY(ByVal entity As TBL_SYNCSETQUERY)
        Me.SendPropertyChanging
        entity.TBL_SYSVALUE = Me
	End Sub
	
	Private Sub detach_TBL_SYNCSETQUERY(ByVal entity As TBL_SYNCSETQUERY)
        Me.SendPropertyChanging
        entity.TBL_SYSVALUE = Nothing
	End Sub
	
	Private Sub attach_SYNCSETQUERY_VALUEID2_FK(ByVal entity As TBL_SYNCSETQUERY)
        Me.SendPropertyChanging
        entity.VALUEID2TBL_SYSVALUE = Me
	End Sub
	
	Private Sub detach_SYNCSETQUERY_VALUEID2_FK(ByVal entity As TBL_SYNCSETQUERY)
        Me.SendPropertyChanging
        entity.VALUEID2TBL_SYSVALUE = Nothing
	End Sub
	
	''' <summary>
	''' Usage rows have a single link back, so this pair follows the first-key callbacks of the
	''' query types.
	''' </summary>
	Private Sub attach_TBL_SYSVALUEUSAGE(ByVal entity As TBL_SYSVALUEUSAGE)
        Me.SendPropertyChanging
        entity.TBL_SYSVALUE = Me
	End Sub
	
	Private Sub detach_TBL_SYSVALUEUSAGE(ByVal entity As TBL_SYSVALUEUSAGE)
        Me.SendPropertyChanging
        entity.TBL_SYSVALUE = Nothing
	End Sub
End Class
