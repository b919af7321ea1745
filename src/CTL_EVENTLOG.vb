' Maps rows of dbo.CTL_EVENTLOG for LINQ to SQL: a database-numbered log entry with type id,
' source, date, user and SQL user name, linked by foreign key to a TBL_EVENTLOGTYPE row. The type
' is held twice, as the EVENTLOGTYPEID byte and as the object in an EntityRef, and the two setters
' keep these in step. The id may only be set directly while the reference is empty. Setting the
' reference copies its key into the id and moves this entry between the old and new types'
' CTL_EVENTLOG collections.
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_EVENTLOG")>  _
Partial Public Class CTL_EVENTLOG
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	    
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _EVENTLOGID As Integer
	
	Private _EVENTLOGTYPEID As Byte
	
	Private _EVENTSOURCE As String
	
	Private _EVENTDATE As Date
	
	Private _EVENTUSERID As System.Guid
	
	Private _SQLUSER As String
	
	''' <summary>
	''' Its HasLoadedOrAssignedValue decides whether EVENTLOGTYPEID may still be written directly.
	''' </summary>
	Private _TBL_EVENTLOGTYPE As EntityRef(Of TBL_EVENTLOGTYPE)
	
	#Region "Extensibility Method Definitions"
	Partial Private Sub OnLoaded()
    End Sub
	Partial Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
    End Sub
	Partial Private Sub OnCreated()
    End Sub
	Partial Private Sub OnEVENTLOGIDChanging(value As Integer)
    End Sub
	Partial Private Sub OnEVENTLOGIDChanged()
    End Sub
	Partial Private Sub OnEVENTLOGTYPEIDChanging(value As Byte)
    End Sub
	Partial Private Sub OnEVENTLOGTYPEIDChanged()
    End Sub
	Partial Private Sub OnEVENTSOURCEChanging(value As String)
    End Sub
	Partial Private Sub OnEVENTSOURCEChanged()
    End Sub
	Partial Private Sub OnEVENTDATEChanging(value As Date)
    End Sub
	Partial Private Sub OnEVENTDATEChanged()
    End Sub
	Partial Private Sub OnEVENTUSERIDChanging(value As System.Guid)
    End Sub
	Partial Private Sub OnEVENTUSERIDChanged()
    End Sub
	Partial Private Sub OnSQLUSERChanging(value As String)
    End Sub
	Partial Private Sub OnSQLUSERChanged()
    End Sub
	#End Region
	
	Public Sub New()
		MyBase.New
		' Created before OnCreated so both association members can use it from the start; it
		' begins with no loaded or assigned value.
		Me._TBL_EVENTLOGTYPE = New EntityRef(Of TBL_EVENTLOGTYPE)
		OnCreated
	End Sub
	
	''' <summary>
	''' The IDENTITY column assigns this number on insert, and AutoSync.OnInsert has the DataContext
	''' copy the generated value back here afterwards, so before submit the property still holds 0.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EVENTLOGID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property EVENTLOGID() As Integer
		Get
			Return Me._EVENTLOGID
		End Get
		Set
			If ((Me._EVENTLOGID = value)  _
						= false) Then
				Me.OnEVENTLOGIDChanging(value)
				Me.SendPropertyChanging
				Me._EVENTLOGID = value
				Me.SendPropertyChanged("EVENTLOGID")
				Me.OnEVENTLOGIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EVENTLOGTYPEID", DbType:="TinyInt NOT NULL")>  _
	Public Property EVENTLOGTYPEID() As Byte
		Get
			Return Me._EVENTLOGTYPEID
		End Get
		Set
			If ((Me._EVENTLOGTYPEID = value)  _
						= false) Then
				' Once a type object is loaded or assigned, changing only the byte would leave id
				' and object disagreeing, so the setter throws before any hook or event runs;
				' change the type through TBL_EVENTLOGTYPE instead.
				If Me._TBL_EVENTLOGTYPE.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.OnEVENTLOGTYPEIDChanging(value)
				Me.SendPropertyChanging
				Me._EVENTLOGTYPEID = value
				Me.SendPropertyChanged("EVENTLOGTYPEID")
				Me.OnEVENTLOGTYPEIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EVENTSOURCE", DbType:="NVarChar(64)")>  _
	Public Property EVENTSOURCE() As String
		Get
			Return Me._EVENTSOURCE
		End Get
		Set
			If (String.Equals(Me._EVENTSOURCE, value) = false) Then
				Me.OnEVENTSOURCEChanging(value)
				Me.SendPropertyChanging
				Me._EVENTSOURCE = value
				Me.SendPropertyChanged("EVENTSOURCE")
				Me.OnEVENTSOURCEChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EVENTDATE", DbType:="DateTime NOT NULL")>  _
	Public Property EVENTDATE() As Date
		Get
			Return Me._EVENTDATE
		End Get
		Set
			If ((Me._EVENTDATE = value)  _
						= false) Then
				Me.OnEVENTDATEChanging(value)
				Me.SendPropertyChanging
				Me._EVENTDATE = value
				Me.SendPropertyChanged("EVENTDATE")
				Me.OnEVENTDATEChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EVENTUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property EVENTUSERID() As System.Guid
		Get
			Return Me._EVENTUSERID
		End Get
		Set
			If ((Me._EVENTUSERID = value)  _
						= false) Then
				Me.OnEVENTUSERIDChanging(value)
				Me.SendPropertyChanging
				Me._EVENTUSERID = value
				Me.SendPropertyChanged("EVENTUSERID")
				Me.OnEVENTUSERIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SQLUSER", DbType:="NVarChar(16) NOT NULL", CanBeNull:=false)>  _
	Public Property SQLUSER() As String
		Get
			Return Me._SQLUSER
		End Get
		Set
			If (String.Equals(Me._SQLUSER, value) = false) Then
				Me.OnSQLUSERChanging(value)
				Me.SendPropertyChanging
				Me._SQLUSER = value
				Me.SendPropertyChanged("SQLUSER")
				Me.OnSQLUSERChanged
			End If
		End Set
	End Property
	
	''' <summary>
	''' With DeleteOnNull, setting this reference to Nothing and submitting deletes the log row
	''' rather than writing a null key.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="EVENTLOG_EVENTLOGTYPEID_FK", Storage:="_TBL_EVENTLOGTYPE", ThisKey:="EVENTLOGTYPEID", OtherKey:="EVENTLOGTYPEID", IsForeignKey:=true, DeleteOnNull:=true)>  _
	Public Property TBL_EVENTLOGTYPE() As TBL_EVENTLOGTYPE
		Get
			Return Me._TBL_EVENTLOGTYPE.Entity
		End Get
		Set
			Dim previousValue As TBL_EVENTLOGTYPE = Me._TBL_EVENTLOGTYPE.Entity
			' The second condition lets the body run even when the value equals the current
			' Entity, for example assigning Nothing to a never-loaded reference still sets the id
			' to 0.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._TBL_EVENTLOGTYPE.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				' The old type is detached first, clearing the reference and removing this entry
				' from its collection, so the entry is not listed under two types.
				If (Not (previousValue) Is Nothing) Then
					Me._TBL_EVENTLOGTYPE.Entity = Nothing
					previousValue.CTL_EVENTLOG.Remove(Me)
				End If
				Me._TBL_EVENTLOGTYPE.Entity = value
				If (Not (value) Is Nothing) Then
					value.CTL_EVENTLOG.Add(Me)
					' The key goes straight into the field, bypassing the EVENTLOGTYPEID setter,
					' which would throw now that the reference holds a value; no EVENTLOGTYPEID
					' hooks or events fire for it.
					Me._EVENTLOGTYPEID = value.EVENTLOGTYPEID
				Else
					' CType(Nothing, Byte) is 0, so clearing the reference resets the id to 0.
					Me._EVENTLOGTYPEID = CType(Nothing,Byte)
				End If
				Me.SendPropertyChanged("TBL_EVENTLOGTYPE")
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
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
