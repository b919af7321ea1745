' Holds plain row classes that LINQ to SQL fills from query results, one class per result shape,
' each carrying a handful of columns whose names begin with a SYS prefix. Each public property
' carries a ColumnAttribute whose Name is the result column to match and whose Storage names the
' private backing field, so LINQ to SQL writes that field directly when it materializes a row, and
' the property setter runs only when other code assigns the property. The classes share no state
' and never refer to one another. Guid, Byte, Boolean and DateTime columns are Nullable so that a
' database NULL becomes Nothing, and String columns use Nothing for NULL.
Imports System.ComponentModel
Imports Act.Shared.Collections
Imports System.Data.Linq.Mapping
''' <summary>
''' Row with a value id plus the time and user that created it. Its setters show the pattern that
''' every property in the file repeats: compare the incoming value with the stored one and assign
''' only when they differ, so assigning an equal value leaves the field untouched.
''' </summary>
Public Class JALTAREX_SYSVALUEResult
	''' <summary>
	''' Stays Nothing when the column is NULL. Values read from a SQL DateTime column fall within
	''' that type's range, but values assigned in code are not range-checked here.
	''' </summary>
	Private _SYSVALUECreateDate As Nullable(Of DateTime)
	
	Private _SYSVALUECREATEUSERID As Nullable(Of Guid)
	
	Private _SYSVALUEVALUEID As Nullable(Of Byte)
	
	''' <summary>
	''' LINQ to SQL needs this parameterless constructor to create each row before it fills the
	''' fields. Every field starts as Nothing, so a property that no column supplied reads as
	''' Nothing rather than a default date, Guid or zero.
	''' </summary>
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Name has to equal the result column exactly, spaces included, and Storage has to equal the
	''' field name exactly. Renaming the property leaves the mapping intact, but renaming the field
	''' without updating Storage breaks it.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSVALUE Create Date", Storage:="_SYSVALUECreateDate", DbType:="DateTime")>  _
	Public Property SYSVALUECreateDate() As Nullable(Of DateTime)
		Get
			Return Me._SYSVALUECreateDate
		End Get
		Set
			' Nullable.Equals is true when both sides are Nothing or both hold equal dates.
			' DateTime equality compares ticks only, so if a Local time is stored and a Utc time
			' with the same ticks is assigned, nothing is written and the stored Kind is kept.
			If (_SYSVALUECreateDate.Equals(value) = false) Then
				Me._SYSVALUECreateDate = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSVALUE CREATEUSERID", Storage:="_SYSVALUECREATEUSERID", DbType:="UniqueIdentifier")>  _
	Public Property SYSVALUECREATEUSERID() As Nullable(Of Guid)
		Get
			Return Me._SYSVALUECREATEUSERID
		End Get
		Set
			' With Nothing stored, assigning any Guid makes Equals false and the Guid is written.
			' Assigning the same Guid again is skipped, and assigning Nothing over a Guid clears
			' it.
			If (_SYSVALUECREATEUSERID.Equals(value) = false) Then
				Me._SYSVALUECREATEUSERID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' TinyInt maps to Byte, so only 0 to 255 fit. A caller that converts a larger Integer gets an
	''' OverflowException from the conversion itself, before this setter runs.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSVALUE VALUEID", Storage:="_SYSVALUEVALUEID", DbType:="TinyInt")>  _
	Public Property SYSVALUEVALUEID() As Nullable(Of Byte)
		Get
			Return Me._SYSVALUEVALUEID
		End Get
		Set
			' Zero and Nothing are different values here. With Nothing stored, assigning 0 makes
			' Equals false and writes 0, while assigning Nothing over 0 writes Nothing back, so
			' code must not treat 0 as "no value".
			If (_SYSVALUEVALUEID.Equals(value) = false) Then
				Me._SYSVALUEVALUEID = value
			End If
		End Set
	End Property
End Class

''' <summary>
''' Row made of three TinyInt ids, for domain, operator and value, each held in its own nullable
''' Byte. All three follow the 0 to 255 range and the zero-versus-Nothing rule described for
''' SYSVALUEVALUEID.
''' </summary>
Public Class JALTAREX_SYSVALUEUSAGEResult
	Private _SYSVALUEUSAGEDOMAINID As Nullable(Of Byte)
	
	Private _SYSVALUEUSAGEOPERATORID As Nullable(Of Byte)
	
	Private _SYSVALUEUSAGEVALUEID As Nullable(Of Byte)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' The same Byte type as SYSDOMAINSYSOPERATORDOMAINID, so values from the two result types can
	''' be compared without conversion.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSVALUEUSAGE DOMAINID", Storage:="_SYSVALUEUSAGEDOMAINID", DbType:="TinyInt")>  _
	Public Property SYSVALUEUSAGEDOMAINID() As Nullable(Of Byte)
		Get
			Return Me._SYSVALUEUSAGEDOMAINID
		End Get
		Set
			If (_SYSVALUEUSAGEDOMAINID.Equals(value) = false) Then
				Me._SYSVALUEUSAGEDOMAINID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' The same Byte type as SYSOPERATOROPERATORID and SYSDOMAINSYSOPERATOROPERATORID, so operator
	''' ids from these result types compare directly.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSVALUEUSAGE OPERATORID", Storage:="_SYSVALUEUSAGEOPERATORID", DbType:="TinyInt")>  _
	Public Property SYSVALUEUSAGEOPERATORID() As Nullable(Of Byte)
		Get
			Return Me._SYSVALUEUSAGEOPERATORID
		End Get
		Set
			If (_SYSVALUEUSAGEOPERATORID.Equals(value) = false) Then
				Me._SYSVALUEUSAGEOPERATORID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSVALUEUSAGE VALUEID", Storage:="_SYSVALUEUSAGEVALUEID", DbType:="TinyInt")>  _
	Public Property SYSVALUEUSAGEVALUEID() As Nullable(Of Byte)
		Get
			Return Me._SYSVALUEUSAGEVALUEID
		End Get
		Set
			If (_SYSVALUEUSAGEVALUEID.Equals(value) = false) Then
				Me._SYSVALUEUSAGEVALUEID = value
			End If
		End Set
	End Property
