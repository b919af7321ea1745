' Defines plain row classes that LINQ to SQL fills from the result sets of database routines.
' There is one class per routine, each with a parameterless constructor and, for every result
' column, a private field plus a mapped property. When it builds a row, the mapper matches each
' column by property name, or by the attribute's Name where the column name is not a legal
' identifier. It writes straight into the field named by Storage, so the setters run only when
' other code assigns. The classes share no state and need no call order, and every setter assigns
' only when the new value differs from the stored one.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

#Region "Stored Procedures"

#Region "Results"

''' <summary>
''' Holds one result row pairing a role identifier with a permission identifier. Either column may
''' be NULL, in which case the property reads as Nothing.
''' </summary>
Public Class FNR_ROLE_PERMISSIONResult

    ''' <summary>
    ''' Both fields are Nullable(Of Guid) so that a NULL uniqueidentifier column has somewhere to
    ''' land; until set, each holds Nothing.
    ''' </summary>
    Private _ROLEID As System.Nullable(Of System.Guid)

    Private _PERMISSIONID As System.Nullable(Of System.Guid)

    ''' <summary>
    ''' The mapper needs a public parameterless constructor to create each row before filling its
    ''' fields. No field is initialized here, so every property of a new row starts as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Storage points the mapper at _ROLEID, so a row built from a query gets its value without
    ''' passing through the setter below.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROLEID", DbType:="UniqueIdentifier")> _
    Public Property ROLEID() As System.Nullable(Of System.Guid)
        Get
            ' The getter returns the field directly; a row created by hand and never assigned
            ' reads as Nothing.
            Return Me._ROLEID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            ' Nullable(Of Guid).Equals treats two Nothing values as equal and otherwise compares
            ' the contained Guids. For example, stored Nothing and incoming Nothing gives True and
            ' skips the write, while stored Nothing and an incoming Guid gives False and assigns.
            ' The class raises no change notification, so skipping only avoids a redundant store.
            If (Me._ROLEID.Equals(value) = False) Then
                Me._ROLEID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PERMISSIONID", DbType:="UniqueIdentifier")> _
    Public Property PERMISSIONID() As System.Nullable(Of System.Guid)
        Get
            Return Me._PERMISSIONID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            ' Follows the same skip-if-equal rule as ROLEID. The two identifiers are independent,
            ' and nothing in the class requires either one to be set.
            If (Me._PERMISSIONID.Equals(value) = False) Then
                Me._PERMISSIONID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Holds one row of four nullable columns: an identifier, a contact identifier, a creation
