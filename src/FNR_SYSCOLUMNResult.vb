' Carries one row of column metadata materialized by LINQ to SQL, with one property per result
' column and no logic beyond storing values. Each ColumnAttribute names a private field as
' Storage, so materialization writes the fields directly and the property setters run only when
' other code assigns a property. No attribute gives a Name, so each result column must match its
' property's name for the value to arrive. Every value column uses a Nullable type and every text
' column uses a String, so a database NULL becomes Nothing instead of failing the read.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class FNR_SYSCOLUMNResult
	
	''' <summary>
	''' Starts as Nothing; LINQ to SQL fills it through the Storage mapping on COLUMNID, not through
	''' the setter.
	''' </summary>
	Private _COLUMNID As System.Nullable(Of Guid)
	
	''' <summary>
	''' Like every String field here, this stays Nothing when the result column is NULL, which is
	''' not the same as an empty string.
	''' </summary>
	Private _ALIASNAME As String
	
	Private _CALCDEFINITION As String
	
	Private _CALCDISPLAY As String
	
	Private _CAN_DELETE As System.Nullable(Of Boolean)
	
	Private _CAN_RESIZE As System.Nullable(Of Boolean)
	
	Private _CHANGE_DATATYPE As System.Nullable(Of Boolean)
	
	Private _COLUMNNAME As String
	
	''' <summary>
	''' Byte covers only 0 to 255, the same range as the TinyInt column it is mapped to.
	''' </summary>
	Private _COLUMNTYPE As System.Nullable(Of Byte)
	
	Private _CREATE_DATE As System.Nullable(Of Date)
	
	Private _CREATEUSERID As System.Nullable(Of Guid)
	
	Private _DATATYPEID As System.Nullable(Of Byte)
	
	Private _DECIMAL_PRECISION As System.Nullable(Of Byte)
	
	Private _DEFAULT_VALUE As String
	
	Private _DESCRIPTION As String
	
	Private _DISPLAYNAME As String
	
	Private _EDIT_DATE As System.Nullable(Of Date)
	
	Private _EDITUSERID As System.Nullable(Of Guid)
	
	Private _EVENT_ON_CHANGE As String
	
	Private _EVENT_ON_FOCUS As String
	
	Private _EVENT_ON_LOST_FOCUS As String
	
	Private _FIELD_FORMAT As String
	
	Private _IS_ALLOW_BLANKS As System.Nullable(Of Boolean)
	
	Private _IS_CUSTOM As System.Nullable(Of Boolean)
	
	Private _IS_PRIMARY_FIELD As System.Nullable(Of Boolean)
	
	Private _IS_PROTECTED As System.Nullable(Of Boolean)
	
	Private _IS_TRACKED As System.Nullable(Of Boolean)
	
	Private _ISDEFINEFIELD As System.Nullable(Of Boolean)
	
	Private _ISDISPLAYED As System.Nullable(Of Boolean)
	
	Private _ISNULLABLE As System.Nullable(Of Boolean)
	
	Private _ITEM As System.Nullable(Of Guid)
	
	''' <summary>
	''' Short holds -32768 to 32767, the same range as the SmallInt column.
	''' </summary>
	Private _LENGTH As System.Nullable(Of Short)
	
	Private _MIN_COLUMN_LENGTH As System.Nullable(Of Short)
	
	Private _OLEDBNAME As String
	
	Private _OLEDBTYPENUM As System.Nullable(Of Byte)
	
	Private _ORDINAL As System.Nullable(Of Short)
	
	Private _PICKLISTID_COLUMNID As String
	
	Private _RECORDIDENTIFIER As System.Nullable(Of Byte)
	
	Private _REF_JOINCOLUMN As String
	
	Private _REF_REALCOLUMN As String
	
	Private _REF_REALCOLUMNID As System.Nullable(Of Guid)
	
	Private _SYNCTYPENUM As System.Nullable(Of Byte)
	
	Private _TABLEID As System.Nullable(Of Guid)
	
	Private _UPDATETYPE As System.Nullable(Of Byte)
	
	Private _VALIDACCESSLEVELS As System.Nullable(Of Byte)
	
	''' <summary>
	''' LINQ to SQL needs a public parameterless constructor to create each result object before it
	''' fills the fields, so adding required arguments here would stop materialization.
	''' </summary>
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Renaming this property changes the result column LINQ to SQL looks for, and renaming
	''' _COLUMNID without updating the Storage string makes the mapping fail.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNID", DbType:="UniqueIdentifier")>  _
	Public Property COLUMNID() As System.Nullable(Of Guid)
		Get
			' Returns the Nullable as stored; HasValue is False when the row held NULL.
			Return Me._COLUMNID
		End Get
		Set
			' Nullable.Equals treats two empty values as equal and treats an empty value as
			' unequal to any Guid, so assigning Nothing over a stored Guid does replace it.
			If (Me._COLUMNID.Equals(value) = false) Then
				' Reached only for a different value; no event or other side effect follows, so
				' the comparison only skips writing an equal value.
				Me._COLUMNID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' The NVarChar(64) size belongs to the database mapping only; the setter stores a string of
	''' any length without checking it.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ALIASNAME", DbType:="NVarChar(64)")>  _
	Public Property ALIASNAME() As String
		Get
			Return Me._ALIASNAME
		End Get
		Set
			' String.Equals here is ordinal and case-sensitive: "abc" over "ABC" is stored,
			' Nothing over Nothing is skipped, and "" over Nothing is stored because the two are
			' not equal.
			If (String.Equals(Me._ALIASNAME, value) = false) Then
				Me._ALIASNAME = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Up to 500 characters in the database, the same bound as CALCDISPLAY, DEFAULT_VALUE and
	''' FIELD_FORMAT.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CALCDEFINITION", DbType:="NVarChar(500)")>  _
	Public Property CALCDEFINITION() As String
		Get
			Return Me._CALCDEFINITION
		End Get
		Set
			If (String.Equals(Me._CALCDEFINITION, value) = false) Then
				Me._CALCDEFINITION = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CALCDISPLAY", DbType:="NVarChar(500)")>  _
	Public Property CALCDISPLAY() As String
		Get
			Return Me._CALCDISPLAY
		End Get
		Set
			If (String.Equals(Me._CALCDISPLAY, value) = false) Then
				Me._CALCDISPLAY = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Bit maps to a three-state Nullable(Of Boolean); in a Visual Basic If, a Nothing value acts
	''' as False, so callers that must tell NULL apart from False need to check HasValue.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CAN_DELETE", DbType:="Bit")>  _
	Public Property CAN_DELETE() As System.Nullable(Of Boolean)
		Get
			Return Me._CAN_DELETE
		End Get
		Set
			' Two Nothing values compare equal and Nothing never equals True or False, so
			' switching between NULL and False still assigns.
			If (Me._CAN_DELETE.Equals(value) = false) Then
				Me._CAN_DELETE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CAN_RESIZE", DbType:="Bit")>  _
	Public Property CAN_RESIZE() As System.Nullable(Of Boolean)
		Get
			Return Me._CAN_RESIZE
		End Get
		Set
			If (Me._CAN_RESIZE.Equals(value) = false) Then
				Me._CAN_RESIZE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CHANGE_DATATYPE", DbType:="Bit")>  _
	Public Property CHANGE_DATATYPE() As System.Nullable(Of Boolean)
		Get
			Return Me._CHANGE_DATATYPE
		End Get
		Set
			If (Me._CHANGE_DATATYPE.Equals(value) = false) Then
				Me._CHANGE_DATATYPE = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Holds the name exactly as returned, with no trimming or case change, so later comparisons
	''' see the database text unchanged.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNNAME", DbType:="NVarChar(64)")>  _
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
	''' Values above 255 cannot be stored: CByte(256) throws OverflowException before the setter
	''' runs.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNTYPE", DbType:="TinyInt")>  _
	Public Property COLUMNTYPE() As System.Nullable(Of Byte)
		Get
			Return Me._COLUMNTYPE
		End Get
		Set
			If (Me._COLUMNTYPE.Equals(value) = false) Then
				Me._COLUMNTYPE = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' SQL datetime has a narrower range and coarser precision than .NET Date, so a value set here
	''' may not come back unchanged after a round trip through the database.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime")>  _
	Public Property CREATE_DATE() As System.Nullable(Of Date)
		Get
			Return Me._CREATE_DATE
		End Get
		Set
			' Date equality compares ticks and ignores Kind, so the same tick count marked Local
			' and Utc counts as equal and is not reassigned.
			If (Me._CREATE_DATE.Equals(value) = false) Then
				Me._CREATE_DATE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier")>  _
	Public Property CREATEUSERID() As System.Nullable(Of Guid)
		Get
			Return Me._CREATEUSERID
		End Get
		Set
			If (Me._CREATEUSERID.Equals(value) = false) Then
				Me._CREATEUSERID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Also TinyInt, so any data type code read here lies between 0 and 255 or is Nothing.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATATYPEID", DbType:="TinyInt")>  _
	Public Property DATATYPEID() As System.Nullable(Of Byte)
		Get
			Return Me._DATATYPEID
		End Get
		Set
			If (Me._DATATYPEID.Equals(value) = false) Then
				Me._DATATYPEID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DECIMAL_PRECISION", DbType:="TinyInt")>  _
	Public Property DECIMAL_PRECISION() As System.Nullable(Of Byte)
		Get
			Return Me._DECIMAL_PRECISION
		End Get
		Set
			If (Me._DECIMAL_PRECISION.Equals(value) = false) Then
				Me._DECIMAL_PRECISION = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DEFAULT_VALUE", DbType:="NVarChar(500)")>  _
	Public Property DEFAULT_VALUE() As String
		Get
			Return Me._DEFAULT_VALUE
		End Get
		Set
			If (String.Equals(Me._DEFAULT_VALUE, value) = false) Then
				Me._DEFAULT_VALUE = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' NVarChar(MAX) is the one text column in this class with no fixed size limit.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(MAX)")>  _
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
	
	''' <summary>
	''' At 192 characters this column is wider than the 64 of COLUMNNAME and ALIASNAME, so code that
	''' copies one into the other can exceed the smaller column.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DISPLAYNAME", DbType:="NVarChar(192)")>  _
	Public Property DISPLAYNAME() As String
		Get
			Return Me._DISPLAYNAME
		End Get
		Set
			If (String.Equals(Me._DISPLAYNAME, value) = false) Then
				Me._DISPLAYNAME = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' EDIT_DATE and CREATE_DATE are independent; nothing here keeps the edit date at or after the
	''' create date.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDIT_DATE", DbType:="DateTime")>  _
	Public Property EDIT_DATE() As System.Nullable(Of Date)
		Get
			Return Me._EDIT_DATE
		End Get
		Set
			If (Me._EDIT_DATE.Equals(value) = false) Then
				Me._EDIT_DATE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
	Public Property EDITUSERID() As System.Nullable(Of Guid)
		Get
			Return Me._EDITUSERID
		End Get
		Set
			If (Me._EDITUSERID.Equals(value) = false) Then
				Me._EDITUSERID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' EVENT_ON_CHANGE, EVENT_ON_FOCUS and EVENT_ON_LOST_FOCUS share the 512-character NVarChar
	''' size, and this class only stores them and never evaluates them.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EVENT_ON_CHANGE", DbType:="NVarChar(512)")>  _
	Public Property EVENT_ON_CHANGE() As String
		Get
			Return Me._EVENT_ON_CHANGE
		End Get
		Set
			If (String.Equals(Me._EVENT_ON_CHANGE, value) = false) Then
				Me._EVENT_ON_CHANGE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EVENT_ON_FOCUS", DbType:="NVarChar(512)")>  _
	Public Property EVENT_ON_FOCUS() As String
		Get
			Return Me._EVENT_ON_FOCUS
		End Get
		Set
			If (String.Equals(Me._EVENT_ON_FOCUS, value) = false) Then
				Me._EVENT_ON_FOCUS = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EVENT_ON_LOST_FOCUS", DbType:="NVarChar(512)")>  _
	Public Property EVENT_ON_LOST_FOCUS() As String
		Get
			Return Me._EVENT_ON_LOST_FOCUS
		End Get
		Set
			If (String.Equals(Me._EVENT_ON_LOST_FOCUS, value) = false) Then
				Me._EVENT_ON_LOST_FOCUS = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FIELD_FORMAT", DbType:="NVarChar(500)")>  _
	Public Property FIELD_FORMAT() As String
		Get
			Return Me._FIELD_FORMAT
		End Get
		Set
			If (String.Equals(Me._FIELD_FORMAT, value) = false) Then
				Me._FIELD_FORMAT = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Like the other Bit columns below, a NULL here is Nothing rather than False, so a missing
	''' setting is not the same as a cleared one.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_ALLOW_BLANKS", DbType:="Bit")>  _
	Public Property IS_ALLOW_BLANKS() As System.Nullable(Of Boolean)
		Get
			Return Me._IS_ALLOW_BLANKS
		End Get
		Set
			If (Me._IS_ALLOW_BLANKS.Equals(value) = false) Then
				Me._IS_ALLOW_BLANKS = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_CUSTOM", DbType:="Bit")>  _
	Public Property IS_CUSTOM() As System.Nullable(Of Boolean)
		Get
			Return Me._IS_CUSTOM
		End Get
		Set
			If (Me._IS_CUSTOM.Equals(value) = false) Then
				Me._IS_CUSTOM = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_PRIMARY_FIELD", DbType:="Bit")>  _
	Public Property IS_PRIMARY_FIELD() As System.Nullable(Of Boolean)
		Get
			Return Me._IS_PRIMARY_FIELD
		End Get
		Set
			If (Me._IS_PRIMARY_FIELD.Equals(value) = false) Then
				Me._IS_PRIMARY_FIELD = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_PROTECTED", DbType:="Bit")>  _
	Public Property IS_PROTECTED() As System.Nullable(Of Boolean)
		Get
			Return Me._IS_PROTECTED
		End Get
		Set
			If (Me._IS_PROTECTED.Equals(value) = false) Then
				Me._IS_PROTECTED = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_TRACKED", DbType:="Bit")>  _
	Public Property IS_TRACKED() As System.Nullable(Of Boolean)
		Get
			Return Me._IS_TRACKED
		End Get
		Set
			If (Me._IS_TRACKED.Equals(value) = false) Then
				Me._IS_TRACKED = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISDEFINEFIELD", DbType:="Bit")>  _
	Public Property ISDEFINEFIELD() As System.Nullable(Of Boolean)
		Get
			Return Me._ISDEFINEFIELD
		End Get
		Set
			If (Me._ISDEFINEFIELD.Equals(value) = false) Then
				Me._ISDEFINEFIELD = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISDISPLAYED", DbType:="Bit")>  _
	Public Property ISDISPLAYED() As System.Nullable(Of Boolean)
		Get
			Return Me._ISDISPLAYED
		End Get
		Set
			If (Me._ISDISPLAYED.Equals(value) = false) Then
				Me._ISDISPLAYED = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISNULLABLE", DbType:="Bit")>  _
	Public Property ISNULLABLE() As System.Nullable(Of Boolean)
		Get
			Return Me._ISNULLABLE
		End Get
		Set
			If (Me._ISNULLABLE.Equals(value) = false) Then
				Me._ISNULLABLE = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' ITEM is mapped to UniqueIdentifier like the other Guid columns; the setter compares Guids by
	''' value.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ITEM", DbType:="UniqueIdentifier")>  _
	Public Property ITEM() As System.Nullable(Of Guid)
		Get
			Return Me._ITEM
		End Get
		Set
			If (Me._ITEM.Equals(value) = false) Then
				Me._ITEM = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' SmallInt limits values to -32768 through 32767; CShort(40000) throws OverflowException
	''' before reaching the setter.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LENGTH", DbType:="SmallInt")>  _
	Public Property LENGTH() As System.Nullable(Of Short)
		Get
			Return Me._LENGTH
		End Get
		Set
			If (Me._LENGTH.Equals(value) = false) Then
				Me._LENGTH = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' No check relates this value to LENGTH, so a row can hold a minimum larger than LENGTH
	''' without any error here.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MIN_COLUMN_LENGTH", DbType:="SmallInt")>  _
	Public Property MIN_COLUMN_LENGTH() As System.Nullable(Of Short)
		Get
			Return Me._MIN_COLUMN_LENGTH
		End Get
		Set
			If (Me._MIN_COLUMN_LENGTH.Equals(value) = false) Then
				Me._MIN_COLUMN_LENGTH = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' NVarChar(96) is a size that only this column uses in the class.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OLEDBNAME", DbType:="NVarChar(96)")>  _
	Public Property OLEDBNAME() As String
		Get
			Return Me._OLEDBNAME
		End Get
		Set
			If (String.Equals(Me._OLEDBNAME, value) = false) Then
				Me._OLEDBNAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OLEDBTYPENUM", DbType:="TinyInt")>  _
	Public Property OLEDBTYPENUM() As System.Nullable(Of Byte)
		Get
			Return Me._OLEDBTYPENUM
		End Get
		Set
			If (Me._OLEDBTYPENUM.Equals(value) = false) Then
				Me._OLEDBTYPENUM = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Stored as read; this class does not sort or renumber by ORDINAL, so any ordering must come
	''' from the caller or the query.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORDINAL", DbType:="SmallInt")>  _
	Public Property ORDINAL() As System.Nullable(Of Short)
		Get
			Return Me._ORDINAL
		End Get
		Set
			If (Me._ORDINAL.Equals(value) = false) Then
				Me._ORDINAL = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Although its name ends in ID, this column is NVarChar(64) text and not a Guid, so comparing
	''' it with a Guid column needs an explicit conversion such as Guid.Parse, which throws on text
	''' that is not a Guid.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PICKLISTID_COLUMNID", DbType:="NVarChar(64)")>  _
	Public Property PICKLISTID_COLUMNID() As String
		Get
			Return Me._PICKLISTID_COLUMNID
		End Get
		Set
			If (String.Equals(Me._PICKLISTID_COLUMNID, value) = false) Then
				Me._PICKLISTID_COLUMNID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORDIDENTIFIER", DbType:="TinyInt")>  _
	Public Property RECORDIDENTIFIER() As System.Nullable(Of Byte)
		Get
			Return Me._RECORDIDENTIFIER
		End Get
		Set
			If (Me._RECORDIDENTIFIER.Equals(value) = false) Then
				Me._RECORDIDENTIFIER = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' REF_JOINCOLUMN and REF_REALCOLUMN hold column names as NVarChar(64) text, while
	''' REF_REALCOLUMNID below holds a Guid; nothing here keeps the name and the Guid in agreement.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REF_JOINCOLUMN", DbType:="NVarChar(64)")>  _
	Public Property REF_JOINCOLUMN() As String
		Get
			Return Me._REF_JOINCOLUMN
		End Get
		Set
			If (String.Equals(Me._REF_JOINCOLUMN, value) = false) Then
				Me._REF_JOINCOLUMN = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REF_REALCOLUMN", DbType:="NVarChar(64)")>  _
	Public Property REF_REALCOLUMN() As String
		Get
			Return Me._REF_REALCOLUMN
		End Get
		Set
			If (String.Equals(Me._REF_REALCOLUMN, value) = false) Then
				Me._REF_REALCOLUMN = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REF_REALCOLUMNID", DbType:="UniqueIdentifier")>  _
	Public Property REF_REALCOLUMNID() As System.Nullable(Of Guid)
		Get
			Return Me._REF_REALCOLUMNID
		End Get
		Set
			If (Me._REF_REALCOLUMNID.Equals(value) = false) Then
				Me._REF_REALCOLUMNID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCTYPENUM", DbType:="TinyInt")>  _
	Public Property SYNCTYPENUM() As System.Nullable(Of Byte)
		Get
			Return Me._SYNCTYPENUM
		End Get
		Set
			If (Me._SYNCTYPENUM.Equals(value) = false) Then
				Me._SYNCTYPENUM = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' TABLEID is a nullable Guid, so a row without a table reference reads as Nothing rather than
	''' Guid.Empty.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLEID", DbType:="UniqueIdentifier")>  _
	Public Property TABLEID() As System.Nullable(Of Guid)
		Get
			Return Me._TABLEID
		End Get
		Set
			If (Me._TABLEID.Equals(value) = false) Then
				Me._TABLEID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UPDATETYPE", DbType:="TinyInt")>  _
	Public Property UPDATETYPE() As System.Nullable(Of Byte)
		Get
			Return Me._UPDATETYPE
		End Get
		Set
			If (Me._UPDATETYPE.Equals(value) = false) Then
				Me._UPDATETYPE = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' VALIDACCESSLEVELS is held as a single TinyInt Byte; this class gives no meaning to
	''' individual values.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VALIDACCESSLEVELS", DbType:="TinyInt")>  _
	Public Property VALIDACCESSLEVELS() As System.Nullable(Of Byte)
		Get
			Return Me._VALIDACCESSLEVELS
		End Get
		Set
			' Follows the same pattern as every setter: compare first, then write only on a
			' difference.
			If (Me._VALIDACCESSLEVELS.Equals(value) = false) Then
				Me._VALIDACCESSLEVELS = value
			End If
		End Set
	End Property
End Class