End Class
''' <summary>
''' Row naming a child table and a child column as plain strings. Nothing here checks that the names
''' exist or that the two belong together.
''' </summary>
Public Class JALTAREX_SYSTABLERELATIONResult
	Private _SYSTABLERELATIONCHILDCOLUMN As String
	
	Private _SYSTABLERELATIONCHILDTABLE As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' NVarChar(32) limits the database column only. The setter does not check length, so a longer
	''' string assigned in code is kept whole in the object.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSTABLERELATION CHILDCOLUMN", Storage:="_SYSTABLERELATIONCHILDCOLUMN", DbType:="NVarChar(32)")>  _
	Public Property SYSTABLERELATIONCHILDCOLUMN() As String
		Get
			Return Me._SYSTABLERELATIONCHILDCOLUMN
		End Get
		Set
			' The shared String.Equals is ordinal and case-sensitive. With "Contact" stored,
			' assigning "CONTACT" writes the new value. Two Nothing values count as equal and skip
			' the write, but Nothing and "" differ, so assigning "" over Nothing does write.
			If (String.Equals(_SYSTABLERELATIONCHILDCOLUMN, value) = false) Then
				Me._SYSTABLERELATIONCHILDCOLUMN = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSTABLERELATION CHILDTABLE", Storage:="_SYSTABLERELATIONCHILDTABLE", DbType:="NVarChar(32)")>  _
	Public Property SYSTABLERELATIONCHILDTABLE() As String
		Get
			Return Me._SYSTABLERELATIONCHILDTABLE
		End Get
		Set
			If (String.Equals(_SYSTABLERELATIONCHILDTABLE, value) = false) Then
				Me._SYSTABLERELATIONCHILDTABLE = value
			End If
		End Set
	End Property
End Class
''' <summary>
''' Link row that pairs one column id with one table key id, both nullable Guids. Either side can be
''' Nothing on its own if the result returns NULL for it.
''' </summary>
Public Class JALTAREX_SYSTABLEKEY_SYSCOLUMNResult
	Private _SYSTABLEKEYSYSCOLUMNCOLUMNID As Nullable(Of Guid)
	
	Private _SYSTABLEKEYSYSCOLUMNTABLEKEYID As Nullable(Of Guid)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Read on its own, this Guid carries no table key, which comes only from
	''' SYSTABLEKEYSYSCOLUMNTABLEKEYID in the same row.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSTABLEKEY SYSCOLUMN COLUMNID", Storage:="_SYSTABLEKEYSYSCOLUMNCOLUMNID", DbType:="UniqueIdentifier")>  _
	Public Property SYSTABLEKEYSYSCOLUMNCOLUMNID() As Nullable(Of Guid)
		Get
			Return Me._SYSTABLEKEYSYSCOLUMNCOLUMNID
		End Get
		Set
			If (_SYSTABLEKEYSYSCOLUMNCOLUMNID.Equals(value) = false) Then
				Me._SYSTABLEKEYSYSCOLUMNCOLUMNID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSTABLEKEY SYSCOLUMN TABLEKEYID", Storage:="_SYSTABLEKEYSYSCOLUMNTABLEKEYID", DbType:="UniqueIdentifier")>  _
	Public Property SYSTABLEKEYSYSCOLUMNTABLEKEYID() As Nullable(Of Guid)
		Get
			Return Me._SYSTABLEKEYSYSCOLUMNTABLEKEYID
		End Get
		Set
			If (_SYSTABLEKEYSYSCOLUMNTABLEKEYID.Equals(value) = false) Then
				Me._SYSTABLEKEYSYSCOLUMNTABLEKEYID = value
			End If
		End Set
	End Property
