' Defines plain row types for LINQ to SQL query results, one class per result shape, each holding
' only nullable or string column values. Each property carries a ColumnAttribute whose Storage
' names its private backing field, so LINQ to SQL writes values read from the database straight
' into the fields rather than through the setters. Each setter compares the incoming value with
' the stored one and assigns only on a difference, and raises no change notification. The classes
' share no state and do not call one another; an instance is created with the empty constructor
' and then filled column by column.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq

''' <summary>
''' Result row with two columns: a short text value and a nullable identifier, both read from
''' columns whose names contain spaces.
''' </summary>
Public Class JALTAREX_CONTACT_ACCESSResult 
    ''' <summary>
    ''' Filled directly by the mapper because the Storage setting on CONTACTACCESSAccessLevel points
    ''' here, so any check added to the setter does not run during materialization.
    ''' </summary>
    Private _CONTACTACCESSAccessLevel As String
    Private _CONTACTACCESSContactid As System.Nullable(Of System.Guid)

    ''' <summary>
    ''' Kept parameterless because the mapper must construct an empty instance before it assigns
    ''' column values into the backing fields.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Name holds the column name with spaces, which cannot be a Visual Basic identifier, so Name
    ''' ties the database column to this property. NVarChar(7) describes the column as at most seven
    ''' characters, but the setter does not check length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT ACCESS Access Level", Storage:="_CONTACTACCESSAccessLevel", DbType:="NVarChar(7)")>  _
    Public Property CONTACTACCESSAccessLevel() As String
        Get
            Return Me._CONTACTACCESSAccessLevel
        End Get
        Set
            ' The shared String.Equals accepts Nothing on either side without throwing and
            ' compares ordinally, so case matters. Setting "Read" over "READ" assigns, while
            ' setting Nothing when the field is already Nothing leaves it unchanged.
            If (String.Equals(Me._CONTACTACCESSAccessLevel, value) = false) Then
                Me._CONTACTACCESSAccessLevel = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' UniqueIdentifier maps to Guid, and Nullable allows a database NULL to arrive as Nothing
    ''' instead of failing the read.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT ACCESS Contactid", Storage:="_CONTACTACCESSContactid", DbType:="UniqueIdentifier")>  _
    Public Property CONTACTACCESSContactid() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACTACCESSContactid
        End Get
        Set
            ' Nullable.Equals treats two empty values as equal and an empty value as unequal to
            ' any Guid. Setting Nothing over Nothing is a no-op, and setting a Guid over Nothing
            ' assigns. No exception is raised when the field has no value.
            If (Me._CONTACTACCESSContactid.Equals(value) = false) Then
                Me._CONTACTACCESSContactid = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Result row that pairs two nullable identifiers, either of which may be Nothing when its column
''' is NULL.
''' </summary>
Public Class JALTAREX_CONTACT_ACLResult 
    Private _CONTACTACLACCESSORID As System.Nullable(Of System.Guid)
    Private _CONTACTACLCONTACTID As System.Nullable(Of System.Guid)

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Both properties map to UniqueIdentifier columns through explicit names containing spaces,
    ''' and both use their own backing field as Storage.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT ACL ACCESSORID", Storage:="_CONTACTACLACCESSORID", DbType:="UniqueIdentifier")>  _
    Public Property CONTACTACLACCESSORID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACTACLACCESSORID
        End Get
        Set
            ' When the stored and incoming Guids are equal, the existing value is kept. Any
            ' differing Guid, or a change between a value and Nothing, replaces it.
            If (Me._CONTACTACLACCESSORID.Equals(value) = false) Then
                Me._CONTACTACLACCESSORID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT ACL CONTACTID", Storage:="_CONTACTACLCONTACTID", DbType:="UniqueIdentifier")>  _
    Public Property CONTACTACLCONTACTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACTACLCONTACTID
        End Get
        Set
            If (Me._CONTACTACLCONTACTID.Equals(value) = false) Then
                Me._CONTACTACLCONTACTID = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Result row linking two nullable identifiers. It has the same shape as the two classes above but
''' is mapped to different column names.
''' </summary>
Public Class JALTAREX_CONTACT_ACTIVITYResult 
    Private _CONTACTACTIVITYACTIVITYID As System.Nullable(Of System.Guid)
    Private _CONTACTACTIVITYCONTACTID As System.Nullable(Of System.Guid)

    Public Sub New()

    End Sub

    ''' <summary>
    ''' The column name must match the query result exactly, spaces included, or the mapper will not
    ''' find the column for this property.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT ACTIVITY ACTIVITYID", Storage:="_CONTACTACTIVITYACTIVITYID", DbType:="UniqueIdentifier")>  _
    Public Property CONTACTACTIVITYACTIVITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACTACTIVITYACTIVITYID
        End Get
        Set
            If (Me._CONTACTACTIVITYACTIVITYID.Equals(value) = false) Then
                Me._CONTACTACTIVITYACTIVITYID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT ACTIVITY CONTACTID", Storage:="_CONTACTACTIVITYCONTACTID", DbType:="UniqueIdentifier")>  _
    Public Property CONTACTACTIVITYCONTACTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACTACTIVITYCONTACTID
        End Get
        Set
            If (Me._CONTACTACTIVITYCONTACTID.Equals(value) = false) Then
                Me._CONTACTACTIVITYCONTACTID = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Result row with three columns of three different types: a nullable identifier, a nullable flag
