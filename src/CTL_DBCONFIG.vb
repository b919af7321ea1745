' Maps one row of the dbo.CTL_DBCONFIG table for LINQ to SQL: a configuration entry keyed by a
' Guid, with section, name, value, type and validation text, two flags and audit columns. Each
' public property is backed by the private field named in its Column attribute's Storage, so a
' DataContext can fill fields directly when it loads rows while application code goes through the
' setters. A setter acts only when the new value differs from the field. It then calls the
' Changing hook, SendPropertyChanging, writes the field, calls SendPropertyChanged with the
' property name and finally calls the Changed hook. The two Send methods raise the
' INotifyPropertyChanging and INotifyPropertyChanged events that change tracking and data binding
' listen to.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_DBCONFIG")>  _
Partial Public Class CTL_DBCONFIG
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	    
	''' <summary>
	''' One instance, shared by every object of this class, is reused for each PropertyChanging
	''' raise; its empty property name tells listeners that something is about to change, not which
	''' property.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	''' <summary>
	''' Primary key field; it starts at the Guid default, so code building a new row has to assign
	''' DBCONFIGID itself.
	''' </summary>
	Private _DBCONFIGID As System.Guid
	
	Private _SECTION As String
	
	Private _NAME As String
	
	Private _CONFIGVALUE As String
	
	Private _DISPLAYNAME As String
	
	Private _DESCRIPTION As String
	
	Private _VALUETYPE As String
	
	Private _VALIDATION As String
	
	Private _ISREQUIRED As Boolean
	
	Private _ISCOPIED As Boolean
	
	Private _CREATEUSERID As System.Guid
	
	''' <summary>
	''' Starts at DateTime.MinValue, which is below the range of the SQL DateTime column type, so a
	''' new row needs CREATEDATE set before it is inserted.
	''' </summary>
	Private _CREATEDATE As Date
	
	''' <summary>
	''' Nullable to match the columns without NOT NULL; Nothing is written as database NULL.
	''' </summary>
	Private _EDITUSERID As System.Nullable(Of Guid)
	
	Private _EDITDATE As System.Nullable(Of Date)
	
	#Region "Extensibility Method Definitions"
	Partial Private Sub OnLoaded()
    End Sub
	Partial Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
    End Sub
	Partial Private Sub OnCreated()
    End Sub
	Partial Private Sub OnDBCONFIGIDChanging(value As System.Guid)
    End Sub
	Partial Private Sub OnDBCONFIGIDChanged()
    End Sub
	Partial Private Sub OnSECTIONChanging(value As String)
    End Sub
	Partial Private Sub OnSECTIONChanged()
    End Sub
	Partial Private Sub OnNAMEChanging(value As String)
    End Sub
	Partial Private Sub OnNAMEChanged()
    End Sub
	Partial Private Sub OnCONFIGVALUEChanging(value As String)
    End Sub
	Partial Private Sub OnCONFIGVALUEChanged()
    End Sub
	Partial Private Sub OnDISPLAYNAMEChanging(value As String)
    End Sub
	Partial Private Sub OnDISPLAYNAMEChanged()
    End Sub
	Partial Private Sub OnDESCRIPTIONChanging(value As String)
    End Sub
	Partial Private Sub OnDESCRIPTIONChanged()
    End Sub
	Partial Private Sub OnVALUETYPEChanging(value As String)
    End Sub
	Partial Private Sub OnVALUETYPEChanged()
    End Sub
	Partial Private Sub OnVALIDATIONChanging(value As String)
    End Sub
	Partial Private Sub OnVALIDATIONChanged()
    End Sub
	Partial Private Sub OnISREQUIREDChanging(value As Boolean)
    End Sub
	Partial Private Sub OnISREQUIREDChanged()
    End Sub
	Partial Private Sub OnISCOPIEDChanging(value As Boolean)
    End Sub
	Partial Private Sub OnISCOPIEDChanged()
    End Sub
	Partial Private Sub OnCREATEUSERIDChanging(value As System.Guid)
    End Sub
	Partial Private Sub OnCREATEUSERIDChanged()
    End Sub
	Partial Private Sub OnCREATEDATEChanging(value As Date)
    End Sub
	Partial Private Sub OnCREATEDATEChanged()
    End Sub
	Partial Private Sub OnEDITUSERIDChanging(value As System.Nullable(Of Guid))
    End Sub
	Partial Private Sub OnEDITUSERIDChanged()
    End Sub
	Partial Private Sub OnEDITDATEChanging(value As System.Nullable(Of Date))
    End Sub
	Partial Private Sub OnEDITDATEChanged()
    End Sub
	#End Region
	
	''' <summary>
	''' Fields keep their type defaults here; OnCreated is the one point where another part of this
	''' partial class can initialise a new instance, and the call does nothing if that part gives it
	''' no body.
	''' </summary>
	Public Sub New()
		MyBase.New
		OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DBCONFIGID", DbType:="UniqueIdentifier NOT NULL", IsPrimaryKey:=true)>  _
	Public Property DBCONFIGID() As System.Guid
		Get
			Return Me._DBCONFIGID
		End Get
		Set
			' The equality test keeps change tracking quiet: writing back the value the field
			' already holds calls no hooks and raises no events.
			If ((Me._DBCONFIGID = value)  _
						= false) Then
				' The hook runs while the field still holds the old value and receives the
				' proposed one, so it can compare them before anything is notified.
				Me.OnDBCONFIGIDChanging(value)
				' PropertyChanging is raised before the field is overwritten; a DataContext
				' tracking this object uses that moment to keep a copy of the original values.
				Me.SendPropertyChanging
				Me._DBCONFIGID = value
				Me.SendPropertyChanged("DBCONFIGID")
				Me.OnDBCONFIGIDChanged
			End If
		End Set
	End Property
	
	''' <summary>
	''' The column type limits SECTION to 32 characters, but the setter checks neither length nor
	''' Nothing, so an overlong or missing value is not caught here and reaches the database on
	''' submit.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECTION", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property SECTION() As String
		Get
			Return Me._SECTION
		End Get
		Set
			' String.Equals treats two Nothing values as equal and compares ordinally, so changing
			' "Mail" to "MAIL" counts as a change and raises both events.
			If (String.Equals(Me._SECTION, value) = false) Then
				Me.OnSECTIONChanging(value)
				Me.SendPropertyChanging
				Me._SECTION = value
				Me.SendPropertyChanged("SECTION")
				Me.OnSECTIONChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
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
	
	''' <summary>
	''' The value is held as text of up to 512 characters whatever VALUETYPE says; nothing in this
	''' class converts it or checks it against VALIDATION.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONFIGVALUE", DbType:="NVarChar(512)")>  _
	Public Property CONFIGVALUE() As String
		Get
			Return Me._CONFIGVALUE
		End Get
		Set
			If (String.Equals(Me._CONFIGVALUE, value) = false) Then
				Me.OnCONFIGVALUEChanging(value)
				Me.SendPropertyChanging
				Me._CONFIGVALUE = value
				Me.SendPropertyChanged("CONFIGVALUE")
				Me.OnCONFIGVALUEChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DISPLAYNAME", DbType:="NVarChar(256)")>  _
	Public Property DISPLAYNAME() As String
		Get
			Return Me._DISPLAYNAME
		End Get
		Set
			If (String.Equals(Me._DISPLAYNAME, value) = false) Then
				Me.OnDISPLAYNAMEChanging(value)
				Me.SendPropertyChanging
				Me._DISPLAYNAME = value
				Me.SendPropertyChanged("DISPLAYNAME")
				Me.OnDISPLAYNAMEChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(1024)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VALUETYPE", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property VALUETYPE() As String
		Get
			Return Me._VALUETYPE
		End Get
		Set
			If (String.Equals(Me._VALUETYPE, value) = false) Then
				Me.OnVALUETYPEChanging(value)
				Me.SendPropertyChanging
				Me._VALUETYPE = value
				Me.SendPropertyChanged("VALUETYPE")
				Me.OnVALUETYPEChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VALIDATION", DbType:="NVarChar(256)")>  _
	Public Property VALIDATION() As String
		Get
			Return Me._VALIDATION
		End Get
		Set
			If (String.Equals(Me._VALIDATION, value) = false) Then
				Me.OnVALIDATIONChanging(value)
				Me.SendPropertyChanging
				Me._VALIDATION = value
				Me.SendPropertyChanged("VALIDATION")
				Me.OnVALIDATIONChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISREQUIRED", DbType:="Bit NOT NULL")>  _
	Public Property ISREQUIRED() As Boolean
		Get
			Return Me._ISREQUIRED
		End Get
		Set
			If ((Me._ISREQUIRED = value)  _
						= false) Then
				Me.OnISREQUIREDChanging(value)
				Me.SendPropertyChanging
				Me._ISREQUIRED = value
				Me.SendPropertyChanged("ISREQUIRED")
				Me.OnISREQUIREDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISCOPIED", DbType:="Bit NOT NULL")>  _
	Public Property ISCOPIED() As Boolean
		Get
			Return Me._ISCOPIED
		End Get
		Set
			If ((Me._ISCOPIED = value)  _
						= false) Then
				Me.OnISCOPIEDChanging(value)
				Me.SendPropertyChanging
				Me._ISCOPIED = value
				Me.SendPropertyChanged("ISCOPIED")
				Me.OnISCOPIEDChanged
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
			' DateTime equality compares ticks only and ignores Kind, so assigning the same
			' instant tagged local instead of UTC is not treated as a change.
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
	Public Property EDITUSERID() As System.Nullable(Of Guid)
		Get
			Return Me._EDITUSERID
		End Get
		Set
			' Nullable Equals treats Nothing against Nothing as equal, so no events follow; going
			' from Nothing to a Guid, or from a Guid back to Nothing, counts as a change.
			If (Me._EDITUSERID.Equals(value) = false) Then
				Me.OnEDITUSERIDChanging(value)
				Me.SendPropertyChanging
				Me._EDITUSERID = value
				Me.SendPropertyChanged("EDITUSERID")
				Me.OnEDITUSERIDChanged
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
				Me.OnEDITDATEChanging(value)
				Me.SendPropertyChanging
				Me._EDITDATE = value
				Me.SendPropertyChanged("EDITDATE")
				Me.OnEDITDATEChanged
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging 
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Overridable so a derived class can intercept the notification; the Nothing test on the
	''' event's hidden backing field skips the raise when no handler is attached.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	''' <summary>
	''' A new args object is built on each call because it carries the changed property's name; the
	''' backing-field check avoids that allocation when nobody listens.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
