' Maps one row of the dbo.TBL_COMPANY_ACL link table for LINQ to SQL, keyed by the pair of
' COMPANYID and ACCESSORID Guids. Each key can be set directly or through its association
' property. The association setters copy the parent's key into the field and keep the parent's
' TBL_COMPANY_ACL collection in step. Every setter raises PropertyChanging before writing and
' PropertyChanged after, so a DataContext can track the row. Once a parent is loaded or assigned,
' its raw key is locked.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_COMPANY_ACL")>  _
Public Class TBL_COMPANY_ACL
    Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	''' <summary>
	''' One shared instance serves every PropertyChanging event, because those events carry no
	''' property name.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _COMPANYID As System.Guid
	
	Private _ACCESSORID As System.Guid
	
	Private _ROWSOURCE As String
	
	Private _TBL_ACCESSOR As EntityRef(Of TBL_ACCESSOR)
	
	Private _TBL_COMPANY As EntityRef(Of TBL_COMPANY)
	
    ''' <summary>
    ''' Both references start as empty default structures, so HasLoadedOrAssignedValue stays false
    ''' until a parent is assigned or loaded, and the key setters can run.
    ''' </summary>
    Public Sub New()
        MyBase.New
		Me._TBL_ACCESSOR = CType(Nothing,EntityRef(Of TBL_ACCESSOR))
		Me._TBL_COMPANY = CType(Nothing,EntityRef(Of TBL_COMPANY))
    End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property COMPANYID() As System.Guid
		Get
			Return Me._COMPANYID
		End Get
		Set
			If ((Me._COMPANYID = Value)  _
						= false) Then
				' With a company attached, the key must change through TBL_COMPANY; a direct write
				' would split the Guid from the attached entity.
				If Me._TBL_COMPANY.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._COMPANYID = Value
				Me.SendPropertyChanged("COMPANYID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property ACCESSORID() As System.Guid
		Get
			Return Me._ACCESSORID
		End Get
		Set
			If ((Me._ACCESSORID = Value)  _
						= false) Then
				If Me._TBL_ACCESSOR.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._ACCESSORID = Value
				Me.SendPropertyChanged("ACCESSORID")
			End If
		End Set
	End Property
	
	''' <summary>
	''' The setter does not check length against Char(1). String.Equals treats Nothing on either
	''' side without throwing.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWSOURCE", DbType:="Char(1) NOT NULL", CanBeNull:=false)>  _
	Public Property ROWSOURCE() As String
		Get
			Return Me._ROWSOURCE
		End Get
		Set
			If (String.Equals(Me._ROWSOURCE, Value) = false) Then
				Me.SendPropertyChanging
				Me._ROWSOURCE = Value
				Me.SendPropertyChanged("ROWSOURCE")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Because of DeleteOnNull, setting this to Nothing marks the row for deletion on submit rather
	''' than saving an empty key.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANY_ACL_ACCESSORID_FK", Storage:="_TBL_ACCESSOR", ThisKey:="ACCESSORID", OtherKey:="ACCESSORID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_ACCESSOR() As TBL_ACCESSOR
		Get
			Return Me._TBL_ACCESSOR.Entity
		End Get
		Set
			Dim previousValue As TBL_ACCESSOR = Me._TBL_ACCESSOR.Entity
			' Runs when the accessor differs or was never assigned. On a new row, a first
			' assignment of Nothing still proceeds, leaves ACCESSORID as Guid.Empty and marks the
			' reference as assigned.
			If (((Object.Equals(previousValue, Value) = false)  _
						OrElse (Me._TBL_ACCESSOR.HasLoadedOrAssignedValue = false))  _
						= true) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					' The reference is cleared before removal from the old accessor's collection.
					' If that removal sets this property back to Nothing, the nested call sees no
					' change and returns.
					Me._TBL_ACCESSOR.Entity = Nothing
					previousValue.TBL_COMPANY_ACL.Remove(Me)
				End If
				Me._TBL_ACCESSOR.Entity = Value
				If ((Value Is Nothing)  _
							= false) Then
					Value.TBL_COMPANY_ACL.Add(Me)
					' Writes the field, not the property, so the lock in ACCESSORID's setter is
					' skipped and no separate key event fires.
					Me._ACCESSORID = Value.ACCESSORID
				Else
					Me._ACCESSORID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_ACCESSOR")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANY_ACL_COMPANYID_FK", Storage:="_TBL_COMPANY", ThisKey:="COMPANYID", OtherKey:="COMPANYID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_COMPANY() As TBL_COMPANY
		Get
			Return Me._TBL_COMPANY.Entity
		End Get
		Set
			Dim previousValue As TBL_COMPANY = Me._TBL_COMPANY.Entity
			If (((Object.Equals(previousValue, Value) = false)  _
						OrElse (Me._TBL_COMPANY.HasLoadedOrAssignedValue = false))  _
						= true) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._TBL_COMPANY.Entity = Nothing
					previousValue.TBL_COMPANY_ACL.Remove(Me)
				End If
				Me._TBL_COMPANY.Entity = Value
				If ((Value Is Nothing)  _
							= false) Then
					Value.TBL_COMPANY_ACL.Add(Me)
					Me._COMPANYID = Value.COMPANYID
				Else
					Me._COMPANYID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_COMPANY")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Overridable so a subclass can add its own change handling; nothing is raised when no handler
	''' is attached.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