''' and a text value up to fifty characters.
''' </summary>
Public Class JALTAREX_CONTACT_BUSINESSLINKResult 
    Private _CONTACTBUSINESSLINKContactid As System.Nullable(Of System.Guid)
    ''' <summary>
    ''' Nullable(Of Boolean) carries three states from the Bit column: True, False, or Nothing when
    ''' the column is NULL.
    ''' </summary>
    Private _CONTACTBUSINESSLINKVWT_CONTACT_BUSINESSLINK_IS_ABL_LINKED As System.Nullable(Of Boolean)
    Private _CONTACTBUSINESSLINKSomeCompanyNameRt As String

    Public Sub New()

    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT BUSINESSLINK Contactid", Storage:="_CONTACTBUSINESSLINKContactid", DbType:="UniqueIdentifier")>  _
    Public Property CONTACTBUSINESSLINKContactid() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACTBUSINESSLINKContactid
        End Get
        Set
            If (Me._CONTACTBUSINESSLINKContactid.Equals(value) = false) Then
                Me._CONTACTBUSINESSLINKContactid = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit maps to Boolean. The column name given here repeats the property name after a prefix and
    ''' a space.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT BUSINESSLINK VWT_CONTACT_BUSINESSLINK_IS_ABL_LINKED", Storage:="_CONTACTBUSINESSLINKVWT_CONTACT_BUSINESSLINK_IS_ABL_LINKED", DbType:="Bit")>  _
    Public Property CONTACTBUSINESSLINKVWT_CONTACT_BUSINESSLINK_IS_ABL_LINKED() As System.Nullable(Of Boolean)
        Get
            Return Me._CONTACTBUSINESSLINKVWT_CONTACT_BUSINESSLINK_IS_ABL_LINKED
        End Get
        Set
            ' Nothing and False are different here: setting False when the field holds Nothing
            ' assigns, because Nullable equality checks HasValue before comparing values. Setting
            ' False over False changes nothing.
            If (Me._CONTACTBUSINESSLINKVWT_CONTACT_BUSINESSLINK_IS_ABL_LINKED.Equals(value) = false) Then
                Me._CONTACTBUSINESSLINKVWT_CONTACT_BUSINESSLINK_IS_ABL_LINKED = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(50) describes a column of at most fifty characters. A longer string is still
    ''' accepted by the setter, because nothing here checks length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT BUSINESSLINK Some Company Name Rt", Storage:="_CONTACTBUSINESSLINKSomeCompanyNameRt", DbType:="NVarChar(50)")>  _
    Public Property CONTACTBUSINESSLINKSomeCompanyNameRt() As String
        Get
            Return Me._CONTACTBUSINESSLINKSomeCompanyNameRt
        End Get
        Set
            ' Comparison is ordinal and case-sensitive, so a value differing only in letter case
            ' is stored.
            If (String.Equals(Me._CONTACTBUSINESSLINKSomeCompanyNameRt, value) = false) Then
                Me._CONTACTBUSINESSLINKSomeCompanyNameRt = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Widest result row in the file: two identifiers, creation and edit dates with their user