End Class
''' <summary>
''' Row with a single nullable Guid. A result with no rows yields no instances, not one instance
''' holding Nothing.
''' </summary>
Public Class JALTAREX_SYSTABLEKEYResult
	Private _SYSTABLEKEYTABLEKEYID As Nullable(Of Guid)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSTABLEKEY TABLEKEYID", Storage:="_SYSTABLEKEYTABLEKEYID", DbType:="UniqueIdentifier")>  _
	Public Property SYSTABLEKEYTABLEKEYID() As Nullable(Of Guid)
		Get
			Return Me._SYSTABLEKEYTABLEKEYID
		End Get
		Set
			If (_SYSTABLEKEYTABLEKEYID.Equals(value) = false) Then
				Me._SYSTABLEKEYTABLEKEYID = value
			End If
		End Set
	End Property
End Class
''' <summary>
''' Single-column row: one nullable table domain Guid. It is a Guid here, while SYSTABLE
''' TABLEDOMAINID in JALTAREX_SYSTABLEResult is a TinyInt byte.
''' </summary>
Public Class JALTAREX_SYSTABLEDOMAINResult
	Private _SYSTABLEDOMAINTABLEDOMAINGUID As Nullable(Of Guid)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSTABLEDOMAIN TABLEDOMAINGUID", Storage:="_SYSTABLEDOMAINTABLEDOMAINGUID", DbType:="UniqueIdentifier")>  _
	Public Property SYSTABLEDOMAINTABLEDOMAINGUID() As Nullable(Of Guid)
		Get
			Return Me._SYSTABLEDOMAINTABLEDOMAINGUID
		End Get
		Set
			If (_SYSTABLEDOMAINTABLEDOMAINGUID.Equals(value) = false) Then
				Me._SYSTABLEDOMAINTABLEDOMAINGUID = value
			End If
		End Set
	End Property
End Class
''' <summary>
''' Row with one table name string. It is NVarChar(32) like SYSTABLETABLENAME, so a name that fits
''' one column fits the other.
''' </summary>
Public Class JALTAREX_SYSTABLEORDERResult
	Private _SYSTABLEORDERTABLENAME As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSTABLEORDER TABLENAME", Storage:="_SYSTABLEORDERTABLENAME", DbType:="NVarChar(32)")>  _
	Public Property SYSTABLEORDERTABLENAME() As String
		Get
			Return Me._SYSTABLEORDERTABLENAME
		End Get
		Set
			' The guard works as in SYSTABLERELATIONCHILDCOLUMN. The comparison is case-sensitive,
			' so names that differ only in letter case count as different values.
			If (String.Equals(_SYSTABLEORDERTABLENAME, value) = false) Then
				Me._SYSTABLEORDERTABLENAME = value
			End If
		End Set
	End Property
End Class
''' <summary>
''' Link row that ties an entity Guid to a table Guid and says whether that table is the entity's
''' primary one.
''' </summary>
Public Class JALTAREX_SYSENTITY_SYSTABLEResult
	Private _SYSENTITYSYSTABLEENTITYID As Nullable(Of Guid)
	
	Private _SYSENTITYSYSTABLEIsprimarytable As Nullable(Of Boolean)
	
	Private _SYSENTITYSYSTABLETABLEID As Nullable(Of Guid)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSENTITY SYSTABLE ENTITYID", Storage:="_SYSENTITYSYSTABLEENTITYID", DbType:="UniqueIdentifier")>  _
	Public Property SYSENTITYSYSTABLEENTITYID() As Nullable(Of Guid)
		Get
			Return Me._SYSENTITYSYSTABLEENTITYID
		End Get
		Set
			If (_SYSENTITYSYSTABLEENTITYID.Equals(value) = false) Then
				Me._SYSENTITYSYSTABLEENTITYID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Bit maps to a three-state Nullable(Of Boolean). In a VB If test, Nothing behaves as False,
	''' and Not applied to Nothing stays Nothing, so a NULL flag is neither confirmed primary nor
	''' confirmed non-primary.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSENTITY SYSTABLE Isprimarytable", Storage:="_SYSENTITYSYSTABLEIsprimarytable", DbType:="Bit")>  _
	Public Property SYSENTITYSYSTABLEIsprimarytable() As Nullable(Of Boolean)
		Get
			Return Me._SYSENTITYSYSTABLEIsprimarytable
		End Get
		Set
			If (_SYSENTITYSYSTABLEIsprimarytable.Equals(value) = false) Then
				Me._SYSENTITYSYSTABLEIsprimarytable = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSENTITY SYSTABLE TABLEID", Storage:="_SYSENTITYSYSTABLETABLEID", DbType:="UniqueIdentifier")>  _
	Public Property SYSENTITYSYSTABLETABLEID() As Nullable(Of Guid)
		Get
			Return Me._SYSENTITYSYSTABLETABLEID
		End Get
		Set
			If (_SYSENTITYSYSTABLETABLEID.Equals(value) = false) Then
				Me._SYSENTITYSYSTABLETABLEID = value
			End If
		End Set
	End Property
