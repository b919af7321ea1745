' Maps one row of dbo.TBL_IMPORT_HISTORY for LINQ to SQL and links it to two kinds of related row.
' Each column setter skips unchanged values, then runs the partial Changing hook, raises
' PropertyChanging, stores the value, raises PropertyChanged and runs the Changed hook. The row
' points at one TBL_EXTERNALMAP_SOURCE through an EntityRef whose key, SOURCEID, is kept in step
' with it. It also holds many TBL_IMPORT_HISTORYITEM rows in an EntitySet whose callbacks set or
' clear each item's back-reference and key.
Option Strict On
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
<Table(Name:="dbo.TBL_IMPORT_HISTORY")>  _
Partial Public Class TBL_IMPORT_HISTORY
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _IMPORT_HISTORYID As System.Guid
	
	Private _ACTIONTYPENUM As Byte
	
	Private _SOURCEID As System.Guid
	
	Private _NAME As String
	
	Private _SOURCE_DATABASEID As String
	
	Private _CREATEUSERID As System.Guid
	
	Private _CREATEDATE As Date
	
	Private _DETAILS As String
	
	Private _TBL_EXTERNALMAP_SOURCE As EntityRef(Of TBL_EXTERNALMAP_SOURCE)
	
	Private _TBL_IMPORT_HISTORYITEM As EntitySet(Of TBL_IMPORT_HISTORYITEM)
	
	#Region "Extensibility Method Definitions"
	Partial Private Sub OnLoaded()
	End Sub
	Partial Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
	End Sub
	Partial Private Sub OnCreated()
	End Sub
	Partial Private Sub OnIMPORT_HISTORYIDChanging(ByVal value As System.Guid)
	End Sub
	Partial Private Sub OnIMPORT_HISTORYIDChanged()
	End Sub
	Partial Private Sub OnACTIONTYPENUMChanging(ByVal value As Byte)
	End Sub
	Partial Private Sub OnACTIONTYPENUMChanged()
	End Sub
	Partial Private Sub OnSOURCEIDChanging(ByVal value As System.Guid)
	End Sub
	Partial Private Sub OnSOURCEIDChanged()
	End Sub
	Partial Private Sub OnNAMEChanging(ByVal value As String)
	End Sub
	Partial Private Sub OnNAMEChanged()
	End Sub
	Partial Private Sub OnSOURCE_DATABASEIDChanging(ByVal value As String)
	End Sub
	Partial Private Sub OnSOURCE_DATABASEIDChanged()
	End Sub
	Partial Private Sub OnCREATEUSERIDChanging(ByVal value As System.Guid)
	End Sub
	Partial Private Sub OnCREATEUSERIDChanged()
	End Sub
	Partial Private Sub OnCREATEDATEChanging(ByVal value As Date)
	End Sub
	Partial Private Sub OnCREATEDATEChanged()
	End Sub
	Partial Private Sub OnDETAILSChanging(ByVal value As String)
	End Sub
	Partial Private Sub OnDETAILSChanged()
	End Sub
	#End Region
	
	Public Sub New()
		MyBase.New
		' The reference starts empty, and HasLoadedOrAssignedValue stays False until a source is
		' loaded or assigned; that flag decides whether SOURCEID may still be set directly.
		Me._TBL_EXTERNALMAP_SOURCE = New EntityRef(Of TBL_EXTERNALMAP_SOURCE)()
		Me._TBL_IMPORT_HISTORYITEM = New EntitySet(Of TBL_IMPORT_HISTORYITEM)(AddressOf Me.attach_TBL_IMPORT_HISTORYITEM, AddressOf Me.detach_TBL_IMPORT_HISTORYITEM)
		Me.OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IMPORT_HISTORYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property IMPORT_HISTORYID() As System.Guid
		Get
			Return Me._IMPORT_HISTORYID
		End Get
		Set
				If ((Me._IMPORT_HISTORYID = value)  _
							= false) Then
				Me.OnIMPORT_HISTORYIDChanging(value)
				Me.SendPropertyChanging
				Me._IMPORT_HISTORYID = value
				Me.SendPropertyChanged("IMPORT_HISTORYID")
				Me.OnIMPORT_HISTORYIDChanged
			End If
			
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIONTYPENUM", DbType:="TinyInt NOT NULL")>  _
	Public Property ACTIONTYPENUM() As Byte
		Get
			Return Me._ACTIONTYPENUM
		End Get
		Set
				If ((Me._ACTIONTYPENUM = value)  _
							= false) Then
				Me.OnACTIONTYPENUMChanging(value)
				Me.SendPropertyChanging
				Me._ACTIONTYPENUM = value
				Me.SendPropertyChanged("ACTIONTYPENUM")
				Me.OnACTIONTYPENUMChanged
			End If
			
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SOURCEID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property SOURCEID() As System.Guid
		Get
			Return Me._SOURCEID
		End Get
		Set
				If ((Me._SOURCEID = value)  _
							= false) Then
				' Once a source object is loaded or assigned, changing the raw key would make
				' SOURCEID disagree with that object, so
				' ForeignKeyReferenceAlreadyHasValueException is thrown instead. In that state the
				' link is changed through TBL_EXTERNALMAP_SOURCE.
				If Me._TBL_EXTERNALMAP_SOURCE.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.OnSOURCEIDChanging(value)
				Me.SendPropertyChanging
				Me._SOURCEID = value
				Me.SendPropertyChanged("SOURCEID")
				Me.OnSOURCEIDChanged
			End If
			
		End Set
	End Property
	
	''' <summary>
	''' NOT NULL and the 512-character size are column metadata; this setter checks neither and
	''' stores Nothing or longer text as given.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(512) NOT NULL", CanBeNull:=false)>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SOURCE_DATABASEID", DbType:="NVarChar(64)")>  _
	Public Property SOURCE_DATABASEID() As String
		Get
			Return Me._SOURCE_DATABASEID
		End Get
		Set
				If (String.Equals(Me._SOURCE_DATABASEID, value) = false) Then
				Me.OnSOURCE_DATABASEIDChanging(value)
				Me.SendPropertyChanging
				Me._SOURCE_DATABASEID = value
				Me.SendPropertyChanged("SOURCE_DATABASEID")
				Me.OnSOURCE_DATABASEIDChanged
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
				' Date.Compare looks only at ticks, so a value that differs from the stored one
				' only in Kind counts as unchanged and raises no events.
				If (Date.Compare(Me._CREATEDATE, value) = 0)  _
							= false Then
				Me.OnCREATEDATEChanging(value)
				Me.SendPropertyChanging
				Me._CREATEDATE = value
				Me.SendPropertyChanged("CREATEDATE")
				Me.OnCREATEDATEChanged
			End If
			
		End Set
	End Property
	
	''' <summary>
	''' UpdateCheck.Never leaves DETAILS out of the optimistic-concurrency comparison LINQ to SQL
	''' makes on update, so a concurrent change to this column alone causes no conflict.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DETAILS", DbType:="NVarChar(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property DETAILS() As String
		Get
			Return Me._DETAILS
		End Get
		Set
				If (String.Equals(Me._DETAILS, value) = false) Then
				Me.OnDETAILSChanging(value)
				Me.SendPropertyChanging
				Me._DETAILS = value
				Me.SendPropertyChanged("DETAILS")
				Me.OnDETAILSChanged
			End If
			
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="IMPORT_HISTORY_SOURCEID_FK", Storage:="_TBL_EXTERNALMAP_SOURCE", ThisKey:="SOURCEID", OtherKey:="SOURCEID", IsForeignKey:=true)>  _
	Public Property TBL_EXTERNALMAP_SOURCE() As TBL_EXTERNALMAP_SOURCE
		Get
			Return Me._TBL_EXTERNALMAP_SOURCE.Entity
		End Get
		Set
			Dim previousValue As TBL_EXTERNALMAP_SOURCE = Me._TBL_EXTERNALMAP_SOURCE.Entity
				' Proceeds when the new source differs from the current one, or when the reference
				' was never loaded or assigned, so even assigning Nothing to an untouched
				' reference marks it as assigned.
				If ((Object.Equals(previousValue, value) = false)  _
							OrElse (Me._TBL_EXTERNALMAP_SOURCE.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					' The reference is cleared before this row leaves the old source's collection,
					' so a callback that sets this property back to Nothing finds nothing to
					' change and does not recurse.
					Me._TBL_EXTERNALMAP_SOURCE.Entity = Nothing
					previousValue.TBL_IMPORT_HISTORY.Remove(Me)
				End If
				Me._TBL_EXTERNALMAP_SOURCE.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.TBL_IMPORT_HISTORY.Add(Me)
					' The key is written to the field directly, because the SOURCEID setter would
					' throw now that the reference holds a value; no SOURCEID change event is
					' raised.
					Me._SOURCEID = value.SOURCEID
				Else
					' With no source, the key falls back to the default Guid, since SOURCEID
					' cannot hold Nothing.
					Me._SOURCEID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_EXTERNALMAP_SOURCE")
			End If
			
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="IMPORT_HISTORYITEM_IMPORT_HISTORYID_FK", Storage:="_TBL_IMPORT_HISTORYITEM", ThisKey:="IMPORT_HISTORYID", OtherKey:="IMPORT_HISTORYID", DeleteRule:="CASCADE")>  _
	Public Property TBL_IMPORT_HISTORYITEM() As EntitySet(Of TBL_IMPORT_HISTORYITEM)
		Get
			Return Me._TBL_IMPORT_HISTORYITEM
		End Get
		Set
			' Assign keeps this EntitySet instance and replaces its contents, so each item that
			' arrives runs the attach callback and each item that leaves runs the detach callback.
			Me._TBL_IMPORT_HISTORYITEM.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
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
	
	''' <summary>
	''' Raises PropertyChanging on this history row, then sets the item's TBL_IMPORT_HISTORY; when
	''' the item was linked elsewhere or not at all, that setter stores this row and copies its
	''' IMPORT_HISTORYID into the item's key field.
	''' </summary>
	Private Sub attach_TBL_IMPORT_HISTORYITEM(ByVal entity As TBL_IMPORT_HISTORYITEM)
		Me.SendPropertyChanging
		entity.TBL_IMPORT_HISTORY = Me
	End Sub
	
	Private Sub detach_TBL_IMPORT_HISTORYITEM(ByVal entity As TBL_IMPORT_HISTORYITEM)
		' Setting the item's reference to Nothing makes its setter clear the reference and set the
		' item's nullable IMPORT_HISTORYID to no value.
		Me.SendPropertyChanging
		entity.TBL_IMPORT_HISTORY = Nothing
	End Sub
End Class
