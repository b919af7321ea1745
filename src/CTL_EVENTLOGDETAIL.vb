' Maps rows of dbo.CTL_EVENTLOGDETAIL for LINQ to SQL, each holding an EVENTLOGID number, a status
' byte, a date, a details text and optional old and new values. Unlike the other entities it
' implements no change-notification interfaces, so each setter only compares, calls the Changing
' hook, writes the field and calls the Changed hook. No column is marked as primary key, and LINQ
' to SQL refuses insert, update and delete for a table mapped that way, so through a DataContext
' these rows can only be read.
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.CTL_EVENTLOGDETAIL")>  _
Partial Public Class CTL_EVENTLOGDETAIL
	
	''' <summary>
	''' A plain Int column with no association attribute, so nothing ties it to a CTL_EVENTLOG
	''' object.
	''' </summary>
	Private _EVENTLOGID As Integer
	
	''' <summary>
	''' As a Byte it holds 0 to 255, the same range as the TinyInt column.
	''' </summary>
	Private _STATUSNUM As Byte
	
	Private _DETAILDATE As Date
	
	Private _DETAILS As String
	
	Private _OLDVALUE As String
	
	Private _NEWVALUE As String
	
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
	Partial Private Sub OnSTATUSNUMChanging(value As Byte)
    End Sub
	Partial Private Sub OnSTATUSNUMChanged()
    End Sub
	Partial Private Sub OnDETAILDATEChanging(value As Date)
    End Sub
	Partial Private Sub OnDETAILDATEChanged()
    End Sub
	Partial Private Sub OnDETAILSChanging(value As String)
    End Sub
	Partial Private Sub OnDETAILSChanged()
    End Sub
	Partial Private Sub OnOLDVALUEChanging(value As String)
    End Sub
	Partial Private Sub OnOLDVALUEChanged()
    End Sub
	Partial Private Sub OnNEWVALUEChanging(value As String)
    End Sub
	Partial Private Sub OnNEWVALUEChanged()
    End Sub
	#End Region
	
	Public Sub New()
		MyBase.New
		OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EVENTLOGID", DbType:="Int NOT NULL")>  _
	Public Property EVENTLOGID() As Integer
		Get
			Return Me._EVENTLOGID
		End Get
		Set
			' Assigning the value already held calls neither hook.
			If ((Me._EVENTLOGID = value)  _
						= false) Then
				Me.OnEVENTLOGIDChanging(value)
				Me._EVENTLOGID = value
				Me.OnEVENTLOGIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUSNUM", DbType:="TinyInt NOT NULL")>  _
	Public Property STATUSNUM() As Byte
		Get
			Return Me._STATUSNUM
		End Get
		Set
			If ((Me._STATUSNUM = value)  _
						= false) Then
				Me.OnSTATUSNUMChanging(value)
				Me._STATUSNUM = value
				Me.OnSTATUSNUMChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DETAILDATE", DbType:="DateTime NOT NULL")>  _
	Public Property DETAILDATE() As Date
		Get
			Return Me._DETAILDATE
		End Get
		Set
			If ((Me._DETAILDATE = value)  _
						= false) Then
				Me.OnDETAILDATEChanging(value)
				Me._DETAILDATE = value
				Me.OnDETAILDATEChanged
			End If
		End Set
	End Property
	
	''' <summary>
	''' DETAILS is the only required text column here, up to 2000 characters, while OLDVALUE and
	''' NEWVALUE allow NULL and up to 500; the setters enforce none of these limits.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DETAILS", DbType:="NVarChar(2000) NOT NULL", CanBeNull:=false)>  _
	Public Property DETAILS() As String
		Get
			Return Me._DETAILS
		End Get
		Set
			If (String.Equals(Me._DETAILS, value) = false) Then
				Me.OnDETAILSChanging(value)
				Me._DETAILS = value
				Me.OnDETAILSChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OLDVALUE", DbType:="NVarChar(500)")>  _
	Public Property OLDVALUE() As String
		Get
			Return Me._OLDVALUE
		End Get
		Set
			If (String.Equals(Me._OLDVALUE, value) = false) Then
				Me.OnOLDVALUEChanging(value)
				Me._OLDVALUE = value
				Me.OnOLDVALUEChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEWVALUE", DbType:="NVarChar(500)")>  _
	Public Property NEWVALUE() As String
		Get
			Return Me._NEWVALUE
		End Get
		Set
			If (String.Equals(Me._NEWVALUE, value) = false) Then
				Me.OnNEWVALUEChanging(value)
				Me._NEWVALUE = value
				Me.OnNEWVALUEChanged
			End If
		End Set
	End Property
End Class