''' timestamp and the creating user's identifier. Each column maps to its own Storage field, so a
''' row may come back with any subset of them set to Nothing.
''' </summary>
Public Class FNR_SECONDARYResult

    Private _SECONDARYID As System.Nullable(Of System.Guid)

    Private _CONTACTID As System.Nullable(Of System.Guid)

    ''' <summary>
    ''' Nullable(Of Date) lets a NULL DateTime column come back as Nothing. A non-NULL value is
    ''' stored as received, with no time-zone conversion in this class.
    ''' </summary>
    Private _CREATE_DATE As System.Nullable(Of Date)

    Private _CREATEUSERID As System.Nullable(Of System.Guid)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARYID", DbType:="UniqueIdentifier")> _
    Public Property SECONDARYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SECONDARYID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._SECONDARYID.Equals(value) = False) Then
                Me._SECONDARYID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier")> _
    Public Property CONTACTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACTID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._CONTACTID.Equals(value) = False) Then
                Me._CONTACTID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime")> _
    Public Property CREATE_DATE() As System.Nullable(Of Date)
        Get
            Return Me._CREATE_DATE
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Nullable(Of Date).Equals compares the Ticks of the contained Date and ignores Kind.
            ' So assigning a value that differs from the stored one only in Kind counts as equal,
            ' and the assignment is skipped.
            If (Me._CREATE_DATE.Equals(value) = False) Then
                Me._CREATE_DATE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier")> _
    Public Property CREATEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CREATEUSERID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._CREATEUSERID.Equals(value) = False) Then
                Me._CREATEUSERID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Holds one flattened contact row with a primary contact identifier, a secondary contact
''' identifier, a nullable private flag and string columns for address, name, phone and web details.
''' String columns are declared as NVarChar of 32 to 256 characters. Nothing here checks length, so
''' a longer string assigned by caller code is kept as it is.
''' </summary>
Public Class FNR_SECONDARY_CONTACTResult

    ''' <summary>
    ''' _PRIMARY_CONTACTID and _SECONDARY_CONTACTID are the only identifier columns in this row; the
    ''' rest are strings plus one Boolean flag.
    ''' </summary>
    Private _PRIMARY_CONTACTID As System.Nullable(Of System.Guid)

    ''' <summary>
    ''' String fields start as Nothing and stay Nothing when the column is NULL, so callers should
    ''' test for Nothing before calling string members on them.
    ''' </summary>
    Private _SECONDARY_ADDRESS_1 As String

    Private _SECONDARY_ADDRESS_2 As String

    Private _SECONDARY_ADDRESS_3 As String

    Private _SECONDARY_CITY As String

    Private _SECONDARY_COMPANY As String

    Private _SECONDARY_CONTACT As String

    Private _SECONDARY_CONTACTID As System.Nullable(Of System.Guid)

    Private _SECONDARY_COUNTRY As String

    Private _SECONDARY_E_MAIL As String

    Private _SECONDARY_FAX_PHONE As String

    Private _SECONDARY_FIRST_NAME As String

    Private _SECONDARY_ID_STATUS As String

    Private _SECONDARY_IS_PRIVATE As System.Nullable(Of Boolean)

    Private _SECONDARY_LAST_NAME As String

    Private _SECONDARY_MOBILE_PHONE As String

    Private _SECONDARY_PHONE As String

    Private _SECONDARY_PHONE_EXTENSION As String

    Private _SECONDARY_STATE As String

    Private _SECONDARY_TITLE As String

    Private _SECONDARY_WEB_SITE As String

    Private _SECONDARY_ZIP_CODE As String

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRIMARY_CONTACTID", DbType:="UniqueIdentifier")> _
    Public Property PRIMARY_CONTACTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._PRIMARY_CONTACTID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._PRIMARY_CONTACTID.Equals(value) = False) Then
                Me._PRIMARY_CONTACTID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(256) describes the column to the mapper only. The property is an unbounded String,
    ''' and this class does not enforce the limit.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_ADDRESS_1", DbType:="NVarChar(256)")> _
    Public Property SECONDARY_ADDRESS_1() As String
        Get
            Return Me._SECONDARY_ADDRESS_1
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals(a, b) overload returns True for two Nothing values and
            ' False for Nothing against any string, without throwing. The comparison is ordinal
            ' and case-sensitive, so changing "Main St" to "main st" does assign.
            If (String.Equals(Me._SECONDARY_ADDRESS_1, value) = False) Then
                Me._SECONDARY_ADDRESS_1 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_ADDRESS_2", DbType:="NVarChar(256)")> _
    Public Property SECONDARY_ADDRESS_2() As String
        Get
            Return Me._SECONDARY_ADDRESS_2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SECONDARY_ADDRESS_2, value) = False) Then
                Me._SECONDARY_ADDRESS_2 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_ADDRESS_3", DbType:="NVarChar(256)")> _
    Public Property SECONDARY_ADDRESS_3() As String
        Get
            Return Me._SECONDARY_ADDRESS_3
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SECONDARY_ADDRESS_3, value) = False) Then
                Me._SECONDARY_ADDRESS_3 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_CITY", DbType:="NVarChar(256)")> _
    Public Property SECONDARY_CITY() As String
        Get
            Return Me._SECONDARY_CITY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SECONDARY_CITY, value) = False) Then
                Me._SECONDARY_CITY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_COMPANY", DbType:="NVarChar(128)")> _
    Public Property SECONDARY_COMPANY() As String
        Get
            Return Me._SECONDARY_COMPANY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SECONDARY_COMPANY, value) = False) Then
                Me._SECONDARY_COMPANY = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_CONTACT", DbType:="NVarChar(128)")> _
    Public Property SECONDARY_CONTACT() As String
        Get
            Return Me._SECONDARY_CONTACT
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SECONDARY_CONTACT, value) = False) Then
                Me._SECONDARY_CONTACT = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_CONTACTID", DbType:="UniqueIdentifier")> _
    Public Property SECONDARY_CONTACTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SECONDARY_CONTACTID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._SECONDARY_CONTACTID.Equals(value) = False) Then
                Me._SECONDARY_CONTACTID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_COUNTRY", DbType:="NVarChar(256)")> _
    Public Property SECONDARY_COUNTRY() As String
        Get
            Return Me._SECONDARY_COUNTRY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SECONDARY_COUNTRY, value) = False) Then
                Me._SECONDARY_COUNTRY = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The database column SECONDARY_E-MAIL contains a hyphen, which a VB identifier cannot. Name
    ''' therefore carries the real column name, while the property uses an underscore. The property
    ''' can be renamed without affecting the mapping, but Name must keep matching the column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY_E-MAIL", Storage:="_SECONDARY_E_MAIL", DbType:="NVarChar(256)")> _
    Public Property SECONDARY_E_MAIL() As String
        Get
            Return Me._SECONDARY_E_MAIL
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SECONDARY_E_MAIL, value) = False) Then
                Me._SECONDARY_E_MAIL = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Phone-style columns are NVarChar(32), while the extension column further down is
    ''' NVarChar(256). The class treats all of them as plain strings, with no format check.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_FAX_PHONE", DbType:="NVarChar(32)")> _
    Public Property SECONDARY_FAX_PHONE() As String
        Get
            Return Me._SECONDARY_FAX_PHONE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SECONDARY_FAX_PHONE, value) = False) Then
                Me._SECONDARY_FAX_PHONE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_FIRST_NAME", DbType:="NVarChar(64)")> _
    Public Property SECONDARY_FIRST_NAME() As String
        Get
            Return Me._SECONDARY_FIRST_NAME
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SECONDARY_FIRST_NAME, value) = False) Then
                Me._SECONDARY_FIRST_NAME = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Uses the same technique as the e-mail column: SECONDARY_ID/STATUS contains a slash, which is
    ''' also illegal in an identifier, so Name holds the real column name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY_ID/STATUS", Storage:="_SECONDARY_ID_STATUS", DbType:="NVarChar(128)")> _
    Public Property SECONDARY_ID_STATUS() As String
        Get
            Return Me._SECONDARY_ID_STATUS
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SECONDARY_ID_STATUS, value) = False) Then
                Me._SECONDARY_ID_STATUS = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit maps to Nullable(Of Boolean), which gives three states: True, False, and Nothing for a
    ''' NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_IS_PRIVATE", DbType:="Bit")> _
    Public Property SECONDARY_IS_PRIVATE() As System.Nullable(Of Boolean)
        Get
            Return Me._SECONDARY_IS_PRIVATE
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            ' Equals treats Nothing and False as different values. Setting False on a freshly
            ' constructed row therefore does assign.
            If (Me._SECONDARY_IS_PRIVATE.Equals(value) = False) Then
                Me._SECONDARY_IS_PRIVATE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_LAST_NAME", DbType:="NVarChar(128)")> _
    Public Property SECONDARY_LAST_NAME() As String
        Get
            Return Me._SECONDARY_LAST_NAME
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SECONDARY_LAST_NAME, value) = False) Then
                Me._SECONDARY_LAST_NAME = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_MOBILE_PHONE", DbType:="NVarChar(32)")> _
    Public Property SECONDARY_MOBILE_PHONE() As String
        Get
            Return Me._SECONDARY_MOBILE_PHONE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SECONDARY_MOBILE_PHONE, value) = False) Then
                Me._SECONDARY_MOBILE_PHONE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_PHONE", DbType:="NVarChar(32)")> _
    Public Property SECONDARY_PHONE() As String
        Get
            Return Me._SECONDARY_PHONE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SECONDARY_PHONE, value) = False) Then
                Me._SECONDARY_PHONE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_PHONE_EXTENSION", DbType:="NVarChar(256)")> _
    Public Property SECONDARY_PHONE_EXTENSION() As String
        Get
            Return Me._SECONDARY_PHONE_EXTENSION
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SECONDARY_PHONE_EXTENSION, value) = False) Then
                Me._SECONDARY_PHONE_EXTENSION = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_STATE", DbType:="NVarChar(256)")> _
    Public Property SECONDARY_STATE() As String
        Get
            Return Me._SECONDARY_STATE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SECONDARY_STATE, value) = False) Then
                Me._SECONDARY_STATE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_TITLE", DbType:="NVarChar(128)")> _
    Public Property SECONDARY_TITLE() As String
        Get
            Return Me._SECONDARY_TITLE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SECONDARY_TITLE, value) = False) Then
                Me._SECONDARY_TITLE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_WEB_SITE", DbType:="NVarChar(128)")> _
    Public Property SECONDARY_WEB_SITE() As String
        Get
            Return Me._SECONDARY_WEB_SITE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SECONDARY_WEB_SITE, value) = False) Then
                Me._SECONDARY_WEB_SITE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECONDARY_ZIP_CODE", DbType:="NVarChar(256)")> _
    Public Property SECONDARY_ZIP_CODE() As String
        Get
            Return Me._SECONDARY_ZIP_CODE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SECONDARY_ZIP_CODE, value) = False) Then
                Me._SECONDARY_ZIP_CODE = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Holds one row combining a user identifier, a role identifier and a contact identifier, all
''' nullable. The class places no constraint between them, so any of the three may be Nothing while
''' the others hold values.
''' </summary>
Public Class FNR_SECURED_MY_RECORDResult

    Private _USERID As System.Nullable(Of System.Guid)

    Private _ROLEID As System.Nullable(Of System.Guid)

    Private _CONTACTID As System.Nullable(Of System.Guid)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERID", DbType:="UniqueIdentifier")> _
    Public Property USERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._USERID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._USERID.Equals(value) = False) Then
                Me._USERID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROLEID", DbType:="UniqueIdentifier")> _
    Public Property ROLEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ROLEID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._ROLEID.Equals(value) = False) Then
                Me._ROLEID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier")> _
    Public Property CONTACTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACTID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._CONTACTID.Equals(value) = False) Then
                Me._CONTACTID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Holds one row with an identifier plus the creation timestamp and creating user, the same