''' identifiers, and free-text and relationship columns. Several columns are mapped by member name
''' alone.
''' </summary>
Public Class JALTAREX_CONTACT_CONTACTResult 
    ''' <summary>
    ''' CONTACTID1 and CONTACTID2 are two separate nullable identifiers with the same type, each
    ''' mapped to its own column.
    ''' </summary>
    Private _CONTACTID1 As System.Nullable(Of System.Guid)
    Private _CONTACTID2 As System.Nullable(Of System.Guid)
    Private _CreateDate As System.Nullable(Of Date)
    Private _CREATEUSERID As System.Nullable(Of System.Guid)
    Private _Details As String
    Private _EditDate As System.Nullable(Of Date)
    Private _EDITUSERID As System.Nullable(Of System.Guid)
    Private _LastEditedBy As String
    Private _RecordCreator As String
    Private _Relationship As String
    Private _RelationshipFrom As String

    Public Sub New()

    End Sub

    ''' <summary>
    ''' No Name is given, so the mapper matches the column by the member name CONTACTID1. Renaming
    ''' this property would break that match unless a Name is added.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID1", DbType:="UniqueIdentifier")>  _
    Public Property CONTACTID1() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACTID1
        End Get
        Set
            If (Me._CONTACTID1.Equals(value) = false) Then
                Me._CONTACTID1 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID2", DbType:="UniqueIdentifier")>  _
    Public Property CONTACTID2() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACTID2
        End Get
        Set
            If (Me._CONTACTID2.Equals(value) = false) Then
                Me._CONTACTID2 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' DateTime maps to a nullable Date, so a NULL create date arrives as Nothing rather than as
    ''' the minimum date.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Create Date", Storage:="_CreateDate", DbType:="DateTime")>  _
    Public Property CreateDate() As System.Nullable(Of Date)
        Get
            Return Me._CreateDate
        End Get
        Set
            ' Date equality compares ticks only and ignores Kind. Setting a value with the same
            ' ticks but a different Kind therefore keeps the old value and its Kind.
            If (Me._CreateDate.Equals(value) = false) Then
                Me._CreateDate = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mapped by member name like CONTACTID1, so the result column must be named CREATEUSERID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier")>  _
    Public Property CREATEUSERID() As System.Nullable(Of System.Guid)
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
    ''' NVarChar(MAX) places no fixed length on the text. Details is matched by member name because
    ''' no Name is given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Details", DbType:="NVarChar(MAX)")>  _
    Public Property Details() As String
        Get
            Return Me._Details
        End Get
        Set
            ' A new string instance with the same characters is not stored, so the field keeps its
            ' existing reference.
            If (String.Equals(Me._Details, value) = false) Then
                Me._Details = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name maps the spaced column "Edit Date" to EditDate, unlike EDITUSERID below, which relies
    ''' on its member name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Edit Date", Storage:="_EditDate", DbType:="DateTime")>  _
    Public Property EditDate() As System.Nullable(Of Date)
        Get
            Return Me._EditDate
        End Get
        Set
            If (Me._EditDate.Equals(value) = false) Then
                Me._EditDate = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
    Public Property EDITUSERID() As System.Nullable(Of System.Guid)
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
    ''' NVarChar(128) is shared by the four text columns from here on. The two with spaced column
    ''' names carry a Name, and the other two are matched by member name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Last Edited By", Storage:="_LastEditedBy", DbType:="NVarChar(128)")>  _
    Public Property LastEditedBy() As String
        Get
            Return Me._LastEditedBy
        End Get
        Set
            If (String.Equals(Me._LastEditedBy, value) = false) Then
                Me._LastEditedBy = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Record Creator", Storage:="_RecordCreator", DbType:="NVarChar(128)")>  _
    Public Property RecordCreator() As String
        Get
            Return Me._RecordCreator
        End Get
        Set
            If (String.Equals(Me._RecordCreator, value) = false) Then
                Me._RecordCreator = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Relationship has no Name, so its result column must be spelled exactly Relationship.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Relationship", DbType:="NVarChar(128)")>  _
    Public Property Relationship() As String
        Get
            Return Me._Relationship
        End Get
        Set
            If (String.Equals(Me._Relationship, value) = false) Then
                Me._Relationship = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Relationship From", Storage:="_RelationshipFrom", DbType:="NVarChar(128)")>  _
    Public Property RelationshipFrom() As String
        Get
            Return Me._RelationshipFrom
        End Get
        Set
            If (String.Equals(Me._RelationshipFrom, value) = false) Then
                Me._RelationshipFrom = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Result row of two nullable identifiers, with both column names carrying a spaced prefix.