End Class
''' <summary>
''' Row that holds a direction between two entity Guids. The direction comes only from which column
''' each Name maps, so swapping the two Name strings would reverse every relation read.
''' </summary>
Public Class JALTAREX_SYSENTITYRELATIONResult
	Private _SYSENTITYRELATIONFROM_ENTITYID As Nullable(Of Guid)
	
	Private _SYSENTITYRELATIONTO_ENTITYID As Nullable(Of Guid)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSENTITYRELATION FROM_ENTITYID", Storage:="_SYSENTITYRELATIONFROM_ENTITYID", DbType:="UniqueIdentifier")>  _
	Public Property SYSENTITYRELATIONFROM_ENTITYID() As Nullable(Of Guid)
		Get
			Return Me._SYSENTITYRELATIONFROM_ENTITYID
		End Get
		Set
			If (_SYSENTITYRELATIONFROM_ENTITYID.Equals(value) = false) Then
				Me._SYSENTITYRELATIONFROM_ENTITYID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSENTITYRELATION TO_ENTITYID", Storage:="_SYSENTITYRELATIONTO_ENTITYID", DbType:="UniqueIdentifier")>  _
	Public Property SYSENTITYRELATIONTO_ENTITYID() As Nullable(Of Guid)
		Get
			Return Me._SYSENTITYRELATIONTO_ENTITYID
		End Get
		Set
			If (_SYSENTITYRELATIONTO_ENTITYID.Equals(value) = false) Then
				Me._SYSENTITYRELATIONTO_ENTITYID = value
			End If
		End Set
	End Property
