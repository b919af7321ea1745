' Maps each row of dbo.VWX_ENTITYINFO to one object for LINQ to SQL queries, with one property per
' column, so an object holds entity, table and column values side by side. Every ColumnAttribute
' names a private field as Storage, so LINQ to SQL writes those fields directly when it
' materializes results and the property setters run only when other code assigns. Each setter
' compares first and stores only a differing value, and raises no events. No member is marked
' IsPrimaryKey, so a DataContext does not track changes to these objects and SubmitChanges does
' not write assignments back.
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.VWX_ENTITYINFO")> _
Public Class VWX_ENTITYINFO
	
	''' <summary>
	''' LINQ to SQL fills this field through Storage from the NVarChar(64) NOT NULL column, so the
	''' ENTITYNAME setter does not run on load.
	''' </summary>
	Private _ENTITYNAME As String
	
	Private _ENTITYDISPLAY As String
	
	''' <summary>
	''' Byte matches the TinyInt column, so values range from 0 to 255.
	''' </summary>
	Private _ENTITYTYPENUM As Byte
	
	''' <summary>
	''' Holds Guid.Empty until a row is loaded or a value is assigned.
	''' </summary>
	Private _TABLEID As System.Guid
	
	Private _TABLENAME As String
	
	Private _TABLEDISPLAY As String
	
	Private _TABLETYPENUM As Byte
	
	Private _ISPRIMARYTABLE As Boolean
	
	Private _COLUMNID As System.Guid
	
	Private _COLUMNNAME As String
	
	Private _COLUMNDISPLAY As String
	
	''' <summary>
	''' Its column has neither NOT NULL nor CanBeNull:=false, so this field can be Nothing after a
	''' query.
	''' </summary>
	Private _ALIASNAME As String
	
	''' <summary>
	''' Short matches the SmallInt column, so values range from -32768 to 32767.
	''' </summary>
	Private _ORDINAL As Short
	
	Private _TYPENUM As Byte
	
	''' <summary>
	''' Backed by a nullable VarChar(18) column, which is non-Unicode at the database, so this field
	''' can be Nothing.
	''' </summary>
	Private _COLUMNTYPE As String
	
	Private _ACTDATATYPE As String
	
	Private _PHYDATATYPE As String
	
	Private _DOMAIN As String
	
	Private _ISCUSTOM As Boolean
	
	Private _ISDISPLAYED As Boolean
	
	Private _ISDEFINEFIELD As Boolean
	
	Private _ISNULLABLE As Boolean
	
	''' <summary>
	''' Nullable because the SmallInt column allows NULL; a NULL row leaves HasValue False rather
	''' than 0.
	''' </summary>
	Private _LENGTH As Nullable(Of Short)
	
	''' <summary>
	''' Nullable for the same reason as _LENGTH, over a TinyInt column.
	''' </summary>
	Private _DECIMALPRECISION As Nullable(Of Byte)
	
	Private _PICKLIST As String
	
	''' <summary>
	''' LINQ to SQL needs this parameterless constructor to create one instance per result row
	''' before it fills the Storage fields.
	''' </summary>
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' CanBeNull:=false declares that the column never holds NULL; the 64-character limit lives
	''' only in DbType, and the setter accepts a string of any length.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITYNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property ENTITYNAME() As String
		Get
			Return Me._ENTITYNAME
		End Get
		Set
			' The shared String.Equals overload compares ordinally and accepts Nothing on either
			' side: Nothing over Nothing skips the write, while "Abc" over "ABC" is stored because
			' case differs.
			If (String.Equals(Me._ENTITYNAME, value) = false) Then
				Me._ENTITYNAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITYDISPLAY", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property ENTITYDISPLAY() As String
		Get
			Return Me._ENTITYDISPLAY
		End Get
		Set
			If (String.Equals(Me._ENTITYDISPLAY, value) = false) Then
				Me._ENTITYDISPLAY = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITYTYPENUM", DbType:="TinyInt NOT NULL")>  _
	Public Property ENTITYTYPENUM() As Byte
		Get
			Return Me._ENTITYTYPENUM
		End Get
		Set
			' The second "= false" turns the equality test into an inequality test; with current 3
			' and value 3 the test is False and nothing is written.
			If ((Me._ENTITYTYPENUM = value)  _
						= false) Then
				Me._ENTITYTYPENUM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLEID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property TABLEID() As System.Guid
		Get
			Return Me._TABLEID
		End Get
		Set
			' Guid equality compares the whole value, so any Guid that differs in even one byte is
			' stored.
			If ((Me._TABLEID = value)  _
						= false) Then
				Me._TABLEID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLENAME", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property TABLENAME() As String
		Get
			Return Me._TABLENAME
		End Get
		Set
			If (String.Equals(Me._TABLENAME, value) = false) Then
				Me._TABLENAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLEDISPLAY", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property TABLEDISPLAY() As String
		Get
			Return Me._TABLEDISPLAY
		End Get
		Set
			If (String.Equals(Me._TABLEDISPLAY, value) = false) Then
				Me._TABLEDISPLAY = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLETYPENUM", DbType:="TinyInt NOT NULL")>  _
	Public Property TABLETYPENUM() As Byte
		Get
			Return Me._TABLETYPENUM
		End Get
		Set
			If ((Me._TABLETYPENUM = value)  _
						= false) Then
				Me._TABLETYPENUM = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Bit maps to Boolean; the field is False until a row loads.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISPRIMARYTABLE", DbType:="Bit NOT NULL")>  _
	Public Property ISPRIMARYTABLE() As Boolean
		Get
			Return Me._ISPRIMARYTABLE
		End Get
		Set
			If ((Me._ISPRIMARYTABLE = value)  _
						= false) Then
				Me._ISPRIMARYTABLE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNID", DbType:="UniqueIdentifier NOT NULL")>  _
	Public Property COLUMNID() As System.Guid
		Get
			Return Me._COLUMNID
		End Get
		Set
			If ((Me._COLUMNID = value)  _
						= false) Then
				Me._COLUMNID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
	Public Property COLUMNNAME() As String
		Get
			Return Me._COLUMNNAME
		End Get
		Set
			If (String.Equals(Me._COLUMNNAME, value) = false) Then
				Me._COLUMNNAME = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' This display column allows 192 characters, three times the 64 of the entity and table
	''' display columns.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNDISPLAY", DbType:="NVarChar(192) NOT NULL", CanBeNull:=false)>  _
	Public Property COLUMNDISPLAY() As String
		Get
			Return Me._COLUMNDISPLAY
		End Get
		Set
			If (String.Equals(Me._COLUMNDISPLAY, value) = false) Then
				Me._COLUMNDISPLAY = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' No NOT NULL in DbType and no CanBeNull:=false, so LINQ to SQL treats NULL as allowed and
	''' ALIASNAME may return Nothing.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ALIASNAME", DbType:="NVarChar(64)")>  _
	Public Property ALIASNAME() As String
		Get
			Return Me._ALIASNAME
		End Get
		Set
			If (String.Equals(Me._ALIASNAME, value) = false) Then
				Me._ALIASNAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORDINAL", DbType:="SmallInt NOT NULL")>  _
	Public Property ORDINAL() As Short
		Get
			Return Me._ORDINAL
		End Get
		Set
			' Example: current 5, value 7 makes the test True, so 7 is stored.
			If ((Me._ORDINAL = value)  _
						= false) Then
				Me._ORDINAL = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPENUM", DbType:="TinyInt NOT NULL")>  _
	Public Property TYPENUM() As Byte
		Get
			Return Me._TYPENUM
		End Get
		Set
			If ((Me._TYPENUM = value)  _
						= false) Then
				Me._TYPENUM = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Mapped as nullable VarChar(18); COLUMNTYPE may return Nothing even though most string
	''' properties here cannot.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNTYPE", DbType:="VarChar(18)")>  _
	Public Property COLUMNTYPE() As String
		Get
			Return Me._COLUMNTYPE
		End Get
		Set
			If (String.Equals(Me._COLUMNTYPE, value) = false) Then
				Me._COLUMNTYPE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTDATATYPE", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property ACTDATATYPE() As String
		Get
			Return Me._ACTDATATYPE
		End Get
		Set
			If (String.Equals(Me._ACTDATATYPE, value) = false) Then
				Me._ACTDATATYPE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PHYDATATYPE", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property PHYDATATYPE() As String
		Get
			Return Me._PHYDATATYPE
		End Get
		Set
			If (String.Equals(Me._PHYDATATYPE, value) = false) Then
				Me._PHYDATATYPE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DOMAIN", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
	Public Property DOMAIN() As String
		Get
			Return Me._DOMAIN
		End Get
		Set
			If (String.Equals(Me._DOMAIN, value) = false) Then
				Me._DOMAIN = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISCUSTOM", DbType:="Bit NOT NULL")>  _
	Public Property ISCUSTOM() As Boolean
		Get
			Return Me._ISCUSTOM
		End Get
		Set
			If ((Me._ISCUSTOM = value)  _
						= false) Then
				Me._ISCUSTOM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISDISPLAYED", DbType:="Bit NOT NULL")>  _
	Public Property ISDISPLAYED() As Boolean
		Get
			Return Me._ISDISPLAYED
		End Get
		Set
			If ((Me._ISDISPLAYED = value)  _
						= false) Then
				Me._ISDISPLAYED = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISDEFINEFIELD", DbType:="Bit NOT NULL")>  _
	Public Property ISDEFINEFIELD() As Boolean
		Get
			Return Me._ISDEFINEFIELD
		End Get
		Set
			If ((Me._ISDEFINEFIELD = value)  _
						= false) Then
				Me._ISDEFINEFIELD = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISNULLABLE", DbType:="Bit NOT NULL")>  _
	Public Property ISNULLABLE() As Boolean
		Get
			Return Me._ISNULLABLE
		End Get
		Set
			If ((Me._ISNULLABLE = value)  _
						= false) Then
				Me._ISNULLABLE = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' The column allows NULL, so the property type is Nullable(Of Short) rather than Short.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LENGTH", DbType:="SmallInt")>  _
	Public Property LENGTH() As Nullable(Of Short)
		Get
			Return Me._LENGTH
		End Get
		Set
			' Nullable Equals does not throw when the field is empty: empty against Nothing gives
			' True and skips the write, empty against 50 gives False and stores 50, and 50 against
			' 50 skips it.
			If (Me._LENGTH.Equals(value) = false) Then
				Me._LENGTH = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DECIMALPRECISION", DbType:="TinyInt")>  _
	Public Property DECIMALPRECISION() As Nullable(Of Byte)
		Get
			Return Me._DECIMALPRECISION
		End Get
		Set
			' Example: current 2, value Nothing gives False, so the field becomes empty.
			If (Me._DECIMALPRECISION.Equals(value) = false) Then
				Me._DECIMALPRECISION = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Nullable NVarChar(64); PICKLIST may return Nothing.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PICKLIST", DbType:="NVarChar(64)")>  _
	Public Property PICKLIST() As String
		Get
			Return Me._PICKLIST
		End Get
		Set
			If (String.Equals(Me._PICKLIST, value) = false) Then
				Me._PICKLIST = value
			End If
		End Set
	End Property
	
End Class
