' Holds plain row classes whose properties LINQ to SQL fills from query result columns. Each class
' maps one result shape, with one property per column. Each property is bound to a column by a
' ColumnAttribute naming the private field in Storage. The classes share no base type, state or
' calls, and none depends on another, so they can be created in any order. A row is only data: it
' performs no validation, no change notification and no database work, and every field starts as
' Nothing until a column value or a setter fills it. The nested regions only group the classes for
' the editor and have no effect on the compiled types.
#Region "Results"

#Region "ACT_Framework_V3_MT"

''' <summary>
''' Two-column row. It relies on the implicit public parameterless constructor, which LINQ to SQL
''' needs in order to create a row before it fills it. Both values start as Nothing, so a freshly
''' built instance reads as two database NULLs.
''' </summary>
Public Class FNR_COMPANY_ACLResult
    ''' <summary>
    ''' Named in the Storage argument below. LINQ to SQL writes the column value straight into this
    ''' field when it fills a row, so the setter's comparison never runs for values loaded from a
    ''' query. The setter only runs when other code assigns the property.
    ''' </summary>
    Private _COMPANYID As System.Nullable(Of System.Guid)

    Private _ACCESSORID As System.Nullable(Of System.Guid)

    ''' <summary>
    ''' No Name is given, so the column is matched by the member name COMPANYID. UniqueIdentifier
    ''' columns map to Guid. Nullable is used so that a NULL in the column becomes Nothing instead
    ''' of an empty Guid.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYID", DbType:="UniqueIdentifier")> _
    Public Property COMPANYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._COMPANYID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            ' Nullable(Of Guid).Equals handles the empty cases. If the field is Nothing and the
            ' value is Nothing, the result is True and nothing is assigned. If the field holds a
            ' Guid g and the value is Nothing, the result is False and the field becomes Nothing.
            ' A set therefore always leaves the field equal to the value that was passed.
            If (Me._COMPANYID.Equals(value) = false) Then
                Me._COMPANYID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORID", DbType:="UniqueIdentifier")> _
    Public Property ACCESSORID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACCESSORID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            ' ACCESSORID is stored independently of COMPANYID. Setting one never reads or changes
            ' the other, and nothing requires both to be filled, so a row can hold a company with
            ' a Nothing accessor or the reverse.
            If (Me._ACCESSORID.Equals(value) = false) Then
                Me._ACCESSORID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Single-column row. FNR_AL_LINKResult, FNR_AL_DRIVERCONFIGResult and several classes below have