''' </summary>
Public Class JALTAREX_CONTACT_HISTORYResult 
    Private _CONTACTHISTORYCONTACTID As System.Nullable(Of System.Guid)
    Private _CONTACTHISTORYHISTORYID As System.Nullable(Of System.Guid)

    Public Sub New()

    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT HISTORY CONTACTID", Storage:="_CONTACTHISTORYCONTACTID", DbType:="UniqueIdentifier")>  _
    Public Property CONTACTHISTORYCONTACTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACTHISTORYCONTACTID
        End Get
        Set
            ' Assigns only when the identifiers differ. Assigning Nothing to a field that holds a
            ' Guid counts as a difference and clears it.
            If (Me._CONTACTHISTORYCONTACTID.Equals(value) = false) Then
                Me._CONTACTHISTORYCONTACTID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT HISTORY HISTORYID", Storage:="_CONTACTHISTORYHISTORYID", DbType:="UniqueIdentifier")>  _
    Public Property CONTACTHISTORYHISTORYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACTHISTORYHISTORYID
        End Get
        Set
            If (Me._CONTACTHISTORYHISTORYID.Equals(value) = false) Then
                Me._CONTACTHISTORYHISTORYID = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Result row of two nullable identifiers with spaced column names, in the same pattern as the
''' classes above.
''' </summary>
Public Class JALTAREX_CONTACT_NOTEResult 
    Private _CONTACTNOTECONTACTID As System.Nullable(Of System.Guid)
    Private _CONTACTNOTENOTEID As System.Nullable(Of System.Guid)

    Public Sub New()

    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT NOTE CONTACTID", Storage:="_CONTACTNOTECONTACTID", DbType:="UniqueIdentifier")>  _
    Public Property CONTACTNOTECONTACTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACTNOTECONTACTID
        End Get
        Set
            If (Me._CONTACTNOTECONTACTID.Equals(value) = false) Then
                Me._CONTACTNOTECONTACTID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Storage ties this property to _CONTACTNOTENOTEID, so renaming the field without updating
    ''' Storage would break materialization.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT NOTE NOTEID", Storage:="_CONTACTNOTENOTEID", DbType:="UniqueIdentifier")>  _
    Public Property CONTACTNOTENOTEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACTNOTENOTEID
        End Get
        Set
            If (Me._CONTACTNOTENOTEID.Equals(value) = false) Then
                Me._CONTACTNOTENOTEID = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Result row of two nullable identifiers mapped to spaced column names.