End Class
''' <summary>
''' Row describing an entity, with eleven nullable columns: identity Guids, names, description,
''' creation time and several Bit flags. None of the setters checks one column against another.
''' </summary>
Public Class JALTAREX_SYSENTITYResult
	Private _SYSENTITYCreateDate As Nullable(Of DateTime)
	
	Private _SYSENTITYDescription As String
	
	Private _SYSENTITYDisplayname As String
	
	Private _SYSENTITYEditHistory As Nullable(Of Boolean)
	
	Private _SYSENTITYEnableDupChecking As Nullable(Of Boolean)
	
	Private _SYSENTITYENTITYID As Nullable(Of Guid)
	
	Private _SYSENTITYFEATURESETID As Nullable(Of Guid)
	
	Private _SYSENTITYIsCustom As Nullable(Of Boolean)
	
	Private _SYSENTITYIsDefineFields As Nullable(Of Boolean)
	
	Private _SYSENTITYIsDisplayed As Nullable(Of Boolean)
	
	Private _SYSENTITYName As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSENTITY Create Date", Storage:="_SYSENTITYCreateDate", DbType:="DateTime")>  _
	Public Property SYSENTITYCreateDate() As Nullable(Of DateTime)
		Get
			Return Me._SYSENTITYCreateDate
		End Get
		Set
			If (_SYSENTITYCreateDate.Equals(value) = false) Then
				Me._SYSENTITYCreateDate = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Allows up to 512 characters in the database, eight times the width of the display name and
	''' name columns. Length is not enforced in code.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSENTITY Description", Storage:="_SYSENTITYDescription", DbType:="NVarChar(512)")>  _
	Public Property SYSENTITYDescription() As String
		Get
			Return Me._SYSENTITYDescription
		End Get
		Set
			If (String.Equals(_SYSENTITYDescription, value) = false) Then
				Me._SYSENTITYDescription = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Kept separate from SYSENTITYName, and nothing here fills one from the other when either is
	''' Nothing.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSENTITY Displayname", Storage:="_SYSENTITYDisplayname", DbType:="NVarChar(64)")>  _
	Public Property SYSENTITYDisplayname() As String
		Get
			Return Me._SYSENTITYDisplayname
		End Get
		Set
			If (String.Equals(_SYSENTITYDisplayname, value) = false) Then
				Me._SYSENTITYDisplayname = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Like every Bit column in the file, this is three-state: True, False, or Nothing when the
	''' column is NULL.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSENTITY Edit History", Storage:="_SYSENTITYEditHistory", DbType:="Bit")>  _
	Public Property SYSENTITYEditHistory() As Nullable(Of Boolean)
		Get
			Return Me._SYSENTITYEditHistory
		End Get
		Set
			If (_SYSENTITYEditHistory.Equals(value) = false) Then
				Me._SYSENTITYEditHistory = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Setting this flag has no side effects here. It is only stored, like the other Bit properties
	''' in this class.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSENTITY Enable Dup Checking", Storage:="_SYSENTITYEnableDupChecking", DbType:="Bit")>  _
	Public Property SYSENTITYEnableDupChecking() As Nullable(Of Boolean)
		Get
			Return Me._SYSENTITYEnableDupChecking
		End Get
		Set
			If (_SYSENTITYEnableDupChecking.Equals(value) = false) Then
				Me._SYSENTITYEnableDupChecking = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Column name "SYSENTITY ENTITYID" is distinct from "SYSENTITY SYSTABLE ENTITYID" mapped in
	''' JALTAREX_SYSENTITY_SYSTABLEResult, so each result type needs its own column alias.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSENTITY ENTITYID", Storage:="_SYSENTITYENTITYID", DbType:="UniqueIdentifier")>  _
	Public Property SYSENTITYENTITYID() As Nullable(Of Guid)
		Get
			Return Me._SYSENTITYENTITYID
		End Get
		Set
			If (_SYSENTITYENTITYID.Equals(value) = false) Then
				Me._SYSENTITYENTITYID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSENTITY FEATURESETID", Storage:="_SYSENTITYFEATURESETID", DbType:="UniqueIdentifier")>  _
	Public Property SYSENTITYFEATURESETID() As Nullable(Of Guid)
		Get
			Return Me._SYSENTITYFEATURESETID
		End Get
		Set
			If (_SYSENTITYFEATURESETID.Equals(value) = false) Then
				Me._SYSENTITYFEATURESETID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSENTITY Is Custom", Storage:="_SYSENTITYIsCustom", DbType:="Bit")>  _
	Public Property SYSENTITYIsCustom() As Nullable(Of Boolean)
		Get
			Return Me._SYSENTITYIsCustom
		End Get
		Set
			If (_SYSENTITYIsCustom.Equals(value) = false) Then
				Me._SYSENTITYIsCustom = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' The Name here is "Is Define Fields" (plural), while JALTAREX_SYSTABLEResult maps "Is Define
	''' Field" (singular). Code keyed on the column name has to use each spelling as it stands.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSENTITY Is Define Fields", Storage:="_SYSENTITYIsDefineFields", DbType:="Bit")>  _
	Public Property SYSENTITYIsDefineFields() As Nullable(Of Boolean)
		Get
			Return Me._SYSENTITYIsDefineFields
		End Get
		Set
			If (_SYSENTITYIsDefineFields.Equals(value) = false) Then
				Me._SYSENTITYIsDefineFields = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSENTITY Is Displayed", Storage:="_SYSENTITYIsDisplayed", DbType:="Bit")>  _
	Public Property SYSENTITYIsDisplayed() As Nullable(Of Boolean)
		Get
			Return Me._SYSENTITYIsDisplayed
		End Get
		Set
			If (_SYSENTITYIsDisplayed.Equals(value) = false) Then
				Me._SYSENTITYIsDisplayed = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSENTITY Name", Storage:="_SYSENTITYName", DbType:="NVarChar(64)")>  _
	Public Property SYSENTITYName() As String
		Get
			Return Me._SYSENTITYName
		End Get
		Set
			If (String.Equals(_SYSENTITYName, value) = false) Then
				Me._SYSENTITYName = value
			End If
		End Set
	End Property
End Class
''' <summary>
''' Row with one column name. At NVarChar(64) it is twice the width of SYSTABLERELATION CHILDCOLUMN,
''' so a value that fits here may not fit there.
''' </summary>
Public Class JALTAREX_SYSLOCALCOLUMNResult
	Private _SYSLOCALCOLUMNCOLUMNNAME As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSLOCALCOLUMN COLUMNNAME", Storage:="_SYSLOCALCOLUMNCOLUMNNAME", DbType:="NVarChar(64)")>  _
	Public Property SYSLOCALCOLUMNCOLUMNNAME() As String
		Get
			Return Me._SYSLOCALCOLUMNCOLUMNNAME
		End Get
		Set
			If (String.Equals(_SYSLOCALCOLUMNCOLUMNNAME, value) = false) Then
				Me._SYSLOCALCOLUMNCOLUMNNAME = value
			End If
		End Set
	End Property
