' Maps one row of dbo.TBL_COMPANY_CONTACT for LINQ to SQL, linking a company and a contact by a
' composite key of COMPANYID and CONTACTID, plus a one-character ROWSOURCE column. Keys can be
' written directly until a parent entity is attached. After that, only the TBL_COMPANY and
' TBL_CONTACT setters may change them; these move the row between parents' TBL_COMPANY_CONTACT
' collections and copy the parent's Guid. Every write raises changing then changed notifications.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.TBL_COMPANY_CONTACT")>  _
Public Class TBL_COMPANY_CONTACT
    Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	''' <summary>
	''' Reused for every PropertyChanging event, since no property name is passed.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _COMPANYID As System.Guid
	
	Private _CONTACTID As System.Guid
	
	Private _ROWSOURCE As String
	
	Private _TBL_COMPANY As EntityRef(Of TBL_COMPANY)
	
	Private _TBL_CONTACT As EntityRef(Of TBL_CONTACT)
	
    ''' <summary>
    ''' Empty default references keep HasLoadedOrAssignedValue false, so the key setters accept
    ''' values until a parent is attached.
    ''' </summary>
    Public Sub New()
        MyBase.New
		Me._TBL_COMPANY = CType(Nothing,EntityRef(Of TBL_COMPANY))
		Me._TBL_CONTACT = CType(Nothing,EntityRef(Of TBL_CONTACT))
    End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property COMPANYID() As System.Guid
		Get
			Return Me._COMPANYID
		End Get
		Set
			If ((Me._COMPANYID = Value)  _
						= false) Then
				' An attached company locks COMPANYID; change TBL_COMPANY instead.
				If Me._TBL_COMPANY.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._COMPANYID = Value
				Me.SendPropertyChanged("COMPANYID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property CONTACTID() As System.Guid
		Get
			Return Me._CONTACTID
		End Get
		Set
			If ((Me._CONTACTID = Value)  _
						= false) Then
				If Me._TBL_CONTACT.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._CONTACTID = Value
				Me.SendPropertyChanged("CONTACTID")
			End If
		End Set
	End Property
	
	''' <summary>
	''' The column is Char(1) NOT NULL, but the setter accepts any string, including Nothing, and
	''' only skips the events when the value is unchanged.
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
	''' With DeleteOnNull, setting the company to Nothing marks this row for deletion when changes
	''' are submitted.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANY_CONTACT_COMPANYID_FK", Storage:="_TBL_COMPANY", ThisKey:="COMPANYID", OtherKey:="COMPANYID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_COMPANY() As TBL_COMPANY
		Get
			Return Me._TBL_COMPANY.Entity
		End Get
		Set
			Dim previousValue As TBL_COMPANY = Me._TBL_COMPANY.Entity
			' Proceeds if the company differs or the reference was never set. So the first
			' assignment, even of Nothing, marks the reference as assigned, which from then on
			' locks COMPANYID.
			If (((Object.Equals(previousValue, Value) = false)  _
						OrElse (Me._TBL_COMPANY.HasLoadedOrAssignedValue = false))  _
						= true) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					' The reference is emptied before the old company's collection is updated. A
					' nested call back into this setter then sees no change.
					Me._TBL_COMPANY.Entity = Nothing
					previousValue.TBL_COMPANY_CONTACT.Remove(Me)
				End If
				Me._TBL_COMPANY.Entity = Value
				If ((Value Is Nothing)  _
							= false) Then
					Value.TBL_COMPANY_CONTACT.Add(Me)
					Me._COMPANYID = Value.COMPANYID
				Else
					' Detaching resets the key to Guid.Empty rather than keeping the old company's
					' Guid.
					Me._COMPANYID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_COMPANY")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="COMPANY_CONTACT_CONTACTID_FK", Storage:="_TBL_CONTACT", ThisKey:="CONTACTID", OtherKey:="CONTACTID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_CONTACT() As TBL_CONTACT
		Get
			Return Me._TBL_CONTACT.Entity
		End Get
		Set
			' Mirrors TBL_COMPANY: detach from the old contact, attach to the new one, then copy
			' its CONTACTID or reset to Guid.Empty.
			Dim previousValue As TBL_CONTACT = Me._TBL_CONTACT.Entity
			If (((Object.Equals(previousValue, Value) = false)  _
						OrElse (Me._TBL_CONTACT.HasLoadedOrAssignedValue = false))  _
						= true) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._TBL_CONTACT.Entity = Nothing
					previousValue.TBL_COMPANY_CONTACT.Remove(Me)
				End If
				Me._TBL_CONTACT.Entity = Value
				If ((Value Is Nothing)  _
							= false) Then
					Value.TBL_COMPANY_CONTACT.Add(Me)
					' Set through the field so the CONTACTID setter's lock and events are
					' bypassed; only the TBL_CONTACT change is announced.
					Me._CONTACTID = Value.CONTACTID
				Else
					Me._CONTACTID = CType(Nothing,System.Guid)
				End If
				Me.SendPropertyChanged("TBL_CONTACT")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	''' <summary>
	''' A new args object is built per call because, unlike the changing event, this one names the
	''' property.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