''' </summary>
Public Class JALTAREX_CONTACT_OPPORTUNITYResult 
    Private _CONTACTOPPORTUNITYCONTACTID As System.Nullable(Of System.Guid)
    Private _CONTACTOPPORTUNITYOPPORTUNITYID As System.Nullable(Of System.Guid)

    Public Sub New()

    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT OPPORTUNITY CONTACTID", Storage:="_CONTACTOPPORTUNITYCONTACTID", DbType:="UniqueIdentifier")>  _
    Public Property CONTACTOPPORTUNITYCONTACTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACTOPPORTUNITYCONTACTID
        End Get
        Set
            If (Me._CONTACTOPPORTUNITYCONTACTID.Equals(value) = false) Then
                Me._CONTACTOPPORTUNITYCONTACTID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT OPPORTUNITY OPPORTUNITYID", Storage:="_CONTACTOPPORTUNITYOPPORTUNITYID", DbType:="UniqueIdentifier")>  _
    Public Property CONTACTOPPORTUNITYOPPORTUNITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACTOPPORTUNITYOPPORTUNITYID
        End Get
        Set
            If (Me._CONTACTOPPORTUNITYOPPORTUNITYID.Equals(value) = false) Then
                Me._CONTACTOPPORTUNITYOPPORTUNITYID = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Result row pairing two nullable identifiers, both mapped to UniqueIdentifier columns.
''' </summary>
Public Class JALTAREX_CONTACT_SOURCEResult 
    Private _CONTACTSOURCECONTACTID As System.Nullable(Of System.Guid)
    Private _CONTACTSOURCEUSERID As System.Nullable(Of System.Guid)

    Public Sub New()

    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT SOURCE CONTACTID", Storage:="_CONTACTSOURCECONTACTID", DbType:="UniqueIdentifier")>  _
    Public Property CONTACTSOURCECONTACTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACTSOURCECONTACTID
        End Get
        Set
            If (Me._CONTACTSOURCECONTACTID.Equals(value) = false) Then
                Me._CONTACTSOURCECONTACTID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT SOURCE USERID", Storage:="_CONTACTSOURCEUSERID", DbType:="UniqueIdentifier")>  _
    Public Property CONTACTSOURCEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACTSOURCEUSERID
        End Get
        Set
            ' As elsewhere, the setter stores a changed value silently and raises no event.
            If (Me._CONTACTSOURCEUSERID.Equals(value) = false) Then
                Me._CONTACTSOURCEUSERID = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Single-column result row holding one nullable identifier.
''' </summary>
Public Class JALTAREX_COUNTRYResult 
    Private _COUNTRYCOUNTRYID As System.Nullable(Of System.Guid)

    Public Sub New()

    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COUNTRY COUNTRYID", Storage:="_COUNTRYCOUNTRYID", DbType:="UniqueIdentifier")>  _
    Public Property COUNTRYCOUNTRYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._COUNTRYCOUNTRYID
        End Get
        Set
            ' With only one column, an instance whose column was NULL holds nothing but Nothing.
            If (Me._COUNTRYCOUNTRYID.Equals(value) = false) Then
                Me._COUNTRYCOUNTRYID = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Result row with one identifier and two nullable timestamps, each mapped to a spaced column name.
''' </summary>
Public Class JALTAREX_DBCONFIGResult 
    Private _DBCONFIGDBCONFIGID As System.Nullable(Of System.Guid)
    Private _DBCONFIGCreateDate As System.Nullable(Of Date)
    Private _DBCONFIGEditDate As System.Nullable(Of Date)

    Public Sub New()

    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="DBCONFIG DBCONFIGID", Storage:="_DBCONFIGDBCONFIGID", DbType:="UniqueIdentifier")>  _
    Public Property DBCONFIGDBCONFIGID() As System.Nullable(Of System.Guid)
        Get
            Return Me._DBCONFIGDBCONFIGID
        End Get
        Set
            If (Me._DBCONFIGDBCONFIGID.Equals(value) = false) Then
                Me._DBCONFIGDBCONFIGID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The create and edit dates are independent nullable values. Either can be Nothing while the
    ''' other holds a date.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="DBCONFIG Create Date", Storage:="_DBCONFIGCreateDate", DbType:="DateTime")>  _
    Public Property DBCONFIGCreateDate() As System.Nullable(Of Date)
        Get
            Return Me._DBCONFIGCreateDate
        End Get
        Set
            ' A Date equal in ticks to the stored one is not reassigned. For example, the same
            ' instant read with a different Kind leaves the field as it was.
            If (Me._DBCONFIGCreateDate.Equals(value) = false) Then
                Me._DBCONFIGCreateDate = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="DBCONFIG Edit Date", Storage:="_DBCONFIGEditDate", DbType:="DateTime")>  _
    Public Property DBCONFIGEditDate() As System.Nullable(Of Date)
        Get
            Return Me._DBCONFIGEditDate
        End Get
        Set
            If (Me._DBCONFIGEditDate.Equals(value) = false) Then
                Me._DBCONFIGEditDate = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Single-column result row holding one nullable identifier.
''' </summary>
Public Class JALTAREX_EMAILResult 
    Private _EMAILEMAILID As System.Nullable(Of System.Guid)

    Public Sub New()

    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="EMAIL EMAILID", Storage:="_EMAILEMAILID", DbType:="UniqueIdentifier")>  _
    Public Property EMAILEMAILID() As System.Nullable(Of System.Guid)
        Get
            Return Me._EMAILEMAILID
        End Get
        Set
            If (Me._EMAILEMAILID.Equals(value) = false) Then
                Me._EMAILEMAILID = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Single-column result row whose identifier is an integer rather than a Guid.
