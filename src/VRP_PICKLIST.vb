' Maps rows of dbo.VRP_PICKLIST to objects for LINQ to SQL. Each row carries two groups of
' columns: one prefixed PICKLIST, and one prefixed PICKLIST ITEMS or PICKLISTITEM. A single object
' therefore exposes both groups side by side. LINQ to SQL creates instances with the empty
' constructor and writes loaded values straight into the private fields named by Storage. The
' property setters only assign when the incoming value differs from the current one. No members
' depend on each other and no call order is needed.
Imports System.Data.Linq.Mapping

''' <summary>
''' With no IsPrimaryKey column, LINQ to SQL treats this class as query-only and throws if asked to
''' submit inserts, updates or deletes for it.
''' </summary>
<Table(Name:="dbo.VRP_PICKLIST")> _
Public Class VRP_PICKLIST
	Private _PICKLISTCREATEDATE As DateTime

	Private _PICKLISTCREATEUSERID As Guid

	''' <summary>
	''' TinyInt maps to Byte, so only 0 through 255 can be held. A larger Integer assigned in Visual
	''' Basic raises an overflow on conversion.
	''' </summary>
	Private _PICKLISTDATATYPEID As Byte

	Private _PICKLISTDESCRIPTION As String

	Private _PICKLISTEDITUSERID As Nullable(Of Guid)

	''' <summary>
	''' The three Bit NOT NULL columns map to plain Boolean fields, which start False until a row is
	''' loaded.
	''' </summary>
	Private _PICKLISTISADDTOLIST As Boolean

	Private _PICKLISTISAUTOINSERT As Boolean

	Private _PICKLISTISUSERCREATED As Boolean

	Private _PICKLISTMODIFYDATE As Nullable(Of DateTime)

	Private _PICKLISTNAME As String

	Private _PICKLISTPICKLISTID As Guid

	Private _PICKLISTTYPENUM As Byte

	''' <summary>
	''' Fields from here down hold the item group of columns that share each row with the picklist
	''' columns above.
	''' </summary>
	Private _PICKLISTITEMSCREATEDATE As DateTime

	Private _PICKLISTITEMSCREATEUSERID As Guid

	Private _PICKLISTITEMSDESCRIPTION As String

	Private _PICKLISTITEMSEDITUSERID As Nullable(Of Guid)

	Private _PICKLISTITEMSIsCustom As Boolean

	''' <summary>
	''' This field's column uses the prefix "PICKLISTITEM", not "PICKLIST ITEMS". Column names must
	''' match the table's text exactly, so the two prefixes cannot be unified by editing only the
	''' attribute.
	''' </summary>
	Private _PICKLISTITEMPICKLISTITEMID As Guid

	Private _PICKLISTITEMSMODIFYDATE As Nullable(Of DateTime)

	Private _PICKLISTITEMSNAME As String

	Private _PICKLISTITEMPICKLISTID As Guid

	''' <summary>
	''' Kept because LINQ to SQL must construct entities without arguments before filling their
	''' Storage fields.
	''' </summary>
	Public Sub New()
	End Sub
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST CREATEDATE", Storage:="_PICKLISTCREATEDATE", DbType:="DateTime NOT NULL")> _
	Public Property PICKLISTCREATEDATE() As DateTime
		Get
			Return Me._PICKLISTCREATEDATE
		End Get
		Set(value As DateTime)
			' DateTime = compares ticks only and ignores Kind. A value with the same ticks but a
			' different Kind is treated as unchanged, and the old Kind stays.
			If (Me._PICKLISTCREATEDATE = value) = False Then
				Me._PICKLISTCREATEDATE = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST CREATEUSERID", Storage:="_PICKLISTCREATEUSERID", DbType:="UniqueIdentifier NOT NULL")> _
	Public Property PICKLISTCREATEUSERID() As Guid
		Get
			Return Me._PICKLISTCREATEUSERID
		End Get
		Set(value As Guid)
			If ((Me._PICKLISTCREATEUSERID = value) = False) Then
				Me._PICKLISTCREATEUSERID = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST DATATYPEID", Storage:="_PICKLISTDATATYPEID", DbType:="TinyInt NOT NULL")> _
	Public Property PICKLISTDATATYPEID() As Byte
		Get
			Return Me._PICKLISTDATATYPEID
		End Get
		Set(value As Byte)
			If ((Me._PICKLISTDATATYPEID = value) = False) Then
				Me._PICKLISTDATATYPEID = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST DESCRIPTION", Storage:="_PICKLISTDESCRIPTION", DbType:="NVarChar(128)")> _
	Public Property PICKLISTDESCRIPTION() As String
		Get
			Return Me._PICKLISTDESCRIPTION
		End Get
		Set(value As String)
			If (String.Equals(Me._PICKLISTDESCRIPTION, value) = False) Then
				Me._PICKLISTDESCRIPTION = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST EDITUSERID", Storage:="_PICKLISTEDITUSERID", DbType:="UniqueIdentifier")> _
	Public Property PICKLISTEDITUSERID() As Nullable(Of Guid)
		Get
			Return Me._PICKLISTEDITUSERID
		End Get
		Set(value As Nullable(Of Guid))
			' Nullable(Of Guid).Equals treats two empty values as equal and an empty value as
			' unequal to any Guid. Clearing an already empty field is therefore a no-op.
			If (Me._PICKLISTEDITUSERID.Equals(value) = False) Then
				Me._PICKLISTEDITUSERID = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST ISADDTOLIST", Storage:="_PICKLISTISADDTOLIST", DbType:="Bit NOT NULL")> _
	Public Property PICKLISTISADDTOLIST() As Boolean
		Get
			Return Me._PICKLISTISADDTOLIST
		End Get
		Set(value As Boolean)
			If ((Me._PICKLISTISADDTOLIST = value) = False) Then
				Me._PICKLISTISADDTOLIST = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST ISAUTOINSERT", Storage:="_PICKLISTISAUTOINSERT", DbType:="Bit NOT NULL")> _
	Public Property PICKLISTISAUTOINSERT() As Boolean
		Get
			Return Me._PICKLISTISAUTOINSERT
		End Get
		Set(value As Boolean)
			If ((Me._PICKLISTISAUTOINSERT = value) = False) Then
				Me._PICKLISTISAUTOINSERT = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST ISUSERCREATED", Storage:="_PICKLISTISUSERCREATED", DbType:="Bit NOT NULL")> _
	Public Property PICKLISTISUSERCREATED() As Boolean
		Get
			Return Me._PICKLISTISUSERCREATED
		End Get
		Set(value As Boolean)
			If ((Me._PICKLISTISUSERCREATED = value) = False) Then
				Me._PICKLISTISUSERCREATED = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST MODIFYDATE", Storage:="_PICKLISTMODIFYDATE", DbType:="DateTime")> _
	Public Property PICKLISTMODIFYDATE() As Nullable(Of DateTime)
		Get
			Return Me._PICKLISTMODIFYDATE
		End Get
		Set(value As Nullable(Of DateTime))
			' MODIFYDATE is nullable in both the column and the field, so a row never modified
			' loads as Nothing rather than a default date.
			If (Me._PICKLISTMODIFYDATE.Equals(value) = False) Then
				Me._PICKLISTMODIFYDATE = value
			End If
		End Set
	End Property

	''' <summary>
	''' CanBeNull:=False marks this NVarChar(64) column non-nullable to LINQ to SQL. Strings would
	''' otherwise be assumed nullable.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST NAME", Storage:="_PICKLISTNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=False)> _
	Public Property PICKLISTNAME() As String
		Get
			Return Me._PICKLISTNAME
		End Get
		Set(value As String)
			If (String.Equals(Me._PICKLISTNAME, value) = False) Then
				Me._PICKLISTNAME = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST PICKLISTID", Storage:="_PICKLISTPICKLISTID", DbType:="UniqueIdentifier NOT NULL")> _
	Public Property PICKLISTPICKLISTID() As Guid
		Get
			Return Me._PICKLISTPICKLISTID
		End Get
		Set(value As Guid)
			If ((Me._PICKLISTPICKLISTID = value) = False) Then
				Me._PICKLISTPICKLISTID = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST TYPENUM", Storage:="_PICKLISTTYPENUM", DbType:="TinyInt NOT NULL")> _
	Public Property PICKLISTTYPENUM() As Byte
		Get
			Return Me._PICKLISTTYPENUM
		End Get
		Set(value As Byte)
			' As with DATATYPEID, the Byte type bounds this value to 0 through 255, matching
			' TinyInt.
			If ((Me._PICKLISTTYPENUM = value) = False) Then
				Me._PICKLISTTYPENUM = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST ITEMS CREATEDATE", Storage:="_PICKLISTITEMSCREATEDATE", DbType:="DateTime NOT NULL")> _
	Public Property PICKLISTITEMSCREATEDATE() As DateTime
		Get
			Return Me._PICKLISTITEMSCREATEDATE
		End Get
		Set(value As DateTime)
			If (Me._PICKLISTITEMSCREATEDATE = value) = False Then
				Me._PICKLISTITEMSCREATEDATE = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST ITEMS CREATEUSERID", Storage:="_PICKLISTITEMSCREATEUSERID", DbType:="UniqueIdentifier NOT NULL")> _
	Public Property PICKLISTITEMSCREATEUSERID() As Guid
		Get
			Return Me._PICKLISTITEMSCREATEUSERID
		End Get
		Set(value As Guid)
			If ((Me._PICKLISTITEMSCREATEUSERID = value) = False) Then
				Me._PICKLISTITEMSCREATEUSERID = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST ITEMS DESCRIPTION", Storage:="_PICKLISTITEMSDESCRIPTION", DbType:="NVarChar(128)")> _
	Public Property PICKLISTITEMSDESCRIPTION() As String
		Get
			Return Me._PICKLISTITEMSDESCRIPTION
		End Get
		Set(value As String)
			If (String.Equals(Me._PICKLISTITEMSDESCRIPTION, value) = False) Then
				Me._PICKLISTITEMSDESCRIPTION = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST ITEMS EDITUSERID", Storage:="_PICKLISTITEMSEDITUSERID", DbType:="UniqueIdentifier")> _
	Public Property PICKLISTITEMSEDITUSERID() As Nullable(Of Guid)
		Get
			Return Me._PICKLISTITEMSEDITUSERID
		End Get
		Set(value As Nullable(Of Guid))
			If (Me._PICKLISTITEMSEDITUSERID.Equals(value) = False) Then
				Me._PICKLISTITEMSEDITUSERID = value
			End If
		End Set
	End Property

	''' <summary>
	''' Unlike the picklist-level flags, this Bit belongs to the item group of columns.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST ITEMS Is Custom", Storage:="_PICKLISTITEMSIsCustom", DbType:="Bit NOT NULL")> _
	Public Property PICKLISTITEMSIsCustom() As Boolean
		Get
			Return Me._PICKLISTITEMSIsCustom
		End Get
		Set(value As Boolean)
			If ((Me._PICKLISTITEMSIsCustom = value) = False) Then
				Me._PICKLISTITEMSIsCustom = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLISTITEM PICKLISTITEMID", Storage:="_PICKLISTITEMPICKLISTITEMID", DbType:="UniqueIdentifier NOT NULL")> _
	Public Property PICKLISTITEMPICKLISTITEMID() As Guid
		Get
			Return Me._PICKLISTITEMPICKLISTITEMID
		End Get
		Set(value As Guid)
			If ((Me._PICKLISTITEMPICKLISTITEMID = value) = False) Then
				Me._PICKLISTITEMPICKLISTITEMID = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST ITEMS MODIFYDATE", Storage:="_PICKLISTITEMSMODIFYDATE", DbType:="DateTime")> _
	Public Property PICKLISTITEMSMODIFYDATE() As Nullable(Of DateTime)
		Get
			Return Me._PICKLISTITEMSMODIFYDATE
		End Get
		Set(value As Nullable(Of DateTime))
			If (Me._PICKLISTITEMSMODIFYDATE.Equals(value) = False) Then
				Me._PICKLISTITEMSMODIFYDATE = value
			End If
		End Set
	End Property

	''' <summary>
	''' NVarChar(442) caps the item name at 442 characters. Longer text cannot be stored in the
	''' column.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLIST ITEMS NAME", Storage:="_PICKLISTITEMSNAME", DbType:="NVarChar(442) NOT NULL", CanBeNull:=False)> _
	Public Property PICKLISTITEMSNAME() As String
		Get
			Return Me._PICKLISTITEMSNAME
		End Get
		Set(value As String)
			If (String.Equals(Me._PICKLISTITEMSNAME, value) = False) Then
				Me._PICKLISTITEMSNAME = value
			End If
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PICKLISTITEM PICKLISTID", Storage:="_PICKLISTITEMPICKLISTID", DbType:="UniqueIdentifier NOT NULL")> _
	Public Property PICKLISTITEMPICKLISTID() As Guid
		Get
			Return Me._PICKLISTITEMPICKLISTID
		End Get
		Set(value As Guid)
			' Two Guids with the same value compare equal, so re-assigning the same identifier
			' never overwrites the field.
			If ((Me._PICKLISTITEMPICKLISTID = value) = False) Then
				Me._PICKLISTITEMPICKLISTID = value
			End If
		End Set
	End Property

End Class
