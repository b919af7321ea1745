''' <summary>
''' Maps rows of dbo.PROCESS to objects for LINQ to SQL reads: an identifier, a creation date and
''' optional edit date, an active flag, a description and the process text. Loaded rows fill the
''' Storage fields directly; each setter assigns only when the new value differs from the stored one
''' and does nothing else.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.PROCESS")>  _
Public Class PROCESS
	
	Private _PROCESSID As System.Guid
	
	Private _CREATE_DATE As Date
	
	Private _DESCRIPTION As String
	
	Private _EDIT_DATE As System.Nullable(Of Date)
	
	Private _IS_ACTIVE As Boolean
	
	Private _PROCESS1 As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PROCESSID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property PROCESSID() As System.Guid
		Get
			Return Me._PROCESSID
		End Get
		Set
			If ((Me._PROCESSID = value)  _
						= false) Then
				Me._PROCESSID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime NOT NULL")>  _
	Public Property CREATE_DATE() As Date
		Get
			Return Me._CREATE_DATE
		End Get
		Set
			If ((Me._CREATE_DATE = value)  _
						= false) Then
				Me._CREATE_DATE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(256)")>  _
	Public Property DESCRIPTION() As String
		Get
			Return Me._DESCRIPTION
		End Get
		Set
			If (String.Equals(Me._DESCRIPTION, value) = false) Then
				Me._DESCRIPTION = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDIT_DATE", DbType:="DateTime")>  _
	Public Property EDIT_DATE() As System.Nullable(Of Date)
		Get
			Return Me._EDIT_DATE
		End Get
		Set
			' Nullable Equals does not throw when either side has no value: Nothing over Nothing
			' is skipped, and Nothing replaced by a date is stored.
			If (_EDIT_DATE.Equals(value) = false) Then
				Me._EDIT_DATE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_ACTIVE", DbType:="Bit NOT NULL")>  _
	Public Property IS_ACTIVE() As Boolean
		Get
			Return Me._IS_ACTIVE
		End Get
		Set
			If ((Me._IS_ACTIVE = value)  _
						= false) Then
				Me._IS_ACTIVE = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' The column is named PROCESS but the property is PROCESS1, so Name:= links them; removing
	''' Name would make LINQ to SQL look for a column called PROCESS1.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PROCESS", Storage:="_PROCESS1", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property PROCESS1() As String
		Get
			Return Me._PROCESS1
		End Get
		Set
			If (String.Equals(Me._PROCESS1, value) = false) Then
				Me._PROCESS1 = value
			End If
		End Set
	End Property
End Class