''' </summary>
Public Class JALTAREX_EVENTLOGResult 
    Private _EVENTLOGEVENTLOGID As System.Nullable(Of Integer)

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Int maps to a 32-bit Integer, covering −2147483648 through 2147483647, with NULL arriving as
    ''' Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="EVENTLOG EVENTLOGID", Storage:="_EVENTLOGEVENTLOGID", DbType:="Int")>  _
    Public Property EVENTLOGEVENTLOGID() As System.Nullable(Of Integer)
        Get
            Return Me._EVENTLOGEVENTLOGID
        End Get
        Set
            ' Zero and Nothing are distinct: setting 0 when the field is Nothing assigns, and
            ' setting 0 over 0 does not.
            If (Me._EVENTLOGEVENTLOGID.Equals(value) = false) Then
                Me._EVENTLOGEVENTLOGID = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Single-column text result row. NVarChar(2000) describes the column as up to two thousand
''' characters.
''' </summary>
Public Class JALTAREX_EVENTLOGDETAILResult 
    Private _EVENTLOGDETAILDetails As String

    Public Sub New()

    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="EVENTLOGDETAIL Details", Storage:="_EVENTLOGDETAILDetails", DbType:="NVarChar(2000)")>  _
    Public Property EVENTLOGDETAILDetails() As String
        Get
            Return Me._EVENTLOGDETAILDetails
        End Get
        Set
            ' Nothing and an empty string are unequal here, so replacing one with the other
            ' assigns.
            If (String.Equals(Me._EVENTLOGDETAILDetails, value) = false) Then
                Me._EVENTLOGDETAILDetails = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Single-column result row whose identifier is a one-byte value.
