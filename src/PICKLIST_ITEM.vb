''' <summary>
''' Maps each row of dbo.PICKLIST_ITEM to one object for LINQ to SQL queries, holding the item's
''' Guid identifiers, creation and edit stamps, a custom flag, a name and a description. Every
''' column attribute names a private field as Storage, so a DataContext loading a row fills those
''' fields directly and the property setters run only when application code assigns a value. No
''' column sets IsPrimaryKey, so LINQ to SQL can read these rows but will not insert, update or
''' delete them through a DataContext.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.PICKLIST_ITEM")>  _
Public Class PICKLIST_ITEM
	
	Private _PICKLISTITEMID As System.Guid
	
	Private _CREATE_DATE As Date
	
	Private _CREATEUSERID As System.Guid
	
	Private _DESCRIPTION As String
	
	Private _EDIT_DATE As System.Nullable(Of Date)
	
	Private _EDITUSERID As System.Nullable(Of System.Guid)
	
	Private _IS_CUSTOM As Boolean
	
	Private _NAME As String
	
	Private _PICKLISTID As System.Guid
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PICKLISTITEMID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property PICKLISTITEMID() As System.Guid
		Get
			Return Me._PICKLISTITEMID
		End Get
		Set
			If ((Me._PICKLISTITEMID = value)  _
						= false) Then
				Me._PICKLISTITEMID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime NOT NULL")>  _
	Public Property CREATE_DATE() As Date
		Get
			Return Me._CREATE_DATE
		End Get
		Set
			' Date equality compares ticks only and ignores Kind, so assigning a Utc value with
			' the same ticks as a stored Local value counts as equal and the stored Kind stays.
			If ((Me._CREATE_DATE = value)  _
						= false) Then
				Me._CREATE_DATE = value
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
				Me._CREATEUSERID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(128)")>  _
	Public Property DESCRIPTION() As String
		Get
			Return Me._DESCRIPTION
		End Get
		Set
			' String.Equals here is ordinal and accepts Nothing: Nothing over Nothing is skipped,
			' while a change of case only, such as "a" to "A", is stored. The NVarChar(128) length
			' is not checked on assignment.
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
			If (_EDIT_DATE.Equals(value) = false) Then
				Me._EDIT_DATE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
	Public Property EDITUSERID() As System.Nullable(Of System.Guid)
		Get
			Return Me._EDITUSERID
		End Get
		Set
			If (_EDITUSERID.Equals(value) = false) Then
				Me._EDITUSERID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_CUSTOM", DbType:="Bit NOT NULL")>  _
	Public Property IS_CUSTOM() As Boolean
		Get
			Return Me._IS_CUSTOM
		End Get
		Set
			If ((Me._IS_CUSTOM = value)  _
						= false) Then
				Me._IS_CUSTOM = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' CanBeNull:=false tells LINQ to SQL the column never holds NULL, yet after New the field is
	''' Nothing and this setter accepts Nothing.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(442) NOT NULL", CanBeNull:=false)>  _
	Public Property NAME() As String
		Get
			Return Me._NAME
		End Get
		Set
			If (String.Equals(Me._NAME, value) = false) Then
				Me._NAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PICKLISTID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property PICKLISTID() As System.Guid
		Get
			Return Me._PICKLISTID
		End Get
		Set
			If ((Me._PICKLISTID = value)  _
						= false) Then
				Me._PICKLISTID = value
			End If
		End Set
	End Property
End Class