''' the same shape, one nullable Guid, but they are separate types with no common base, so one
''' cannot be assigned where another is expected.
''' </summary>
Public Class FNR_ATTACHMENTResult
    Private _ATTACHMENTID As System.Nullable(Of System.Guid)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ATTACHMENTID", DbType:="UniqueIdentifier")> _
    Public Property ATTACHMENTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ATTACHMENTID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            ' Guid equality compares the full 128-bit value. Two Guids parsed from the same text
            ' are equal, so setting one after the other skips the assignment, and the field still
            ' ends up with the same value.
            If (Me._ATTACHMENTID.Equals(value) = false) Then
                Me._ATTACHMENTID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' The LINKID column name also appears in FNR_AL_SYNCDATAResult. The two classes keep their own
''' fields, and filling one never affects the other.
''' </summary>
Public Class FNR_AL_LINKResult
    Private _LINKID As System.Nullable(Of System.Guid)

    ''' <summary>
    ''' The Storage string is not checked by the compiler. If _LINKID is renamed without updating
    ''' this argument, the mismatch only shows up at run time, when LINQ to SQL reads the mapping
    ''' for this type.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LINKID", DbType:="UniqueIdentifier")> _
    Public Property LINKID() As System.Nullable(Of System.Guid)
        Get
            Return Me._LINKID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._LINKID.Equals(value) = false) Then
                Me._LINKID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' One nullable Guid, read from a column that must be named LINKDRIVERCLSID because no Name
''' argument is given.
''' </summary>
Public Class FNR_AL_DRIVERCONFIGResult
    Private _LINKDRIVERCLSID As System.Nullable(Of System.Guid)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LINKDRIVERCLSID", DbType:="UniqueIdentifier")> _
    Public Property LINKDRIVERCLSID() As System.Nullable(Of System.Guid)
        Get
            Return Me._LINKDRIVERCLSID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            ' The comparison happens before the write because no notification or other work
            ' follows it. A set with a different value only replaces the field.
            If (Me._LINKDRIVERCLSID.Equals(value) = false) Then
                Me._LINKDRIVERCLSID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' One-column row for a UniqueIdentifier result. A NULL in the column leaves ALARMSNOOZEID as
''' Nothing, and HasValue must be checked before reading .Value.
''' </summary>
Public Class FNR_ALARMSNOOZEResult
    Private _ALARMSNOOZEID As System.Nullable(Of System.Guid)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ALARMSNOOZEID", DbType:="UniqueIdentifier")> _
    Public Property ALARMSNOOZEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ALARMSNOOZEID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            ' Calling .Value on the property while the field is Nothing throws
            ' InvalidOperationException. Callers that need a Guid have to test HasValue first or
            ' use GetValueOrDefault.
            If (Me._ALARMSNOOZEID.Equals(value) = false) Then
                Me._ALARMSNOOZEID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Row with a Guid and a DateTime. Each is nullable, and each is set independently.
''' </summary>
Public Class FNR_AL_ACTIVITY_EXTERNALIDResult
    Private _ACTIVITYID As System.Nullable(Of System.Guid)

    ''' <summary>
    ''' Holds the CREATE_DATE column. DateTime.Kind is whatever LINQ to SQL gives the loaded value,
    ''' and this class never converts or adjusts it.
    ''' </summary>
    Private _CREATE_DATE As System.Nullable(Of System.DateTime)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYID", DbType:="UniqueIdentifier")> _
    Public Property ACTIVITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACTIVITYID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._ACTIVITYID.Equals(value) = false) Then
                Me._ACTIVITYID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A DateTime column maps to Nullable(Of DateTime). A NULL date becomes Nothing, not
    ''' DateTime.MinValue, so callers can tell a missing date from a real one.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime")> _
    Public Property CREATE_DATE() As System.Nullable(Of System.DateTime)
        Get
            Return Me._CREATE_DATE
        End Get
        Set(ByVal value As System.Nullable(Of System.DateTime))
            ' DateTime equality compares ticks only and ignores Kind. For example, if the field
            ' holds 10:00 Local and 10:00 Utc with the same ticks is assigned, Equals returns
            ' True, the assignment is skipped, and the field keeps its Local kind.
            If (Me._CREATE_DATE.Equals(value) = false) Then
                Me._CREATE_DATE = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Row pairing the AL_ACTIVITYID column with ORGANIZEUSERID. Both are nullable Guids, and neither
''' is checked against the other.
''' </summary>
Public Class FNR_AL_ACTIVITYResult
    Private _AL_ACTIVITYID As System.Nullable(Of System.Guid)

    Private _ORGANIZEUSERID As System.Nullable(Of System.Guid)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AL_ACTIVITYID", DbType:="UniqueIdentifier")> _
    Public Property AL_ACTIVITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._AL_ACTIVITYID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._AL_ACTIVITYID.Equals(value) = false) Then
                Me._AL_ACTIVITYID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bound to the ORGANIZEUSERID column by member name. If the column were renamed in the query,
    ''' this property would need a Name argument to keep receiving it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORGANIZEUSERID", DbType:="UniqueIdentifier")> _
    Public Property ORGANIZEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ORGANIZEUSERID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._ORGANIZEUSERID.Equals(value) = false) Then
                Me._ORGANIZEUSERID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Row with the same AL_ACTIVITYID column as FNR_AL_ACTIVITYResult plus SCHEDULEDFORID. It is a