''' </summary>
Public Class JALTAREX_EVENTLOGTYPEResult 
    Private _EVENTLOGTYPEEVENTLOGTYPEID As System.Nullable(Of Byte)

    Public Sub New()

    End Sub

    ''' <summary>
    ''' TinyInt maps to Byte, so the value ranges from 0 to 255, and NULL arrives as Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="EVENTLOGTYPE EVENTLOGTYPEID", Storage:="_EVENTLOGTYPEEVENTLOGTYPEID", DbType:="TinyInt")>  _
    Public Property EVENTLOGTYPEEVENTLOGTYPEID() As System.Nullable(Of Byte)
        Get
            Return Me._EVENTLOGTYPEEVENTLOGTYPEID
        End Get
        Set
            If (Me._EVENTLOGTYPEEVENTLOGTYPEID.Equals(value) = false) Then
                Me._EVENTLOGTYPEEVENTLOGTYPEID = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Result row with a creation date, the creating user's identifier and a source identifier, each
''' under a spaced column name.
''' </summary>
Public Class JALTAREX_EXTERNALMAP_SOURCEResult 
    Private _EXTERNALMAPSOURCECreateDate As System.Nullable(Of Date)
    Private _EXTERNALMAPSOURCECREATEUSERID As System.Nullable(Of System.Guid)
    Private _EXTERNALMAPSOURCESOURCEID As System.Nullable(Of System.Guid)

    Public Sub New()

    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="EXTERNALMAP SOURCE Create Date", Storage:="_EXTERNALMAPSOURCECreateDate", DbType:="DateTime")>  _
    Public Property EXTERNALMAPSOURCECreateDate() As System.Nullable(Of Date)
        Get
            Return Me._EXTERNALMAPSOURCECreateDate
        End Get
        Set
            If (Me._EXTERNALMAPSOURCECreateDate.Equals(value) = false) Then
                Me._EXTERNALMAPSOURCECreateDate = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="EXTERNALMAP SOURCE CREATEUSERID", Storage:="_EXTERNALMAPSOURCECREATEUSERID", DbType:="UniqueIdentifier")>  _
    Public Property EXTERNALMAPSOURCECREATEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._EXTERNALMAPSOURCECREATEUSERID
        End Get
        Set
            If (Me._EXTERNALMAPSOURCECREATEUSERID.Equals(value) = false) Then
                Me._EXTERNALMAPSOURCECREATEUSERID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="EXTERNALMAP SOURCE SOURCEID", Storage:="_EXTERNALMAPSOURCESOURCEID", DbType:="UniqueIdentifier")>  _
    Public Property EXTERNALMAPSOURCESOURCEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._EXTERNALMAPSOURCESOURCEID
        End Get
        Set
            If (Me._EXTERNALMAPSOURCESOURCEID.Equals(value) = false) Then
                Me._EXTERNALMAPSOURCESOURCEID = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Result row mixing two prefixes: four audit columns under one prefix and the identifier under
''' another, all nullable.
''' </summary>
Public Class JALTAREX_FEATURESETResult 
    Private _FEATURECreateDate As System.Nullable(Of Date)
    Private _FEATURECREATEUSERID As System.Nullable(Of System.Guid)
    Private _FEATUREEditDate As System.Nullable(Of Date)
    Private _FEATUREEDITUSERID As System.Nullable(Of System.Guid)
    Private _FEATURESETFEATURESETID As System.Nullable(Of System.Guid)

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Creation and edit values are stored separately, so one set can be filled while the other
    ''' stays Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="FEATURE Create Date", Storage:="_FEATURECreateDate", DbType:="DateTime")>  _
    Public Property FEATURECreateDate() As System.Nullable(Of Date)
        Get
            Return Me._FEATURECreateDate
        End Get
        Set
            If (Me._FEATURECreateDate.Equals(value) = false) Then
                Me._FEATURECreateDate = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="FEATURE CREATEUSERID", Storage:="_FEATURECREATEUSERID", DbType:="UniqueIdentifier")>  _
    Public Property FEATURECREATEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._FEATURECREATEUSERID
        End Get
        Set
            If (Me._FEATURECREATEUSERID.Equals(value) = false) Then
                Me._FEATURECREATEUSERID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="FEATURE Edit Date", Storage:="_FEATUREEditDate", DbType:="DateTime")>  _
    Public Property FEATUREEditDate() As System.Nullable(Of Date)
        Get
            Return Me._FEATUREEditDate
        End Get
        Set
            If (Me._FEATUREEditDate.Equals(value) = false) Then
                Me._FEATUREEditDate = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="FEATURE EDITUSERID", Storage:="_FEATUREEDITUSERID", DbType:="UniqueIdentifier")>  _
    Public Property FEATUREEDITUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._FEATUREEDITUSERID
        End Get
        Set
            If (Me._FEATUREEDITUSERID.Equals(value) = false) Then
                Me._FEATUREEDITUSERID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="FEATURESET FEATURESETID", Storage:="_FEATURESETFEATURESETID", DbType:="UniqueIdentifier")>  _
    Public Property FEATURESETFEATURESETID() As System.Nullable(Of System.Guid)
        Get
            Return Me._FEATURESETFEATURESETID
        End Get
        Set
            If (Me._FEATURESETFEATURESETID.Equals(value) = false) Then
                Me._FEATURESETFEATURESETID = value
            End If
        End Set
    End Property

End Class

''' <summary>
''' Single-column result row whose identifier is a TinyInt.
''' </summary>
Public Class JALTAREX_FOLDERResult 
    Private _FOLDERFOLDERID As System.Nullable(Of Byte)

    Public Sub New()

    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="FOLDER FOLDERID", Storage:="_FOLDERFOLDERID", DbType:="TinyInt")>  _
    Public Property FOLDERFOLDERID() As System.Nullable(Of Byte)
        Get
            Return Me._FOLDERFOLDERID
        End Get
        Set
            ' The Byte comparison is by value, so setting 5 over 5 leaves the field untouched, and
            ' setting 5 over Nothing assigns.
            If (Me._FOLDERFOLDERID.Equals(value) = false) Then
                Me._FOLDERFOLDERID = value
            End If
        End Set
    End Property

End Class