''' creation pair found in FNR_SECONDARYResult. The two classes share no base type, so a change to
''' one does not carry over to the other.
''' </summary>
Public Class FNR_SERIALNUMBERResult

    Private _SERIALNUMBERID As System.Nullable(Of System.Guid)

    Private _CREATE_DATE As System.Nullable(Of Date)

    Private _CREATEUSERID As System.Nullable(Of System.Guid)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SERIALNUMBERID", DbType:="UniqueIdentifier")> _
    Public Property SERIALNUMBERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SERIALNUMBERID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._SERIALNUMBERID.Equals(value) = False) Then
                Me._SERIALNUMBERID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime")> _
    Public Property CREATE_DATE() As System.Nullable(Of Date)
        Get
            Return Me._CREATE_DATE
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Follows the same Ticks-based comparison as the other Date setters; a NULL-to-value
            ' change always assigns.
            If (Me._CREATE_DATE.Equals(value) = False) Then
                Me._CREATE_DATE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier")> _
    Public Property CREATEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CREATEUSERID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._CREATEUSERID.Equals(value) = False) Then
                Me._CREATEUSERID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Holds one row with an identifier, an edit timestamp and the editing user's identifier. It
''' mirrors the creation pair of the neighbouring results, but for edits.
''' </summary>
Public Class FNR_SETTINGResult

    Private _SETTINGID As System.Nullable(Of System.Guid)

    Private _EDIT_DATE As System.Nullable(Of Date)

    Private _EDITUSERID As System.Nullable(Of System.Guid)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SETTINGID", DbType:="UniqueIdentifier")> _
    Public Property SETTINGID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SETTINGID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._SETTINGID.Equals(value) = False) Then
                Me._SETTINGID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDIT_DATE", DbType:="DateTime")> _
    Public Property EDIT_DATE() As System.Nullable(Of Date)
        Get
            Return Me._EDIT_DATE
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._EDIT_DATE.Equals(value) = False) Then
                Me._EDIT_DATE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")> _
    Public Property EDITUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._EDITUSERID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._EDITUSERID.Equals(value) = False) Then
                Me._EDITUSERID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Holds a single nullable Int column. The identifier here is an Integer rather than a Guid, so it
''' ranges from -2,147,483,648 to 2,147,483,647 and reads as Nothing when the column is NULL.
''' </summary>
Public Class FNR_SQLTRACEResult

    Private _SQLTRACEID As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SQLTRACEID", DbType:="Int")> _
    Public Property SQLTRACEID() As System.Nullable(Of Integer)
        Get
            Return Me._SQLTRACEID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable(Of Integer).Equals compares values. Setting 5 over a stored 5 skips the
            ' write, while setting Nothing over a stored 5 assigns.
            If (Me._SQLTRACEID.Equals(value) = False) Then
                Me._SQLTRACEID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Holds one row with a stage identifier, creation and edit timestamps, a description, a process
''' identifier, a stage name and an integer step.
''' </summary>
Public Class FNR_STAGEResult

    Private _STAGEID As System.Nullable(Of System.Guid)

    Private _CREATE_DATE As System.Nullable(Of Date)

    Private _DESCRIPTION As String

    Private _EDIT_DATE As System.Nullable(Of Date)

    Private _PROCESSID As System.Nullable(Of System.Guid)

    Private _STAGE As String

    ''' <summary>
    ''' _STEP is a nullable Integer, so a NULL step and a step of 0 are distinct values, and the
    ''' setter treats them as unequal.
    ''' </summary>
    Private _STEP As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STAGEID", DbType:="UniqueIdentifier")> _
    Public Property STAGEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._STAGEID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._STAGEID.Equals(value) = False) Then
                Me._STAGEID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime")> _
    Public Property CREATE_DATE() As System.Nullable(Of Date)
        Get
            Return Me._CREATE_DATE
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._CREATE_DATE.Equals(value) = False) Then
                Me._CREATE_DATE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(256)")> _
    Public Property DESCRIPTION() As String
        Get
            Return Me._DESCRIPTION
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DESCRIPTION, value) = False) Then
                Me._DESCRIPTION = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDIT_DATE", DbType:="DateTime")> _
    Public Property EDIT_DATE() As System.Nullable(Of Date)
        Get
            Return Me._EDIT_DATE
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._EDIT_DATE.Equals(value) = False) Then
                Me._EDIT_DATE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PROCESSID", DbType:="UniqueIdentifier")> _
    Public Property PROCESSID() As System.Nullable(Of System.Guid)
        Get
            Return Me._PROCESSID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._PROCESSID.Equals(value) = False) Then
                Me._PROCESSID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STAGE", DbType:="NVarChar(64)")> _
    Public Property STAGE() As String
        Get
            Return Me._STAGE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._STAGE, value) = False) Then
                Me._STAGE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' STEP is a VB keyword, so the property is declared in brackets as [STEP] and the Name
    ''' argument states the column name explicitly. Callers can still write row.STEP without
    ''' brackets, because VB accepts keywords after a member-access dot.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="STEP", Storage:="_STEP", DbType:="Int")> _
    Public Property [STEP]() As System.Nullable(Of Integer)
        Get
            Return Me._STEP
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._STEP.Equals(value) = False) Then
                Me._STEP = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Holds one row pairing a user identifier with a stage identifier. Both columns are nullable
''' uniqueidentifiers, and neither one depends on the other.
''' </summary>
Public Class FNR_STAGE_COLORResult

    Private _USERID As System.Nullable(Of System.Guid)

    Private _STAGEID As System.Nullable(Of System.Guid)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERID", DbType:="UniqueIdentifier")> _
    Public Property USERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._USERID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._USERID.Equals(value) = False) Then
                Me._USERID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STAGEID", DbType:="UniqueIdentifier")> _
    Public Property STAGEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._STAGEID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._STAGEID.Equals(value) = False) Then
                Me._STAGEID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Holds one row of a TinyInt and a SmallInt column. They map to Byte and Short, whose ranges of 0
''' to 255 and -32,768 to 32,767 match the SQL types exactly, so any column value fits without
''' overflow.
''' </summary>
Public Class FNR_SYNC_DEVICETABLEResult

    Private _SYNCDB_TYPENUM As System.Nullable(Of Byte)

    Private _TABLELUID As System.Nullable(Of Short)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDB_TYPENUM", DbType:="TinyInt")> _
    Public Property SYNCDB_TYPENUM() As System.Nullable(Of Byte)
        Get
            Return Me._SYNCDB_TYPENUM
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            ' Nullable(Of Byte).Equals compares values, so setting 7 over a stored 7 skips the
            ' write, while Nothing over 0 assigns.
            If (Me._SYNCDB_TYPENUM.Equals(value) = False) Then
                Me._SYNCDB_TYPENUM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLELUID", DbType:="SmallInt")> _
    Public Property TABLELUID() As System.Nullable(Of Short)
        Get
            Return Me._TABLELUID
        End Get
        Set(ByVal value As System.Nullable(Of Short))
            If (Me._TABLELUID.Equals(value) = False) Then
                Me._TABLELUID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Holds one row with a rowversion value and a SmallInt map identifier. The class that follows has