End Class
''' <summary>
''' Row with one message key. It is the only VarChar column in the file, so the database side holds
''' non-Unicode text while the property still holds a .NET String.
''' </summary>
Public Class JALTAREX_SYSLOCALMESSAGEResult
	Private _SYSLOCALMESSAGEMESSAGEKEY As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSLOCALMESSAGE MESSAGEKEY", Storage:="_SYSLOCALMESSAGEMESSAGEKEY", DbType:="VarChar(64)")>  _
	Public Property SYSLOCALMESSAGEMESSAGEKEY() As String
		Get
			Return Me._SYSLOCALMESSAGEMESSAGEKEY
		End Get
		Set
			If (String.Equals(_SYSLOCALMESSAGEMESSAGEKEY, value) = false) Then
				Me._SYSLOCALMESSAGEMESSAGEKEY = value
			End If
		End Set
	End Property
End Class
''' <summary>
''' One SYSOPERATOR row. OPERATORID is a TinyInt from 0 to 255, and the create fields follow the
''' same rules as in JALTAREX_SYSVALUEResult.
''' </summary>
Public Class JALTAREX_SYSOPERATORResult
	Private _SYSOPERATORCreateDate As Nullable(Of DateTime)
	
	Private _SYSOPERATORCREATEUSERID As Nullable(Of Guid)
	
	Private _SYSOPERATOROPERATORID As Nullable(Of Byte)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSOPERATOR Create Date", Storage:="_SYSOPERATORCreateDate", DbType:="DateTime")>  _
	Public Property SYSOPERATORCreateDate() As Nullable(Of DateTime)
		Get
			Return Me._SYSOPERATORCreateDate
		End Get
		Set
			If (_SYSOPERATORCreateDate.Equals(value) = false) Then
				Me._SYSOPERATORCreateDate = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSOPERATOR CREATEUSERID", Storage:="_SYSOPERATORCREATEUSERID", DbType:="UniqueIdentifier")>  _
	Public Property SYSOPERATORCREATEUSERID() As Nullable(Of Guid)
		Get
			Return Me._SYSOPERATORCREATEUSERID
		End Get
		Set
			If (_SYSOPERATORCREATEUSERID.Equals(value) = false) Then
				Me._SYSOPERATORCREATEUSERID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSOPERATOR OPERATORID", Storage:="_SYSOPERATOROPERATORID", DbType:="TinyInt")>  _
	Public Property SYSOPERATOROPERATORID() As Nullable(Of Byte)
		Get
			Return Me._SYSOPERATOROPERATORID
		End Get
		Set
			If (_SYSOPERATOROPERATORID.Equals(value) = false) Then
				Me._SYSOPERATOROPERATORID = value
			End If
		End Set
	End Property
End Class
''' <summary>
''' Pair row of a domain id and an operator id, both TinyInt bytes. The pairs are stored as read,
''' and nothing here enforces uniqueness, so a result with duplicate rows gives duplicate objects.
''' </summary>
Public Class JALTAREX_SYSDOMAIN_SYSOPERATORResult
	Private _SYSDOMAINSYSOPERATORDOMAINID As Nullable(Of Byte)
	
	Private _SYSDOMAINSYSOPERATOROPERATORID As Nullable(Of Byte)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSDOMAIN SYSOPERATOR DOMAINID", Storage:="_SYSDOMAINSYSOPERATORDOMAINID", DbType:="TinyInt")>  _
	Public Property SYSDOMAINSYSOPERATORDOMAINID() As Nullable(Of Byte)
		Get
			Return Me._SYSDOMAINSYSOPERATORDOMAINID
		End Get
		Set
			If (_SYSDOMAINSYSOPERATORDOMAINID.Equals(value) = false) Then
				Me._SYSDOMAINSYSOPERATORDOMAINID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSDOMAIN SYSOPERATOR OPERATORID", Storage:="_SYSDOMAINSYSOPERATOROPERATORID", DbType:="TinyInt")>  _
	Public Property SYSDOMAINSYSOPERATOROPERATORID() As Nullable(Of Byte)
		Get
			Return Me._SYSDOMAINSYSOPERATOROPERATORID
		End Get
		Set
			If (_SYSDOMAINSYSOPERATOROPERATORID.Equals(value) = false) Then
				Me._SYSDOMAINSYSOPERATOROPERATORID = value
			End If
		End Set
	End Property
