' Maps one row of dbo.TBL_IMPORT_HISTORYITEM, identified by the pair ACT_RECORDID and ENTITYID,
' for LINQ to SQL. Each column setter skips unchanged values, then runs the partial Changing hook,
' raises PropertyChanging, stores the value, raises PropertyChanged and runs the Changed hook. The
' item points at a TBL_SYSENTITY through ENTITYID and, optionally, at a TBL_IMPORT_HISTORY through
' the nullable IMPORT_HISTORYID. Each link is held in an EntityRef, and the association setters
' keep the key field, the reference and the parent's collection in step.
Option Strict On
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
<Table(Name:="dbo.TBL_IMPORT_HISTORYITEM")>  _
Partial Public Class TBL_IMPORT_HISTORYITEM
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _ACT_RECORDID As System.Guid
	
	Private _ENTITYID As System.Guid
	
	''' <summary>
	''' Nullable because an item need not belong to an import history; unlinking sets this to no
	''' value, while ENTITYID falls back to the default Guid.
	''' </summary>
	Private _IMPORT_HISTORYID As System.Nullable(Of System.Guid)
	
	Private _EXTERNALID As String
	
	Private _DETAILS As String
	
	Private _CLUSTERID As Integer
	
	Private _TBL_SYSENTITY As EntityRef(Of TBL_SYSENTITY)
	
	Private _TBL_IMPORT_HISTORY As EntityRef(Of TBL_IMPORT_HISTORY)
	
	#Region "Extensibility Method Definitions"
	Partial Private Sub OnLoaded()
	End Sub
	Partial Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
	End Sub
	Partial Private Sub OnCreated()
	End Sub
	Partial Private Sub OnACT_RECORDIDChanging(ByVal value As System.Guid)
	End Sub
	Partial Private Sub OnACT_RECORDIDChanged()
	End Sub
	Partial Private Sub OnENTITYIDChanging(ByVal value As System.Guid)
	End Sub
	Partial Private Sub OnENTITYIDChanged()
	End Sub
	Partial Private Sub OnIMPORT_HISTORYIDChanging(ByVal value As System.Nullable(Of System.Guid))
	End Sub
	Partial Private Sub OnIMPORT_HISTORYIDChanged()
	End Sub
	Partial Private Sub OnEXTERNALIDChanging(ByVal value As String)
	End Sub
	Partial Private Sub OnEXTERNALIDChanged()
	End Sub
	Partial Private Sub OnDETAILSChanging(ByVal value As String)
	End Sub
	Partial Private Sub OnDETAILSChanged()
	End Sub
	Partial Private Sub OnCLUSTERIDChanging(ByVal value As Integer)
	End Sub
	Partial Private Sub OnCLUSTERIDChanged()
	End Sub
	#End Region
	
	Public Sub New()
		MyBase.New
		Me._TBL_SYSENTITY = New EntityRef(Of TBL_SYSENTITY)()
		Me._TBL_IMPORT_HISTORY = New EntityRef(Of TBL_IMPORT_HISTORY)()
		Me.OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACT_RECORDID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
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
	
	''' <summary>
	''' ENTITYID is both half of the primary key and the foreign key to TBL_SYSENTITY.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property ENTITYID() As System.Guid
		Get
			Return Me._ENTITYID
		End Get
		Set
				If ((Me._ENTITYID = value)  _
							= false) Then
				' Once the TBL_SYSENTITY reference is loaded or assigned, changing the key by
				' itself would make it disagree with that object, so the setter throws.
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IMPORT_HISTORYID", DbType:="UniqueIdentifier")>  _
	Public Property IMPORT_HISTORYID() As System.Nullable(Of System.Guid)
		Get
			Return Me._IMPORT_HISTORYID
		End Get
		Set
				' Nullable Equals treats two Nothing values as equal and otherwise compares Guids
				' by value, so Nothing over Nothing raises no events while Nothing over a Guid
				' does.
				If (Me._IMPORT_HISTORYID.Equals(value) = false) Then
				If Me._TBL_IMPORT_HISTORY.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.OnIMPORT_HISTORYIDChanging(value)
				Me.SendPropertyChanging
				Me._IMPORT_HISTORYID = value
				Me.SendPropertyChanged("IMPORT_HISTORYID")
				Me.OnIMPORT_HISTORYIDChanged
			End If
			
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EXTERNALID", DbType:="VarChar(512)")>  _
	Public Property EXTERNALID() As String
		Get
			Return Me._EXTERNALID
		End Get
		Set
				If (String.Equals(Me._EXTERNALID, value) = false) Then
				Me.OnEXTERNALIDChanging(value)
				Me.SendPropertyChanging
				Me._EXTERNALID = value
				Me.SendPropertyChanged("EXTERNALID")
				Me.OnEXTERNALIDChanged
			End If
			
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DETAILS", DbType:="NVarChar(1024)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CLUSTERID", DbType:="Int NOT NULL")>  _
	Public Property CLUSTERID() As Integer
		Get
			Return Me._CLUSTERID
		End Get
		Set
				If ((Me._CLUSTERID = value)  _
							= false) Then
				Me.OnCLUSTERIDChanging(value)
				Me.SendPropertyChanging
				Me._CLUSTERID = value
				Me.SendPropertyChanged("CLUSTERID")
				Me.OnCLUSTERIDChanged
			End If
			
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="IMPORT_HISTORYITEM_ENTITYID_FK", Storage:="_TBL_SYSENTITY", ThisKey:="ENTITYID", OtherKey:="ENTITYID", IsForeignKey:=true)>  _
	Public Property TBL_SYSENTITY() As TBL_SYSENTITY
		Get
			Return Me._TBL_SYSENTITY.Entity
		End Get
		Set
			Dim previousValue As TBL_SYSENTITY = Me._TBL_SYSENTITY.Entity
				' Also proceeds when the reference was never loaded or assigned, so assigning
				' Nothing to an untouched reference marks it as assigned.
				If ((Object.Equals(previousValue, value) = false)  _
							OrElse (Me._TBL_SYSENTITY.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._TBL_SYSENTITY.Entity = Nothing
					previousValue.TBL_IMPORT_HISTORYITEM.Remove(Me)
				End If
				Me._TBL_SYSENTITY.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.TBL_IMPORT_HISTORYITEM.Add(Me)
					' The key is written to the field directly, because the ENTITYID setter would
					' throw now that the reference holds a value.
					Me._ENTITYID = value.ENTITYID
				Else
					Me._ENTITYID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_SYSENTITY")
			End If
			
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="IMPORT_HISTORYITEM_IMPORT_HISTORYID_FK", Storage:="_TBL_IMPORT_HISTORY", ThisKey:="IMPORT_HISTORYID", OtherKey:="IMPORT_HISTORYID", IsForeignKey:=true)>  _
	Public Property TBL_IMPORT_HISTORY() As TBL_IMPORT_HISTORY
		Get
			Return Me._TBL_IMPORT_HISTORY.Entity
		End Get
		Set
			Dim previousValue As TBL_IMPORT_HISTORY = Me._TBL_IMPORT_HISTORY.Entity
				If ((Object.Equals(previousValue, value) = false)  _
							OrElse (Me._TBL_IMPORT_HISTORY.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._TBL_IMPORT_HISTORY.Entity = Nothing
					previousValue.TBL_IMPORT_HISTORYITEM.Remove(Me)
				End If
				Me._TBL_IMPORT_HISTORY.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.TBL_IMPORT_HISTORYITEM.Add(Me)
					' The key is copied straight into the field, because the IMPORT_HISTORYID
					' setter would throw once the reference holds a value.
					Me._IMPORT_HISTORYID = value.IMPORT_HISTORYID
				Else
					' The nullable key is cleared to no value, so an unlinked item points at no
					' history.
					Me._IMPORT_HISTORYID = CType(Nothing,System.Nullable(Of System.Guid))
				End If
				Me.SendPropertyChanged("TBL_IMPORT_HISTORY")
			End If
			
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			' The shared empty-name args mean listeners cannot tell which property is about to
			' change.
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
		
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
		
	End Sub
End Class