''' the identical shape and mapping.
''' </summary>
Public Class FNR_SYNC_INITIALIZE_ROWDATAResult

    ''' <summary>
    ''' _ORDINAL is a System.Data.Linq.Binary, a reference type wrapping the rowversion bytes. It
    ''' therefore needs no Nullable wrapper and simply holds Nothing when no value is present.
    ''' </summary>
    Private _ORDINAL As System.Data.Linq.Binary

    Private _SYNCDBMAPID As System.Nullable(Of Short)

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' CanBeNull:=True declares to the mapper that this column may be NULL, which fits the
    ''' reference-typed field that can hold Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORDINAL", DbType:="rowversion", CanBeNull:=True)> _
    Public Property ORDINAL() As System.Data.Linq.Binary
        Get
            Return Me._ORDINAL
        End Get
        Set(ByVal value As System.Data.Linq.Binary)
            ' Object.Equals(a, b) returns True when both values are Nothing and False when only
            ' one is. Otherwise it calls Binary's own Equals, which compares the wrapped bytes, so
            ' two separate Binary instances over the same bytes count as equal and the write is
            ' skipped.
            If (Object.Equals(Me._ORDINAL, value) = False) Then
                Me._ORDINAL = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPID", DbType:="SmallInt")> _
    Public Property SYNCDBMAPID() As System.Nullable(Of Short)
        Get
            Return Me._SYNCDBMAPID
        End Get
        Set(ByVal value As System.Nullable(Of Short))
            ' Nullable(Of Short).Equals compares values, so only a real change, or a switch
            ' between Nothing and a number, updates the field.
            If (Me._SYNCDBMAPID.Equals(value) = False) Then
                Me._SYNCDBMAPID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Has the same two columns and the same mapping as the row-data result above. The two classes are
''' separate types, so a value of one cannot be passed where the other is expected.
''' </summary>
Public Class FNR_SYNC_INITIALIZE_ROWSCHEMAResult

    Private _ORDINAL As System.Data.Linq.Binary

    Private _SYNCDBMAPID As System.Nullable(Of Short)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORDINAL", DbType:="rowversion", CanBeNull:=True)> _
    Public Property ORDINAL() As System.Data.Linq.Binary
        Get
            Return Me._ORDINAL
        End Get
        Set(ByVal value As System.Data.Linq.Binary)
            ' Uses the same byte-wise Binary comparison as the row-data result. A Nothing stored
            ' value is replaced by any non-Nothing incoming value.
            If (Object.Equals(Me._ORDINAL, value) = False) Then
                Me._ORDINAL = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPID", DbType:="SmallInt")> _
    Public Property SYNCDBMAPID() As System.Nullable(Of Short)
        Get
            Return Me._SYNCDBMAPID
        End Get
        Set(ByVal value As System.Nullable(Of Short))
            If (Me._SYNCDBMAPID.Equals(value) = False) Then
                Me._SYNCDBMAPID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Holds a single nullable SmallInt column. A NULL yields Nothing, and any non-NULL value fits
''' Short's range of -32,768 to 32,767.
''' </summary>
Public Class FNR_SYNCACCESSORResult

    Private _ACCESSORLUID As System.Nullable(Of Short)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORLUID", DbType:="SmallInt")> _
    Public Property ACCESSORLUID() As System.Nullable(Of Short)
        Get
            Return Me._ACCESSORLUID
        End Get
        Set(ByVal value As System.Nullable(Of Short))
            If (Me._ACCESSORLUID.Equals(value) = False) Then
                Me._ACCESSORLUID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Has the same single-SmallInt shape as FNR_SYNCACCESSORResult, but is mapped to a differently
''' named column.
''' </summary>
Public Class FNR_SYNCCOLUMNResult

    Private _COLUMNLUID As System.Nullable(Of Short)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNLUID", DbType:="SmallInt")> _
    Public Property COLUMNLUID() As System.Nullable(Of Short)
        Get
            Return Me._COLUMNLUID
        End Get
        Set(ByVal value As System.Nullable(Of Short))
            If (Me._COLUMNLUID.Equals(value) = False) Then
                Me._COLUMNLUID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Holds one row of a contact identifier, a managing user identifier and a nullable private flag.
''' </summary>
Public Class FNR_SYNCCONTACTResult

    Private _CONTACTID As System.Nullable(Of System.Guid)

    Private _MANAGEUSERID As System.Nullable(Of System.Guid)

    Private _IS_PRIVATE As System.Nullable(Of Boolean)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier")> _
    Public Property CONTACTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACTID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._CONTACTID.Equals(value) = False) Then
                Me._CONTACTID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MANAGEUSERID", DbType:="UniqueIdentifier")> _
    Public Property MANAGEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._MANAGEUSERID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._MANAGEUSERID.Equals(value) = False) Then
                Me._MANAGEUSERID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_PRIVATE", DbType:="Bit")> _
    Public Property IS_PRIVATE() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_PRIVATE
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            ' The flag has three states, so moving from Nothing to False counts as a change and
            ' assigns, just as moving from False to True does.
            If (Me._IS_PRIVATE.Equals(value) = False) Then
                Me._IS_PRIVATE = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Holds one row linking a contact identifier to an accessor identifier. Several rows that share
''' the same contact are separate objects, and the class does no de-duplication.
''' </summary>
Public Class FNR_SYNCCONTACT_ACLResult

    Private _CONTACTID As System.Nullable(Of System.Guid)

    Private _ACCESSORID As System.Nullable(Of System.Guid)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier")> _
    Public Property CONTACTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACTID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._CONTACTID.Equals(value) = False) Then
                Me._CONTACTID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORID", DbType:="UniqueIdentifier")> _
    Public Property ACCESSORID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACCESSORID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            ' Uses the same Nullable(Of Guid) comparison as the other identifier setters: two
            ' Nothing values are equal, and Nothing against any Guid is a change.
            If (Me._ACCESSORID.Equals(value) = False) Then
                Me._ACCESSORID = value
            End If
        End Set
    End Property
End Class

#End Region

#End Region