''' separate type, so it is filled from its own query and not copied from the other class.
''' </summary>
Public Class FNR_AL_SCHEDULEDFORResult
    Private _AL_ACTIVITYID As System.Nullable(Of System.Guid)

    Private _SCHEDULEDFORID As System.Nullable(Of System.Guid)

    ''' <summary>
    ''' Same column name and DbType as the AL_ACTIVITYID property of FNR_AL_ACTIVITYResult. The
    ''' mapping rules are identical, but the storage is separate.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AL_ACTIVITYID", DbType:="UniqueIdentifier")> _
    Public Property AL_ACTIVITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._AL_ACTIVITYID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._AL_ACTIVITYID.Equals(value) = false) Then
                Me._AL_ACTIVITYID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SCHEDULEDFORID", DbType:="UniqueIdentifier")> _
    Public Property SCHEDULEDFORID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SCHEDULEDFORID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            ' Assigning Nothing clears the scheduled-for value. Assigning the Guid it already
            ' holds leaves the field as it is.
            If (Me._SCHEDULEDFORID.Equals(value) = false) Then
                Me._SCHEDULEDFORID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Row holding DATAMAPPINGID and LINKID together. These column names match the single-column
''' FNR_AL_DATAMAPPINGResult and FNR_AL_LINKResult, but this class does not reference those types.
''' </summary>
Public Class FNR_AL_SYNCDATAResult
    Private _DATAMAPPINGID As System.Nullable(Of System.Guid)

    Private _LINKID As System.Nullable(Of System.Guid)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATAMAPPINGID", DbType:="UniqueIdentifier")> _
    Public Property DATAMAPPINGID() As System.Nullable(Of System.Guid)
        Get
            Return Me._DATAMAPPINGID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._DATAMAPPINGID.Equals(value) = false) Then
                Me._DATAMAPPINGID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LINKID", DbType:="UniqueIdentifier")> _
    Public Property LINKID() As System.Nullable(Of System.Guid)
        Get
            Return Me._LINKID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._LINKID.Equals(value) = false) Then
                Me._LINKID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' One nullable Guid taken from the DATAMAPPINGID column.
''' </summary>
Public Class FNR_AL_DATAMAPPINGResult
    Private _DATAMAPPINGID As System.Nullable(Of System.Guid)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATAMAPPINGID", DbType:="UniqueIdentifier")> _
    Public Property DATAMAPPINGID() As System.Nullable(Of System.Guid)
        Get
            Return Me._DATAMAPPINGID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._DATAMAPPINGID.Equals(value) = false) Then
                Me._DATAMAPPINGID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' One nullable Guid taken from the USERSETTINGID column. An instance built by hand, rather than by
''' a query, stays Nothing until the setter is called.
''' </summary>
Public Class FNR_AL_USERSETTINGResult
    Private _USERSETTINGID As System.Nullable(Of System.Guid)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERSETTINGID", DbType:="UniqueIdentifier")> _
    Public Property USERSETTINGID() As System.Nullable(Of System.Guid)
        Get
            Return Me._USERSETTINGID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._USERSETTINGID.Equals(value) = false) Then
                Me._USERSETTINGID = value
            End If
        End Set
    End Property
End Class

#End Region

#Region "ACT_V3_MT"

''' <summary>
''' Address row with one nullable Guid key and seven text parts, each declared NVarChar(256).
''' FNR_COMPANYResult repeats the same seven parts three times, under plain, BILLING_ and SHIPPING_
''' prefixes.
''' </summary>
Public Class FNR_ADDRESSResult
    Private _ADDRESSID As System.Nullable(Of System.Guid)

    ''' <summary>
    ''' String fields start as Nothing, not as an empty string. A NULL column also arrives as
    ''' Nothing, so callers must allow for Nothing on every text property.
    ''' </summary>
    Private _ADDRESS_1 As String

    Private _ADDRESS_2 As String

    Private _ADDRESS_3 As String

    Private _CITY As String

    Private _COUNTRY As String

    Private _STATE As String

    Private _ZIP_CODE As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADDRESSID", DbType:="UniqueIdentifier")> _
    Public Property ADDRESSID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ADDRESSID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._ADDRESSID.Equals(value) = false) Then
                Me._ADDRESSID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(256) describes the column, and the property does not enforce it. A 300-character
    ''' string assigned here is kept in full in memory.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADDRESS_1", DbType:="NVarChar(256)")> _
    Public Property ADDRESS_1() As String
        Get
            Return Me._ADDRESS_1
        End Get
        Set(ByVal value As String)
            ' String.Equals(a, b) is a static, ordinal, case-sensitive comparison that does not
            ' throw on Nothing. For example, "Main St" against "main st" gives False and is
            ' assigned, and Nothing against Nothing gives True and is skipped.
            If (String.Equals(Me._ADDRESS_1, value) = false) Then
                Me._ADDRESS_1 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADDRESS_2", DbType:="NVarChar(256)")> _
    Public Property ADDRESS_2() As String
        Get
            Return Me._ADDRESS_2
        End Get
        Set(ByVal value As String)
            ' An empty string and Nothing are not equal under String.Equals. Setting "" when the
            ' field is Nothing stores "", and setting Nothing when the field is "" stores Nothing.
            If (String.Equals(Me._ADDRESS_2, value) = false) Then
                Me._ADDRESS_2 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADDRESS_3", DbType:="NVarChar(256)")> _
    Public Property ADDRESS_3() As String
        Get
            Return Me._ADDRESS_3
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ADDRESS_3, value) = false) Then
                Me._ADDRESS_3 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CITY", DbType:="NVarChar(256)")> _
    Public Property CITY() As String
        Get
            Return Me._CITY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CITY, value) = false) Then
                Me._CITY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COUNTRY", DbType:="NVarChar(256)")> _
    Public Property COUNTRY() As String
        Get
            Return Me._COUNTRY
        End Get
        Set(ByVal value As String)
            ' Whitespace counts in the comparison. "US" and "US " are different, so the second
            ' value replaces the first without trimming.
            If (String.Equals(Me._COUNTRY, value) = false) Then
                Me._COUNTRY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATE", DbType:="NVarChar(256)")> _
    Public Property STATE() As String
        Get
            Return Me._STATE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._STATE, value) = false) Then
                Me._STATE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZIP_CODE", DbType:="NVarChar(256)")> _
    Public Property ZIP_CODE() As String
        Get
            Return Me._ZIP_CODE
        End Get
        Set(ByVal value As String)
            ' The ZIP code is kept as text, so leading zeros such as "01234" survive. No format
            ' check is applied.
            If (String.Equals(Me._ZIP_CODE, value) = false) Then
                Me._ZIP_CODE = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Company row covering identity, three address groups (main, billing, shipping), phone numbers,