End Class
''' <summary>
''' The widest row in the file: eighteen nullable columns describing a table, covering content
''' flags, create and edit stamps, names, domain, id and type number. Each property stands alone,
''' and no setter updates or validates another.
''' </summary>
Public Class JALTAREX_SYSTABLEResult
	Private _SYSTABLECONTAINSADDRESS As Nullable(Of Boolean)
	
	Private _SYSTABLECONTAINSEMAIL As Nullable(Of Boolean)
	
	Private _SYSTABLECONTAINSPHONE As Nullable(Of Boolean)
	
	Private _SYSTABLECONTAINSVIRTUALS As Nullable(Of Boolean)
	
	Private _SYSTABLECreateDate As Nullable(Of DateTime)
	
	Private _SYSTABLECREATEUSERID As Nullable(Of Guid)
	
	Private _SYSTABLEDescription As String
	
	Private _SYSTABLEDISPLAYNAME As String
	
	Private _SYSTABLEEditDate As Nullable(Of DateTime)
	
	Private _SYSTABLEEDITUSERID As Nullable(Of Guid)
	
	Private _SYSTABLEHASVIRTUALCOLUMN As Nullable(Of Boolean)
	
	Private _SYSTABLEIsCustom As Nullable(Of Boolean)
	
	Private _SYSTABLEIsDefineField As Nullable(Of Boolean)
	
	Private _SYSTABLEIsDisplayed As Nullable(Of Boolean)
	
	Private _SYSTABLETABLEDOMAINID As Nullable(Of Byte)
	
	Private _SYSTABLETABLEID As Nullable(Of Guid)
	
	Private _SYSTABLETABLENAME As String
	
	Private _SYSTABLETYPENUM As Nullable(Of Byte)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' CONTAINSADDRESS, CONTAINSEMAIL and CONTAINSPHONE are independent flags, and setting one
	''' never changes the others.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSTABLE CONTAINSADDRESS", Storage:="_SYSTABLECONTAINSADDRESS", DbType:="Bit")>  _
	Public Property SYSTABLECONTAINSADDRESS() As Nullable(Of Boolean)
		Get
			Return Me._SYSTABLECONTAINSADDRESS
		End Get
		Set
			If (_SYSTABLECONTAINSADDRESS.Equals(value) = false) Then
				Me._SYSTABLECONTAINSADDRESS = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSTABLE CONTAINSEMAIL", Storage:="_SYSTABLECONTAINSEMAIL", DbType:="Bit")>  _
	Public Property SYSTABLECONTAINSEMAIL() As Nullable(Of Boolean)
		Get
			Return Me._SYSTABLECONTAINSEMAIL
		End Get
		Set
			If (_SYSTABLECONTAINSEMAIL.Equals(value) = false) Then
				Me._SYSTABLECONTAINSEMAIL = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSTABLE CONTAINSPHONE", Storage:="_SYSTABLECONTAINSPHONE", DbType:="Bit")>  _
	Public Property SYSTABLECONTAINSPHONE() As Nullable(Of Boolean)
		Get
			Return Me._SYSTABLECONTAINSPHONE
		End Get
		Set
			If (_SYSTABLECONTAINSPHONE.Equals(value) = false) Then
				Me._SYSTABLECONTAINSPHONE = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Kept apart from SYSTABLEHASVIRTUALCOLUMN. The two are separate columns, and code here does
	''' not keep them in agreement.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSTABLE CONTAINSVIRTUALS", Storage:="_SYSTABLECONTAINSVIRTUALS", DbType:="Bit")>  _
	Public Property SYSTABLECONTAINSVIRTUALS() As Nullable(Of Boolean)
		Get
			Return Me._SYSTABLECONTAINSVIRTUALS
		End Get
		Set
			If (_SYSTABLECONTAINSVIRTUALS.Equals(value) = false) Then
				Me._SYSTABLECONTAINSVIRTUALS = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSTABLE Create Date", Storage:="_SYSTABLECreateDate", DbType:="DateTime")>  _
	Public Property SYSTABLECreateDate() As Nullable(Of DateTime)
		Get
			Return Me._SYSTABLECreateDate
		End Get
		Set
			If (_SYSTABLECreateDate.Equals(value) = false) Then
				Me._SYSTABLECreateDate = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSTABLE CREATEUSERID", Storage:="_SYSTABLECREATEUSERID", DbType:="UniqueIdentifier")>  _
	Public Property SYSTABLECREATEUSERID() As Nullable(Of Guid)
		Get
			Return Me._SYSTABLECREATEUSERID
		End Get
		Set
			If (_SYSTABLECREATEUSERID.Equals(value) = false) Then
				Me._SYSTABLECREATEUSERID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSTABLE Description", Storage:="_SYSTABLEDescription", DbType:="NVarChar(512)")>  _
	Public Property SYSTABLEDescription() As String
		Get
			Return Me._SYSTABLEDescription
		End Get
		Set
			If (String.Equals(_SYSTABLEDescription, value) = false) Then
				Me._SYSTABLEDescription = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSTABLE DISPLAYNAME", Storage:="_SYSTABLEDISPLAYNAME", DbType:="NVarChar(64)")>  _
	Public Property SYSTABLEDISPLAYNAME() As String
		Get
			Return Me._SYSTABLEDISPLAYNAME
		End Get
		Set
			If (String.Equals(_SYSTABLEDISPLAYNAME, value) = false) Then
				Me._SYSTABLEDISPLAYNAME = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' The edit pair is independent of the create pair. Nothing checks that EditDate is later than
	''' CreateDate or that an edit user is set when an edit date is.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSTABLE Edit Date", Storage:="_SYSTABLEEditDate", DbType:="DateTime")>  _
	Public Property SYSTABLEEditDate() As Nullable(Of DateTime)
		Get
			Return Me._SYSTABLEEditDate
		End Get
		Set
			If (_SYSTABLEEditDate.Equals(value) = false) Then
				Me._SYSTABLEEditDate = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSTABLE EDITUSERID", Storage:="_SYSTABLEEDITUSERID", DbType:="UniqueIdentifier")>  _
	Public Property SYSTABLEEDITUSERID() As Nullable(Of Guid)
		Get
			Return Me._SYSTABLEEDITUSERID
		End Get
		Set
			If (_SYSTABLEEDITUSERID.Equals(value) = false) Then
				Me._SYSTABLEEDITUSERID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSTABLE HASVIRTUALCOLUMN", Storage:="_SYSTABLEHASVIRTUALCOLUMN", DbType:="Bit")>  _
	Public Property SYSTABLEHASVIRTUALCOLUMN() As Nullable(Of Boolean)
		Get
			Return Me._SYSTABLEHASVIRTUALCOLUMN
		End Get
		Set
			If (_SYSTABLEHASVIRTUALCOLUMN.Equals(value) = false) Then
				Me._SYSTABLEHASVIRTUALCOLUMN = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSTABLE Is Custom", Storage:="_SYSTABLEIsCustom", DbType:="Bit")>  _
	Public Property SYSTABLEIsCustom() As Nullable(Of Boolean)
		Get
			Return Me._SYSTABLEIsCustom
		End Get
		Set
			If (_SYSTABLEIsCustom.Equals(value) = false) Then
				Me._SYSTABLEIsCustom = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Singular "Is Define Field", unlike the plural column in JALTAREX_SYSENTITYResult.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSTABLE Is Define Field", Storage:="_SYSTABLEIsDefineField", DbType:="Bit")>  _
	Public Property SYSTABLEIsDefineField() As Nullable(Of Boolean)
		Get
			Return Me._SYSTABLEIsDefineField
		End Get
		Set
			If (_SYSTABLEIsDefineField.Equals(value) = false) Then
				Me._SYSTABLEIsDefineField = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSTABLE Is Displayed", Storage:="_SYSTABLEIsDisplayed", DbType:="Bit")>  _
	Public Property SYSTABLEIsDisplayed() As Nullable(Of Boolean)
		Get
			Return Me._SYSTABLEIsDisplayed
		End Get
		Set
			If (_SYSTABLEIsDisplayed.Equals(value) = false) Then
				Me._SYSTABLEIsDisplayed = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' TinyInt, unlike the Guid domain value in JALTAREX_SYSTABLEDOMAINResult, so the two cannot be
	''' compared directly.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSTABLE TABLEDOMAINID", Storage:="_SYSTABLETABLEDOMAINID", DbType:="TinyInt")>  _
	Public Property SYSTABLETABLEDOMAINID() As Nullable(Of Byte)
		Get
			Return Me._SYSTABLETABLEDOMAINID
		End Get
		Set
			If (_SYSTABLETABLEDOMAINID.Equals(value) = false) Then
				Me._SYSTABLETABLEDOMAINID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSTABLE TABLEID", Storage:="_SYSTABLETABLEID", DbType:="UniqueIdentifier")>  _
	Public Property SYSTABLETABLEID() As Nullable(Of Guid)
		Get
			Return Me._SYSTABLETABLEID
		End Get
		Set
			If (_SYSTABLETABLEID.Equals(value) = false) Then
				Me._SYSTABLETABLEID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' NVarChar(32), the same width as SYSTABLEORDER TABLENAME and the child table column, and
	''' narrower than DISPLAYNAME at 64.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSTABLE TABLENAME", Storage:="_SYSTABLETABLENAME", DbType:="NVarChar(32)")>  _
	Public Property SYSTABLETABLENAME() As String
		Get
			Return Me._SYSTABLETABLENAME
		End Get
		Set
			If (String.Equals(_SYSTABLETABLENAME, value) = false) Then
				Me._SYSTABLETABLENAME = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' A Byte from 0 to 255. The values it may take are not enumerated in this code, so it is
	''' stored and returned unchanged.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSTABLE TYPENUM", Storage:="_SYSTABLETYPENUM", DbType:="TinyInt")>  _
	Public Property SYSTABLETYPENUM() As Nullable(Of Byte)
		Get
			Return Me._SYSTABLETYPENUM
		End Get
		Set
			' Follows the same guard as the other Byte setters, so 0 is written over Nothing and
			' an equal value is skipped.
			If (_SYSTABLETYPENUM.Equals(value) = false) Then
				Me._SYSTABLETYPENUM = value
			End If
		End Set
	End Property
End Class