''' dates, flags, counts and revenue. The groups are independent fields: setting BILLING_CITY never
''' fills CITY or SHIPPING_CITY. Each property binds to its column by member name, except CustomerID
''' and ID_STATUS, which carry explicit Name arguments.
''' </summary>
Public Class FNR_COMPANYResult
    ''' <summary>
    ''' The company key. PARENTCOMPANYID below points at another company by the same kind of Guid.
    ''' </summary>
    Private _COMPANYID As System.Nullable(Of System.Guid)

    Private _ADDRESS_1 As String

    Private _ADDRESS_2 As String

    Private _ADDRESS_3 As String

    Private _BILLING_ADDRESS_1 As String

    Private _BILLING_ADDRESS_2 As String

    Private _BILLING_ADDRESS_3 As String

    Private _BILLING_CITY As String

    Private _BILLING_COUNTRY As String

    Private _BILLING_STATE As String

    Private _BILLING_ZIP_CODE As String

    Private _CITY As String

    Private _COMPANY As String

    Private _COMPANY_DESCRIPTION As String

    Private _COUNTRY As String

    ''' <summary>
    ''' Each of the three dates, CREATE_DATE, EDIT_DATE and IMPORT_DATE, is nullable, and none is
    ''' compared with the others. An edit date earlier than the create date is accepted.
    ''' </summary>
    Private _CREATE_DATE As System.Nullable(Of System.DateTime)

    ''' <summary>
    ''' The field name differs in casing from its neighbours. Only the Storage string has to match
    ''' it.
    ''' </summary>
    Private _CustomerID As String

    Private _DIVISION As String

    Private _EDIT_DATE As System.Nullable(Of System.DateTime)

    Private _EXTENSION As String

    Private _FAX_EXTENSION As String

    Private _FAX_PHONE As String

    ''' <summary>
    ''' Nullable(Of Boolean) has three states: True, False and Nothing. A NULL bit column is
    ''' distinct from False.
    ''' </summary>
    Private _HAS_DIVISIONS As System.Nullable(Of Boolean)

    Private _HIERARCHY_LEVEL As System.Nullable(Of Integer)

    Private _ID_STATUS As String

    Private _IMPORT_DATE As System.Nullable(Of System.DateTime)

    Private _INDUSTRY As String

    Private _LAST_EDITED_BY As String

    Private _NUMBER_OF_EMPLOYEES As System.Nullable(Of Integer)

    Private _PARENTCOMPANYID As System.Nullable(Of System.Guid)

    Private _PHONE As String

    Private _IS_PRIVATE As System.Nullable(Of Boolean)

    Private _RECORD_CREATOR As String

    Private _RECORD_MANAGER As String

    Private _REFERRED_BY As String

    Private _REGION As String

    ''' <summary>
    ''' Maps to a Decimal(18,2) column. The Decimal itself can carry more scale than two places.
    ''' </summary>
    Private _REVENUE As System.Nullable(Of Decimal)

    Private _SHIPPING_ADDRESS_1 As String

    Private _SHIPPING_ADDRESS_2 As String

    Private _SHIPPING_ADDRESS_3 As String

    Private _SHIPPING_CITY As String

    Private _SHIPPING_COUNTRY As String

    Private _SHIPPING_STATE As String

    Private _SHIPPING_ZIP_CODE As String

    Private _SIC_CODE As String

    Private _STATE As String

    Private _TERRITORY As String

    Private _TICKER_SYMBOL As String

    Private _TOLL_FREE_EXTENSION As String

    Private _TOLL_FREE_PHONE As String

    Private _WEB_SITE As String

    Private _ZIP_CODE As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYID", DbType:="UniqueIdentifier")> _
    Public Property COMPANYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._COMPANYID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._COMPANYID.Equals(value) = false) Then
                Me._COMPANYID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADDRESS_1", DbType:="NVarChar(256)")> _
    Public Property ADDRESS_1() As String
        Get
            Return Me._ADDRESS_1
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ADDRESS_1, value) = false) Then
                Me._ADDRESS_1 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADDRESS_2", DbType:="NVarChar(256)")> _
    Public Property ADDRESS_2() As String
        Get
            Return Me._ADDRESS_2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ADDRESS_2, value) = false) Then
                Me._ADDRESS_2 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADDRESS_3", DbType:="NVarChar(256)")> _
    Public Property ADDRESS_3() As String
        Get
            Return Me._ADDRESS_3
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ADDRESS_3, value) = false) Then
                Me._ADDRESS_3 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BILLING_ADDRESS_1", DbType:="NVarChar(256)")> _
    Public Property BILLING_ADDRESS_1() As String
        Get
            Return Me._BILLING_ADDRESS_1
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._BILLING_ADDRESS_1, value) = false) Then
                Me._BILLING_ADDRESS_1 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BILLING_ADDRESS_2", DbType:="NVarChar(256)")> _
    Public Property BILLING_ADDRESS_2() As String
        Get
            Return Me._BILLING_ADDRESS_2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._BILLING_ADDRESS_2, value) = false) Then
                Me._BILLING_ADDRESS_2 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BILLING_ADDRESS_3", DbType:="NVarChar(256)")> _
    Public Property BILLING_ADDRESS_3() As String
        Get
            Return Me._BILLING_ADDRESS_3
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._BILLING_ADDRESS_3, value) = false) Then
                Me._BILLING_ADDRESS_3 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BILLING_CITY", DbType:="NVarChar(256)")> _
    Public Property BILLING_CITY() As String
        Get
            Return Me._BILLING_CITY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._BILLING_CITY, value) = false) Then
                Me._BILLING_CITY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BILLING_COUNTRY", DbType:="NVarChar(256)")> _
    Public Property BILLING_COUNTRY() As String
        Get
            Return Me._BILLING_COUNTRY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._BILLING_COUNTRY, value) = false) Then
                Me._BILLING_COUNTRY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BILLING_STATE", DbType:="NVarChar(256)")> _
    Public Property BILLING_STATE() As String
        Get
            Return Me._BILLING_STATE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._BILLING_STATE, value) = false) Then
                Me._BILLING_STATE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BILLING_ZIP_CODE", DbType:="NVarChar(256)")> _
    Public Property BILLING_ZIP_CODE() As String
        Get
            Return Me._BILLING_ZIP_CODE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._BILLING_ZIP_CODE, value) = false) Then
                Me._BILLING_ZIP_CODE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CITY", DbType:="NVarChar(256)")> _
    Public Property CITY() As String
        Get
            Return Me._CITY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CITY, value) = false) Then
                Me._CITY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANY", DbType:="NVarChar(128)")> _
    Public Property COMPANY() As String
        Get
            Return Me._COMPANY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANY, value) = false) Then
                Me._COMPANY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANY_DESCRIPTION", DbType:="NVarChar(128)")> _
    Public Property COMPANY_DESCRIPTION() As String
        Get
            Return Me._COMPANY_DESCRIPTION
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANY_DESCRIPTION, value) = false) Then
                Me._COMPANY_DESCRIPTION = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COUNTRY", DbType:="NVarChar(256)")> _
    Public Property COUNTRY() As String
        Get
            Return Me._COUNTRY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COUNTRY, value) = false) Then
                Me._COUNTRY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime")> _
    Public Property CREATE_DATE() As System.Nullable(Of System.DateTime)
        Get
            Return Me._CREATE_DATE
        End Get
        Set(ByVal value As System.Nullable(Of System.DateTime))
            If (Me._CREATE_DATE.Equals(value) = false) Then
                Me._CREATE_DATE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The result column is called "Customer ID", with a space. The Name argument binds it to
    ''' CustomerID; without it, LINQ to SQL would look for a column named CustomerID and this
    ''' property would not receive the value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Customer ID", Storage:="_CustomerID", DbType:="NVarChar(8)")> _
    Public Property CustomerID() As String
        Get
            Return Me._CustomerID
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CustomerID, value) = false) Then
                Me._CustomerID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DIVISION", DbType:="NVarChar(64)")> _
    Public Property DIVISION() As String
        Get
            Return Me._DIVISION
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DIVISION, value) = false) Then
                Me._DIVISION = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDIT_DATE", DbType:="DateTime")> _
    Public Property EDIT_DATE() As System.Nullable(Of System.DateTime)
        Get
            Return Me._EDIT_DATE
        End Get
        Set(ByVal value As System.Nullable(Of System.DateTime))
            If (Me._EDIT_DATE.Equals(value) = false) Then
                Me._EDIT_DATE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EXTENSION", DbType:="NVarChar(256)")> _
    Public Property EXTENSION() As String
        Get
            Return Me._EXTENSION
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._EXTENSION, value) = false) Then
                Me._EXTENSION = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAX_EXTENSION", DbType:="NVarChar(256)")> _
    Public Property FAX_EXTENSION() As String
        Get
            Return Me._FAX_EXTENSION
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._FAX_EXTENSION, value) = false) Then
                Me._FAX_EXTENSION = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FAX_PHONE", DbType:="NVarChar(32)")> _
    Public Property FAX_PHONE() As String
        Get
            Return Me._FAX_PHONE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._FAX_PHONE, value) = false) Then
                Me._FAX_PHONE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit maps to Nullable(Of Boolean). Code that tests If HAS_DIVISIONS must handle Nothing,
    ''' because a Nothing Nullable(Of Boolean) behaves as neither True nor False.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HAS_DIVISIONS", DbType:="Bit")> _
    Public Property HAS_DIVISIONS() As System.Nullable(Of Boolean)
        Get
            Return Me._HAS_DIVISIONS
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._HAS_DIVISIONS.Equals(value) = false) Then
                Me._HAS_DIVISIONS = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Int maps to Nullable(Of Integer). No range is enforced, so negative or zero levels are
    ''' stored as given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HIERARCHY_LEVEL", DbType:="Int")> _
    Public Property HIERARCHY_LEVEL() As System.Nullable(Of Integer)
        Get
            Return Me._HIERARCHY_LEVEL
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' 0 and Nothing stay distinct. If the field is Nothing and the value is 0, Equals is
            ' False and 0 is stored, so a zero hierarchy level can be told apart from a missing
            ' one.
            If (Me._HIERARCHY_LEVEL.Equals(value) = false) Then
                Me._HIERARCHY_LEVEL = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column name "ID/STATUS" contains a slash and cannot be a member name, so the Name
    ''' argument maps it onto ID_STATUS.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ID/STATUS", Storage:="_ID_STATUS", DbType:="NVarChar(128)")> _
    Public Property ID_STATUS() As String
        Get
            Return Me._ID_STATUS
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ID_STATUS, value) = false) Then
                Me._ID_STATUS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IMPORT_DATE", DbType:="DateTime")> _
    Public Property IMPORT_DATE() As System.Nullable(Of System.DateTime)
        Get
            Return Me._IMPORT_DATE
        End Get
        Set(ByVal value As System.Nullable(Of System.DateTime))
            If (Me._IMPORT_DATE.Equals(value) = false) Then
                Me._IMPORT_DATE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_INDUSTRY", DbType:="NVarChar(64)")> _
    Public Property INDUSTRY() As String
        Get
            Return Me._INDUSTRY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._INDUSTRY, value) = false) Then
                Me._INDUSTRY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_EDITED_BY", DbType:="NVarChar(128)")> _
    Public Property LAST_EDITED_BY() As String
        Get
            Return Me._LAST_EDITED_BY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._LAST_EDITED_BY, value) = false) Then
                Me._LAST_EDITED_BY = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The employee count has no lower bound. A negative value from a query or a caller is kept as
    ''' is.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NUMBER_OF_EMPLOYEES", DbType:="Int")> _
    Public Property NUMBER_OF_EMPLOYEES() As System.Nullable(Of Integer)
        Get
            Return Me._NUMBER_OF_EMPLOYEES
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._NUMBER_OF_EMPLOYEES.Equals(value) = false) Then
                Me._NUMBER_OF_EMPLOYEES = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nothing checks this value against COMPANYID. A row whose parent Guid equals its own
    ''' COMPANYID is stored without complaint.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PARENTCOMPANYID", DbType:="UniqueIdentifier")> _
    Public Property PARENTCOMPANYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._PARENTCOMPANYID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._PARENTCOMPANYID.Equals(value) = false) Then
                Me._PARENTCOMPANYID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PHONE", DbType:="NVarChar(32)")> _
    Public Property PHONE() As String
        Get
            Return Me._PHONE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PHONE, value) = false) Then
                Me._PHONE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Another three-state flag. Nothing here means the bit column was NULL, not that the company
    ''' is public.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_PRIVATE", DbType:="Bit")> _
    Public Property IS_PRIVATE() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_PRIVATE
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._IS_PRIVATE.Equals(value) = false) Then
                Me._IS_PRIVATE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORD_CREATOR", DbType:="NVarChar(128)")> _
    Public Property RECORD_CREATOR() As String
        Get
            Return Me._RECORD_CREATOR
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._RECORD_CREATOR, value) = false) Then
                Me._RECORD_CREATOR = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORD_MANAGER", DbType:="NVarChar(128)")> _
    Public Property RECORD_MANAGER() As String
        Get
            Return Me._RECORD_MANAGER
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._RECORD_MANAGER, value) = false) Then
                Me._RECORD_MANAGER = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REFERRED_BY", DbType:="NVarChar(64)")> _
    Public Property REFERRED_BY() As String
        Get
            Return Me._REFERRED_BY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._REFERRED_BY, value) = false) Then
                Me._REFERRED_BY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REGION", DbType:="NVarChar(64)")> _
    Public Property REGION() As String
        Get
            Return Me._REGION
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._REGION, value) = false) Then
                Me._REGION = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(18,2) allows 18 digits in total, 2 of them after the point. The Nullable(Of Decimal)
    ''' property does not round, so 1234.567 assigned in code stays 1234.567 in memory.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_REVENUE", DbType:="Decimal(18,2)")> _
    Public Property REVENUE() As System.Nullable(Of Decimal)
        Get
            Return Me._REVENUE
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Decimal equality compares numeric value, not scale. With the field at 1.0, assigning
            ' 1.00 gives Equals True, so the field keeps 1.0 and its ToString still shows "1.0".
            If (Me._REVENUE.Equals(value) = false) Then
                Me._REVENUE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SHIPPING_ADDRESS_1", DbType:="NVarChar(256)")> _
    Public Property SHIPPING_ADDRESS_1() As String
        Get
            Return Me._SHIPPING_ADDRESS_1
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SHIPPING_ADDRESS_1, value) = false) Then
                Me._SHIPPING_ADDRESS_1 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SHIPPING_ADDRESS_2", DbType:="NVarChar(256)")> _
    Public Property SHIPPING_ADDRESS_2() As String
        Get
            Return Me._SHIPPING_ADDRESS_2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SHIPPING_ADDRESS_2, value) = false) Then
                Me._SHIPPING_ADDRESS_2 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SHIPPING_ADDRESS_3", DbType:="NVarChar(256)")> _
    Public Property SHIPPING_ADDRESS_3() As String
        Get
            Return Me._SHIPPING_ADDRESS_3
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SHIPPING_ADDRESS_3, value) = false) Then
                Me._SHIPPING_ADDRESS_3 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SHIPPING_CITY", DbType:="NVarChar(256)")> _
    Public Property SHIPPING_CITY() As String
        Get
            Return Me._SHIPPING_CITY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SHIPPING_CITY, value) = false) Then
                Me._SHIPPING_CITY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SHIPPING_COUNTRY", DbType:="NVarChar(256)")> _
    Public Property SHIPPING_COUNTRY() As String
        Get
            Return Me._SHIPPING_COUNTRY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SHIPPING_COUNTRY, value) = false) Then
                Me._SHIPPING_COUNTRY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SHIPPING_STATE", DbType:="NVarChar(256)")> _
    Public Property SHIPPING_STATE() As String
        Get
            Return Me._SHIPPING_STATE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SHIPPING_STATE, value) = false) Then
                Me._SHIPPING_STATE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SHIPPING_ZIP_CODE", DbType:="NVarChar(256)")> _
    Public Property SHIPPING_ZIP_CODE() As String
        Get
            Return Me._SHIPPING_ZIP_CODE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SHIPPING_ZIP_CODE, value) = false) Then
                Me._SHIPPING_ZIP_CODE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Declared NVarChar(8) and kept as text, so a code with leading zeros keeps them. Its length
    ''' is not checked here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SIC_CODE", DbType:="NVarChar(8)")> _
    Public Property SIC_CODE() As String
        Get
            Return Me._SIC_CODE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SIC_CODE, value) = false) Then
                Me._SIC_CODE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATE", DbType:="NVarChar(256)")> _
    Public Property STATE() As String
        Get
            Return Me._STATE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._STATE, value) = false) Then
                Me._STATE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TERRITORY", DbType:="NVarChar(64)")> _
    Public Property TERRITORY() As String
        Get
            Return Me._TERRITORY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TERRITORY, value) = false) Then
                Me._TERRITORY = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Declared NVarChar(12). No case folding is done, so "abc" and "ABC" are distinct values for
    ''' the setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TICKER_SYMBOL", DbType:="NVarChar(12)")> _
    Public Property TICKER_SYMBOL() As String
        Get
            Return Me._TICKER_SYMBOL
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TICKER_SYMBOL, value) = false) Then
                Me._TICKER_SYMBOL = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TOLL_FREE_EXTENSION", DbType:="NVarChar(256)")> _
    Public Property TOLL_FREE_EXTENSION() As String
        Get
            Return Me._TOLL_FREE_EXTENSION
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TOLL_FREE_EXTENSION, value) = false) Then
                Me._TOLL_FREE_EXTENSION = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TOLL_FREE_PHONE", DbType:="NVarChar(32)")> _
    Public Property TOLL_FREE_PHONE() As String
        Get
            Return Me._TOLL_FREE_PHONE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TOLL_FREE_PHONE, value) = false) Then
                Me._TOLL_FREE_PHONE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The web site is stored as free text. It is not parsed or validated as a URI.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_WEB_SITE", DbType:="NVarChar(128)")> _
    Public Property WEB_SITE() As String
        Get
            Return Me._WEB_SITE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._WEB_SITE, value) = false) Then
                Me._WEB_SITE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZIP_CODE", DbType:="NVarChar(256)")> _
    Public Property ZIP_CODE() As String
        Get
            Return Me._ZIP_CODE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ZIP_CODE, value) = false) Then
                Me._ZIP_CODE = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Two-column row pairing an access level string with a company key. The column holding the key is
''' named COMPANY_ACCESS_COMPANYID, not COMPANYID.
''' </summary>
Public Class FNR_COMPANY_ACCESSResult
    ''' <summary>
    ''' Holds the level as text. The class defines no list of allowed values and no mapping to an
    ''' enumeration.
    ''' </summary>
    Private _ACCESS_LEVEL As String

    Private _COMPANY_ACCESS_COMPANYID As System.Nullable(Of System.Guid)

    ''' <summary>
    ''' NVarChar(7) is the declared width. Longer strings assigned in code are not truncated by the
    ''' property.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESS_LEVEL", DbType:="NVarChar(7)")> _
    Public Property ACCESS_LEVEL() As String
        Get
            Return Me._ACCESS_LEVEL
        End Get
        Set(ByVal value As String)
            ' The case-sensitive ordinal comparison means "Public" and "public" count as
            ' different, and the new casing replaces the old one.
            If (String.Equals(Me._ACCESS_LEVEL, value) = false) Then
                Me._ACCESS_LEVEL = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bound by member name, so only a result column named exactly COMPANY_ACCESS_COMPANYID feeds
    ''' this property. A column named COMPANYID does not reach it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANY_ACCESS_COMPANYID", DbType:="UniqueIdentifier")> _
    Public Property COMPANY_ACCESS_COMPANYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._COMPANY_ACCESS_COMPANYID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._COMPANY_ACCESS_COMPANYID.Equals(value) = false) Then
                Me._COMPANY_ACCESS_COMPANYID = value
            End If
        End Set
    End Property
End Class

#End Region

#End Region
