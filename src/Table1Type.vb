' Maps two SQL Server tables onto plain classes for LINQ to SQL, one property per column, so a
' DataContext can turn query rows into CONTACT and CONTACT_ACTIVITY objects. Each Column attribute
' names a private field as its Storage, so rows read from the database are written straight into
' those fields, and the public setters run only when application code assigns a value. Every
' setter follows one pattern: compare the incoming value with the field and assign only when they
' differ, with no events, trimming or validation. Lengths and NOT NULL rules in the DbType strings
' are therefore enforced by the database when data is written, not by these classes.
' CONTACT_ACTIVITY holds only two identifiers and declares no association to CONTACT, so queries
' that relate them must join on CONTACTID themselves.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' Binds this class to the dbo.CONTACT table; the schema-qualified name goes into generated SQL as
''' written. Each property below is matched to its column by the attribute's Name, or by the
''' property name when Name is absent, so declaration order plays no part in the mapping.
''' </summary>
<Table(Name:="dbo.CONTACT")> _
Public Class CONTACT

    ''' <summary>
    ''' Every private field in this block is a Storage target. LINQ to SQL assigns these fields
    ''' directly when it reads a row, so logic added to a setter would not run on load, only on
    ''' assignments made by application code.
    ''' </summary>
    Private _CONTACTID As System.Guid

    ''' <summary>
    ''' String fields start as Nothing. ACCESS_LEVEL, RECORD_CREATOR, RECORD_MANAGER, IMPORTED, USER
    ''' and PRIVATE map to NOT NULL columns, so a new object must have each of them assigned before
    ''' its row can be stored.
    ''' </summary>
    Private _ACCESS_LEVEL As String

    Private _ADDRESS_1 As String

    Private _ADDRESS_2 As String

    Private _ADDRESS_3 As String

    Private _ALTERNATE_EXTENSION As String

    Private _ALTERNATE_PHONE As String

    ''' <summary>
    ''' Nullable(Of Date) mirrors a DateTime column that allows NULL. HasValue = False stands for
    ''' NULL, which a plain Date could not represent.
    ''' </summary>
    Private _BIRTH_DATE As System.Nullable(Of Date)

    Private _CITY As String

    Private _COMPANY As String

    ''' <summary>
    ''' Nullable Guid because the UniqueIdentifier column allows NULL. No association attribute in
    ''' this class ties this value to any other mapped class.
    ''' </summary>
    Private _COMPANYID As System.Nullable(Of System.Guid)

    Private _CONTACT1 As String

    Private _COUNTRY As String

    ''' <summary>
    ''' Plain Date because CREATE_DATE is NOT NULL. A new instance holds Date's default value, which
    ''' is below the smallest value SQL Server's DateTime type accepts, so this field has to be set
    ''' before an insert.
    ''' </summary>
    Private _CREATE_DATE As Date

    ''' <summary>
    ''' The property name drops the space from the "Customer ID" column. The attribute's Name
    ''' carries the real column name.
    ''' </summary>
    Private _CustomerID As String

    Private _DEPARTMENT As String

    Private _EDIT_DATE As System.Nullable(Of Date)

    Private _E_MAIL As String

    Private _EmailPermission As String

    Private _EXTENSION As String

    Private _FAX_EXTENSION As String

    Private _FAX_PHONE As String

    Private _FIRST_NAME As String

    Private _FirstPurchase As System.Nullable(Of Date)

    Private _HOME_ADDRESS_1 As String

    Private _HOME_ADDRESS_2 As String

    Private _HOME_ADDRESS_3 As String

    Private _HOME_CITY As String

    Private _HOME_COUNTRY As String

    Private _HOME_EXTENSION As String

    Private _HOME_PHONE As String

    Private _HOME_STATE As String

    Private _HOME_ZIP_CODE As String

    Private _ID_STATUS As String

    Private _IMPORT_DATE As System.Nullable(Of Date)

    ''' <summary>
    ''' The Bit column IS_IMPORTED and the three-character string column IMPORTED are stored
    ''' independently, as are IS_USER/USER and IS_PRIVATE/PRIVATE. Nothing in this class keeps any
    ''' of those pairs consistent.
    ''' </summary>
    Private _IS_IMPORTED As Boolean

    ''' <summary>
    ''' Unlike IS_IMPORTED and IS_PRIVATE, this flag is Nullable(Of Boolean) because its Bit column
    ''' allows NULL. It can therefore hold True, False or no value.
    ''' </summary>
    Private _IS_USER As System.Nullable(Of Boolean)

    Private _KeyContact As Boolean

    Private _LAST_ATTEMPT As System.Nullable(Of Date)

    Private _LAST_EDITED_BY As String

    Private _LAST_E_MAIL As System.Nullable(Of Date)

    Private _LAST_MEETING As System.Nullable(Of Date)

    Private _LAST_NAME As String

    Private _LAST_REACH As System.Nullable(Of Date)

    Private _LAST_RESULTS As String

    ''' <summary>
    ''' Nullable Decimal for a Decimal(7,0) column. NULL stays distinct from 0 here.
    ''' </summary>
    Private _LastYrsPurchases As System.Nullable(Of Decimal)

    Private _LETTER_DATE As System.Nullable(Of Date)

    Private _MESSENGER_ID As String

    Private _MIDDLE_NAME As String

    Private _MOBILE_EXTENSION As String

    Private _MOBILE_PHONE As String

    Private _NAME_PREFIX As String

    Private _NAME_SUFFIX As String

    Private _PAGER_EXTENSION As String

    Private _PAGER_PHONE As String

    Private _PERSONAL_E_MAIL As String

    Private _PHONE As String

    ''' <summary>
    ''' Binary wraps the column's byte content. It is a plain field rather than a deferred Link, so
    ''' a query that materializes whole CONTACT objects reads the full image with each row.
    ''' </summary>
    Private _Photo As System.Data.Linq.Binary

    Private _IS_PRIVATE As Boolean

    Private _RECORD_CREATOR As String

    Private _RECORD_MANAGER As String

    Private _REFERRED_BY As String

    Private _SALUTATION As String

    Private _SnapshotContactGrade As String

    ''' <summary>
    ''' Nullable(Of Integer) keeps a NULL rank distinct from a rank of 0.
    ''' </summary>
    Private _SnapshotContactRank As System.Nullable(Of Integer)

    Private _SnapshotFavorites As String

    Private _SnapshotWhoIs As String

    Private _SPOUSE As String

    Private _STATE As String

    Private _TITLE As String

    Private _Trivia As String

    Private _USER1 As String

    Private _USER10 As String

    Private _USER2 As String

    Private _USER3 As String

    Private _USER4 As String

    Private _USER5 As String

    Private _USER6 As String

    Private _USER7 As String

    Private _USER8 As String

    Private _USER9 As String

    Private _WEB_SITE As String

    Private _ZIP_CODE As String

    ''' <summary>
    ''' These three strings map to NVarChar(3) NOT NULL columns. They sit alongside the Bit flags
    ''' without being derived from them.
    ''' </summary>
    Private _IMPORTED As String

    Private _USER As String

    Private _PRIVATE As String

    ''' <summary>
    ''' LINQ to SQL needs a parameterless constructor to create objects while reading rows. It sets
    ''' nothing, so every field keeps its language default until the row's values are stored into
    ''' it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

#Region "Property"

    ''' <summary>
    ''' The Guid is compared with &lt;&gt; by value. Assigning an identical Guid therefore leaves
    ''' the field untouched.
    ''' </summary>
    <Column(Storage:="_CONTACTID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property CONTACTID() As System.Guid
        Get
            Return Me._CONTACTID
        End Get
        Set(ByVal value As System.Guid)
            ' With no change notifications in this class, the guard only skips a redundant write.
            ' The result is the same as assigning unconditionally.
            If (Me._CONTACTID <> value) Then
                Me._CONTACTID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(7) NOT NULL with CanBeNull:=False. The setter still accepts Nothing or longer text,
    ''' such as an eight-character string, and the database rejects those values when the row is
    ''' written.
    ''' </summary>
    <Column(Storage:="_ACCESS_LEVEL", DbType:="NVarChar(7) NOT NULL", CanBeNull:=False)> _
    Public Property ACCESS_LEVEL() As String
        Get
            Return Me._ACCESS_LEVEL
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals is null-safe and ordinal, so the comparison is
            ' case-sensitive. Replacing "abc" with "ABC" assigns; Nothing against Nothing skips;
            ' Nothing against an empty string differs and assigns.
            If (String.Equals(Me._ACCESS_LEVEL, value) = False) Then
                Me._ACCESS_LEVEL = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Address, city, state, country and zip columns in this class are all NVarChar(256). The
    ''' setter does not check length.
    ''' </summary>
    <Column(Storage:="_ADDRESS_1", DbType:="NVarChar(256)")> _
    Public Property ADDRESS_1() As String
        Get
            Return Me._ADDRESS_1
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ADDRESS_1, value) = False) Then
                Me._ADDRESS_1 = value
            End If
        End Set
    End Property

    <Column(Storage:="_ADDRESS_2", DbType:="NVarChar(256)")> _
    Public Property ADDRESS_2() As String
        Get
            Return Me._ADDRESS_2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ADDRESS_2, value) = False) Then
                Me._ADDRESS_2 = value
            End If
        End Set
    End Property

    <Column(Storage:="_ADDRESS_3", DbType:="NVarChar(256)")> _
    Public Property ADDRESS_3() As String
        Get
            Return Me._ADDRESS_3
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ADDRESS_3, value) = False) Then
                Me._ADDRESS_3 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Extension columns are NVarChar(256) while the matching phone columns are NVarChar(32). An
    ''' extension can therefore hold longer text than its phone number.
    ''' </summary>
    <Column(Storage:="_ALTERNATE_EXTENSION", DbType:="NVarChar(256)")> _
    Public Property ALTERNATE_EXTENSION() As String
        Get
            Return Me._ALTERNATE_EXTENSION
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ALTERNATE_EXTENSION, value) = False) Then
                Me._ALTERNATE_EXTENSION = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Phone columns, including this one, cap at 32 characters at the database. Nothing here
    ''' formats or validates the number.
    ''' </summary>
    <Column(Storage:="_ALTERNATE_PHONE", DbType:="NVarChar(32)")> _
    Public Property ALTERNATE_PHONE() As String
        Get
            Return Me._ALTERNATE_PHONE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ALTERNATE_PHONE, value) = False) Then
                Me._ALTERNATE_PHONE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Birth date maps to a nullable DateTime column. An unset value is sent as NULL.
    ''' </summary>
    <Column(Storage:="_BIRTH_DATE", DbType:="DateTime")> _
    Public Property BIRTH_DATE() As System.Nullable(Of Date)
        Get
            Return Me._BIRTH_DATE
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Nullable.Equals treats two empty values as equal and an empty value against a set
            ' one as different. Two set values compare by full Date equality, so the same day with
            ' a different time of day still assigns.
            If (Me._BIRTH_DATE.Equals(value) = False) Then
                Me._BIRTH_DATE = value
            End If
        End Set
    End Property

    <Column(Storage:="_CITY", DbType:="NVarChar(256)")> _
    Public Property CITY() As String
        Get
            Return Me._CITY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CITY, value) = False) Then
                Me._CITY = value
            End If
        End Set
    End Property

    <Column(Storage:="_COMPANY", DbType:="NVarChar(128)")> _
    Public Property COMPANY() As String
        Get
            Return Me._COMPANY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANY, value) = False) Then
                Me._COMPANY = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' COMPANYID is a bare nullable identifier. Any lookup of the company by this value has to be
    ''' written as an explicit query.
    ''' </summary>
    <Column(Storage:="_COMPANYID", DbType:="UniqueIdentifier")> _
    Public Property COMPANYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._COMPANYID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._COMPANYID.Equals(value) = False) Then
                Me._COMPANYID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The property is called CONTACT1 but maps to the column CONTACT through Name. Queries that
    ''' filter on CONTACT1 therefore produce SQL against the CONTACT column.
    ''' </summary>
    <Column(Storage:="_CONTACT1", Name:="CONTACT", DbType:="NVarChar(128)")> _
    Public Property CONTACT1() As String
        Get
            Return Me._CONTACT1
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACT1, value) = False) Then
                Me._CONTACT1 = value
            End If
        End Set
    End Property

    <Column(Storage:="_COUNTRY", DbType:="NVarChar(256)")> _
    Public Property COUNTRY() As String
        Get
            Return Me._COUNTRY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COUNTRY, value) = False) Then
                Me._COUNTRY = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CREATE_DATE is the only non-nullable Date in the class. Every stored row carries a value
    ''' here, unlike EDIT_DATE and the other date fields.
    ''' </summary>
    <Column(Storage:="_CREATE_DATE", DbType:="DateTime NOT NULL")> _
    Public Property CREATE_DATE() As Date
        Get
            Return Me._CREATE_DATE
        End Get
        Set(ByVal value As Date)
            If (Me._CREATE_DATE <> value) Then
                Me._CREATE_DATE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name maps to the column "Customer ID", whose space LINQ to SQL quotes in generated SQL. The
    ''' column is NVarChar(8), so values longer than eight characters fail at the database.
    ''' </summary>
    <Column(Storage:="_CustomerID", Name:="Customer ID", DbType:="NVarChar(8)")> _
    Public Property CustomerID() As String
        Get
            Return Me._CustomerID
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CustomerID, value) = False) Then
                Me._CustomerID = value
            End If
        End Set
    End Property

    <Column(Storage:="_DEPARTMENT", DbType:="NVarChar(128)")> _
    Public Property DEPARTMENT() As String
        Get
            Return Me._DEPARTMENT
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DEPARTMENT, value) = False) Then
                Me._DEPARTMENT = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' EDIT_DATE is nullable, so a row that has never been edited can keep NULL here.
    ''' </summary>
    <Column(Storage:="_EDIT_DATE", DbType:="DateTime")> _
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

    ''' <summary>
    ''' VB identifiers cannot contain a hyphen, so the column "E-MAIL" is exposed as E_MAIL. The
    ''' Name argument restores the real column name.
    ''' </summary>
    <Column(Storage:="_E_MAIL", Name:="E-MAIL", DbType:="NVarChar(256)")> _
    Public Property E_MAIL() As String
        Get
            Return Me._E_MAIL
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._E_MAIL, value) = False) Then
                Me._E_MAIL = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Maps to "Email Permission", an NVarChar(20) column. The setter imposes no fixed set of
    ''' values.
    ''' </summary>
    <Column(Storage:="_EmailPermission", Name:="Email Permission", DbType:="NVarChar(20)")> _
    Public Property EmailPermission() As String
        Get
            Return Me._EmailPermission
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._EmailPermission, value) = False) Then
                Me._EmailPermission = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' EXTENSION is NVarChar(256), unlike the 32-character PHONE column it sits beside.
    ''' </summary>
    <Column(Storage:="_EXTENSION", DbType:="NVarChar(256)")> _
    Public Property EXTENSION() As String
        Get
            Return Me._EXTENSION
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._EXTENSION, value) = False) Then
                Me._EXTENSION = value
            End If
        End Set
    End Property

    <Column(Storage:="_FAX_EXTENSION", DbType:="NVarChar(256)")> _
    Public Property FAX_EXTENSION() As String
        Get
            Return Me._FAX_EXTENSION
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._FAX_EXTENSION, value) = False) Then
                Me._FAX_EXTENSION = value
            End If
        End Set
    End Property

    <Column(Storage:="_FAX_PHONE", DbType:="NVarChar(32)")> _
    Public Property FAX_PHONE() As String
        Get
            Return Me._FAX_PHONE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._FAX_PHONE, value) = False) Then
                Me._FAX_PHONE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' FIRST_NAME and MIDDLE_NAME allow 64 characters, while LAST_NAME allows 128. The limits
    ''' differ only at the database.
    ''' </summary>
    <Column(Storage:="_FIRST_NAME", DbType:="NVarChar(64)")> _
    Public Property FIRST_NAME() As String
        Get
            Return Me._FIRST_NAME
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._FIRST_NAME, value) = False) Then
                Me._FIRST_NAME = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Maps to the "First Purchase" column. This is nullable, so a contact without a recorded
    ''' purchase keeps NULL.
    ''' </summary>
    <Column(Storage:="_FirstPurchase", Name:="First Purchase", DbType:="DateTime")> _
    Public Property FirstPurchase() As System.Nullable(Of Date)
        Get
            Return Me._FirstPurchase
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._FirstPurchase.Equals(value) = False) Then
                Me._FirstPurchase = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The home address columns repeat the business address layout, each NVarChar(256).
    ''' </summary>
    <Column(Storage:="_HOME_ADDRESS_1", DbType:="NVarChar(256)")> _
    Public Property HOME_ADDRESS_1() As String
        Get
            Return Me._HOME_ADDRESS_1
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._HOME_ADDRESS_1, value) = False) Then
                Me._HOME_ADDRESS_1 = value
            End If
        End Set
    End Property

    <Column(Storage:="_HOME_ADDRESS_2", DbType:="NVarChar(256)")> _
    Public Property HOME_ADDRESS_2() As String
        Get
            Return Me._HOME_ADDRESS_2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._HOME_ADDRESS_2, value) = False) Then
                Me._HOME_ADDRESS_2 = value
            End If
        End Set
    End Property

    <Column(Storage:="_HOME_ADDRESS_3", DbType:="NVarChar(256)")> _
    Public Property HOME_ADDRESS_3() As String
        Get
            Return Me._HOME_ADDRESS_3
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._HOME_ADDRESS_3, value) = False) Then
                Me._HOME_ADDRESS_3 = value
            End If
        End Set
    End Property

    <Column(Storage:="_HOME_CITY", DbType:="NVarChar(256)")> _
    Public Property HOME_CITY() As String
        Get
            Return Me._HOME_CITY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._HOME_CITY, value) = False) Then
                Me._HOME_CITY = value
            End If
        End Set
    End Property

    <Column(Storage:="_HOME_COUNTRY", DbType:="NVarChar(256)")> _
    Public Property HOME_COUNTRY() As String
        Get
            Return Me._HOME_COUNTRY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._HOME_COUNTRY, value) = False) Then
                Me._HOME_COUNTRY = value
            End If
        End Set
    End Property

    <Column(Storage:="_HOME_EXTENSION", DbType:="NVarChar(256)")> _
    Public Property HOME_EXTENSION() As String
        Get
            Return Me._HOME_EXTENSION
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._HOME_EXTENSION, value) = False) Then
                Me._HOME_EXTENSION = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' HOME_PHONE is limited to 32 characters, like the other phone columns.
    ''' </summary>
    <Column(Storage:="_HOME_PHONE", DbType:="NVarChar(32)")> _
    Public Property HOME_PHONE() As String
        Get
            Return Me._HOME_PHONE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._HOME_PHONE, value) = False) Then
                Me._HOME_PHONE = value
            End If
        End Set
    End Property

    <Column(Storage:="_HOME_STATE", DbType:="NVarChar(256)")> _
    Public Property HOME_STATE() As String
        Get
            Return Me._HOME_STATE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._HOME_STATE, value) = False) Then
                Me._HOME_STATE = value
            End If
        End Set
    End Property

    <Column(Storage:="_HOME_ZIP_CODE", DbType:="NVarChar(256)")> _
    Public Property HOME_ZIP_CODE() As String
        Get
            Return Me._HOME_ZIP_CODE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._HOME_ZIP_CODE, value) = False) Then
                Me._HOME_ZIP_CODE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column name "ID/STATUS" contains a slash. That is why the property uses an underscore
    ''' and the attribute supplies the real name.
    ''' </summary>
    <Column(Storage:="_ID_STATUS", Name:="ID/STATUS", DbType:="NVarChar(128)")> _
    Public Property ID_STATUS() As String
        Get
            Return Me._ID_STATUS
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ID_STATUS, value) = False) Then
                Me._ID_STATUS = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' IMPORT_DATE is nullable and is stored separately from the IS_IMPORTED flag and the IMPORTED
    ''' text.
    ''' </summary>
    <Column(Storage:="_IMPORT_DATE", DbType:="DateTime")> _
    Public Property IMPORT_DATE() As System.Nullable(Of Date)
        Get
            Return Me._IMPORT_DATE
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._IMPORT_DATE.Equals(value) = False) Then
                Me._IMPORT_DATE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A Bit NOT NULL column is mapped to a plain Boolean. A new instance writes False unless this
    ''' is set.
    ''' </summary>
    <Column(Storage:="_IS_IMPORTED", DbType:="Bit NOT NULL")> _
    Public Property IS_IMPORTED() As Boolean
        Get
            Return Me._IS_IMPORTED
        End Get
        Set(ByVal value As Boolean)
            If (Me._IS_IMPORTED <> value) Then
                Me._IS_IMPORTED = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Assigning Nothing to IS_USER stores NULL. It does not store False.
    ''' </summary>
    <Column(Storage:="_IS_USER", DbType:="Bit")> _
    Public Property IS_USER() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_USER
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._IS_USER.Equals(value) = False) Then
                Me._IS_USER = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Maps to "Key Contact". As a non-nullable Bit, it starts as False on a new object.
    ''' </summary>
    <Column(Storage:="_KeyContact", Name:="Key Contact", DbType:="Bit NOT NULL")> _
    Public Property KeyContact() As Boolean
        Get
            Return Me._KeyContact
        End Get
        Set(ByVal value As Boolean)
            If (Me._KeyContact <> value) Then
                Me._KeyContact = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The LAST_* dates are each nullable. NULL marks an event that has not been recorded.
    ''' </summary>
    <Column(Storage:="_LAST_ATTEMPT", DbType:="DateTime")> _
    Public Property LAST_ATTEMPT() As System.Nullable(Of Date)
        Get
            Return Me._LAST_ATTEMPT
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._LAST_ATTEMPT.Equals(value) = False) Then
                Me._LAST_ATTEMPT = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' LAST_EDITED_BY is free text up to 128 characters. No setter in this class fills it
    ''' automatically when other fields change.
    ''' </summary>
    <Column(Storage:="_LAST_EDITED_BY", DbType:="NVarChar(128)")> _
    Public Property LAST_EDITED_BY() As String
        Get
            Return Me._LAST_EDITED_BY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._LAST_EDITED_BY, value) = False) Then
                Me._LAST_EDITED_BY = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Maps to "LAST_E-MAIL", a nullable DateTime. It holds a date, not an address like E_MAIL.
    ''' </summary>
    <Column(Storage:="_LAST_E_MAIL", Name:="LAST_E-MAIL", DbType:="DateTime")> _
    Public Property LAST_E_MAIL() As System.Nullable(Of Date)
        Get
            Return Me._LAST_E_MAIL
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._LAST_E_MAIL.Equals(value) = False) Then
                Me._LAST_E_MAIL = value
            End If
        End Set
    End Property

    <Column(Storage:="_LAST_MEETING", DbType:="DateTime")> _
    Public Property LAST_MEETING() As System.Nullable(Of Date)
        Get
            Return Me._LAST_MEETING
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._LAST_MEETING.Equals(value) = False) Then
                Me._LAST_MEETING = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' LAST_NAME allows 128 characters, twice the width of FIRST_NAME.
    ''' </summary>
    <Column(Storage:="_LAST_NAME", DbType:="NVarChar(128)")> _
    Public Property LAST_NAME() As String
        Get
            Return Me._LAST_NAME
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._LAST_NAME, value) = False) Then
                Me._LAST_NAME = value
            End If
        End Set
    End Property

    <Column(Storage:="_LAST_REACH", DbType:="DateTime")> _
    Public Property LAST_REACH() As System.Nullable(Of Date)
        Get
            Return Me._LAST_REACH
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._LAST_REACH.Equals(value) = False) Then
                Me._LAST_REACH = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' LAST_RESULTS is free text up to 128 characters.
    ''' </summary>
    <Column(Storage:="_LAST_RESULTS", DbType:="NVarChar(128)")> _
    Public Property LAST_RESULTS() As String
        Get
            Return Me._LAST_RESULTS
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._LAST_RESULTS, value) = False) Then
                Me._LAST_RESULTS = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(7,0) holds whole numbers of up to seven digits. A value such as 10,000,000 does not
    ''' fit the column, and scale 0 leaves no room for fractional amounts.
    ''' </summary>
    <Column(Storage:="_LastYrsPurchases", Name:="Last Yrs Purchases", DbType:="Decimal(7,0)")> _
    Public Property LastYrsPurchases() As System.Nullable(Of Decimal)
        Get
            Return Me._LastYrsPurchases
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._LastYrsPurchases.Equals(value) = False) Then
                Me._LastYrsPurchases = value
            End If
        End Set
    End Property

    <Column(Storage:="_LETTER_DATE", DbType:="DateTime")> _
    Public Property LETTER_DATE() As System.Nullable(Of Date)
        Get
            Return Me._LETTER_DATE
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._LETTER_DATE.Equals(value) = False) Then
                Me._LETTER_DATE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' MESSENGER_ID is one of the narrowest text columns here, at 16 characters.
    ''' </summary>
    <Column(Storage:="_MESSENGER_ID", DbType:="NVarChar(16)")> _
    Public Property MESSENGER_ID() As String
        Get
            Return Me._MESSENGER_ID
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MESSENGER_ID, value) = False) Then
                Me._MESSENGER_ID = value
            End If
        End Set
    End Property

    <Column(Storage:="_MIDDLE_NAME", DbType:="NVarChar(64)")> _
    Public Property MIDDLE_NAME() As String
        Get
            Return Me._MIDDLE_NAME
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MIDDLE_NAME, value) = False) Then
                Me._MIDDLE_NAME = value
            End If
        End Set
    End Property

    <Column(Storage:="_MOBILE_EXTENSION", DbType:="NVarChar(256)")> _
    Public Property MOBILE_EXTENSION() As String
        Get
            Return Me._MOBILE_EXTENSION
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MOBILE_EXTENSION, value) = False) Then
                Me._MOBILE_EXTENSION = value
            End If
        End Set
    End Property

    <Column(Storage:="_MOBILE_PHONE", DbType:="NVarChar(32)")> _
    Public Property MOBILE_PHONE() As String
        Get
            Return Me._MOBILE_PHONE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._MOBILE_PHONE, value) = False) Then
                Me._MOBILE_PHONE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NAME_PREFIX, NAME_SUFFIX and SALUTATION are short NVarChar(32) columns.
    ''' </summary>
    <Column(Storage:="_NAME_PREFIX", DbType:="NVarChar(32)")> _
    Public Property NAME_PREFIX() As String
        Get
            Return Me._NAME_PREFIX
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAME_PREFIX, value) = False) Then
                Me._NAME_PREFIX = value
            End If
        End Set
    End Property

    <Column(Storage:="_NAME_SUFFIX", DbType:="NVarChar(32)")> _
    Public Property NAME_SUFFIX() As String
        Get
            Return Me._NAME_SUFFIX
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NAME_SUFFIX, value) = False) Then
                Me._NAME_SUFFIX = value
            End If
        End Set
    End Property

    <Column(Storage:="_PAGER_EXTENSION", DbType:="NVarChar(256)")> _
    Public Property PAGER_EXTENSION() As String
        Get
            Return Me._PAGER_EXTENSION
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PAGER_EXTENSION, value) = False) Then
                Me._PAGER_EXTENSION = value
            End If
        End Set
    End Property

    <Column(Storage:="_PAGER_PHONE", DbType:="NVarChar(32)")> _
    Public Property PAGER_PHONE() As String
        Get
            Return Me._PAGER_PHONE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PAGER_PHONE, value) = False) Then
                Me._PAGER_PHONE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Maps to "PERSONAL_E-MAIL" for the same hyphen reason as E_MAIL, with the same 256-character
    ''' width.
    ''' </summary>
    <Column(Storage:="_PERSONAL_E_MAIL", Name:="PERSONAL_E-MAIL", DbType:="NVarChar(256)")> _
    Public Property PERSONAL_E_MAIL() As String
        Get
            Return Me._PERSONAL_E_MAIL
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PERSONAL_E_MAIL, value) = False) Then
                Me._PERSONAL_E_MAIL = value
            End If
        End Set
    End Property

    <Column(Storage:="_PHONE", DbType:="NVarChar(32)")> _
    Public Property PHONE() As String
        Get
            Return Me._PHONE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PHONE, value) = False) Then
                Me._PHONE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=True lets a contact have no photo. UpdateCheck.Never keeps this column out of the
    ''' WHERE clause LINQ to SQL uses for optimistic concurrency, so a change to the photo by
    ''' someone else does not by itself raise a conflict.
    ''' </summary>
    <Column(Storage:="_Photo", DbType:="VarBinary(MAX)", CanBeNull:=True, UpdateCheck:=UpdateCheck.Never)> _
    Public Property Photo() As System.Data.Linq.Binary
        Get
            Return Me._Photo
        End Get
        Set(ByVal value As System.Data.Linq.Binary)
            ' Object.Equals handles Nothing on either side. Otherwise it defers to Binary's own
            ' Equals, so two Binary values with the same content skip the assignment.
            If (Object.Equals(Me._Photo, value) = False) Then
                Me._Photo = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' IS_PRIVATE is a non-nullable Bit, unlike IS_USER. Nothing in this class links it to the
    ''' PRIVATE text column.
    ''' </summary>
    <Column(Storage:="_IS_PRIVATE", DbType:="Bit NOT NULL")> _
    Public Property IS_PRIVATE() As Boolean
        Get
            Return Me._IS_PRIVATE
        End Get
        Set(ByVal value As Boolean)
            If (Me._IS_PRIVATE <> value) Then
                Me._IS_PRIVATE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' RECORD_CREATOR is NOT NULL and CanBeNull:=False, so a Nothing value is rejected only when
    ''' the row reaches the database.
    ''' </summary>
    <Column(Storage:="_RECORD_CREATOR", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)> _
    Public Property RECORD_CREATOR() As String
        Get
            Return Me._RECORD_CREATOR
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._RECORD_CREATOR, value) = False) Then
                Me._RECORD_CREATOR = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' RECORD_MANAGER follows the same NOT NULL rule as RECORD_CREATOR, with the same 128-character
    ''' limit.
    ''' </summary>
    <Column(Storage:="_RECORD_MANAGER", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)> _
    Public Property RECORD_MANAGER() As String
        Get
            Return Me._RECORD_MANAGER
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._RECORD_MANAGER, value) = False) Then
                Me._RECORD_MANAGER = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' REFERRED_BY is free text limited to 64 characters.
    ''' </summary>
    <Column(Storage:="_REFERRED_BY", DbType:="NVarChar(64)")> _
    Public Property REFERRED_BY() As String
        Get
            Return Me._REFERRED_BY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._REFERRED_BY, value) = False) Then
                Me._REFERRED_BY = value
            End If
        End Set
    End Property

    <Column(Storage:="_SALUTATION", DbType:="NVarChar(32)")> _
    Public Property SALUTATION() As String
        Get
            Return Me._SALUTATION
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SALUTATION, value) = False) Then
                Me._SALUTATION = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column name "Snapshot Contact Grade" includes spaces, so Name supplies it. Values are
    ''' limited to 50 characters.
    ''' </summary>
    <Column(Storage:="_SnapshotContactGrade", Name:="Snapshot Contact Grade", DbType:="NVarChar(50)")> _
    Public Property SnapshotContactGrade() As String
        Get
            Return Me._SnapshotContactGrade
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SnapshotContactGrade, value) = False) Then
                Me._SnapshotContactGrade = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Maps to an Int column that allows NULL. The nullable wrapper keeps an unranked contact
    ''' distinct from rank 0.
    ''' </summary>
    <Column(Storage:="_SnapshotContactRank", Name:="Snapshot Contact Rank", DbType:="Int")> _
    Public Property SnapshotContactRank() As System.Nullable(Of Integer)
        Get
            Return Me._SnapshotContactRank
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._SnapshotContactRank.Equals(value) = False) Then
                Me._SnapshotContactRank = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' An NVarChar(MAX) column marked UpdateCheck.Never. Its value is written on update but is not
    ''' compared against the database to detect concurrent edits.
    ''' </summary>
    <Column(Storage:="_SnapshotFavorites", Name:="Snapshot Favorites", DbType:="NVarChar(MAX)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property SnapshotFavorites() As String
        Get
            Return Me._SnapshotFavorites
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SnapshotFavorites, value) = False) Then
                Me._SnapshotFavorites = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SnapshotWhoIs has the same MAX length and the same exclusion from concurrency checks as
    ''' SnapshotFavorites.
    ''' </summary>
    <Column(Storage:="_SnapshotWhoIs", Name:="Snapshot WhoIs", DbType:="NVarChar(MAX)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property SnapshotWhoIs() As String
        Get
            Return Me._SnapshotWhoIs
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SnapshotWhoIs, value) = False) Then
                Me._SnapshotWhoIs = value
            End If
        End Set
    End Property

    <Column(Storage:="_SPOUSE", DbType:="NVarChar(64)")> _
    Public Property SPOUSE() As String
        Get
            Return Me._SPOUSE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SPOUSE, value) = False) Then
                Me._SPOUSE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' STATE is NVarChar(256) like the other address parts. No code abbreviation is enforced.
    ''' </summary>
    <Column(Storage:="_STATE", DbType:="NVarChar(256)")> _
    Public Property STATE() As String
        Get
            Return Me._STATE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._STATE, value) = False) Then
                Me._STATE = value
            End If
        End Set
    End Property

    <Column(Storage:="_TITLE", DbType:="NVarChar(128)")> _
    Public Property TITLE() As String
        Get
            Return Me._TITLE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TITLE, value) = False) Then
                Me._TITLE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Trivia needs no Name because its column name matches the property. Like the other MAX text
    ''' columns, it is excluded from concurrency checks.
    ''' </summary>
    <Column(Storage:="_Trivia", DbType:="NVarChar(MAX)", UpdateCheck:=UpdateCheck.Never)> _
    Public Property Trivia() As String
        Get
            Return Me._Trivia
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Trivia, value) = False) Then
                Me._Trivia = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The USER properties appear in the order USER1, USER10, USER2 and so on. Mapping goes by
    ''' name, so this order has no effect.
    ''' </summary>
    <Column(Storage:="_USER1", DbType:="NVarChar(64)")> _
    Public Property USER1() As String
        Get
            Return Me._USER1
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._USER1, value) = False) Then
                Me._USER1 = value
            End If
        End Set
    End Property

    <Column(Storage:="_USER10", DbType:="NVarChar(64)")> _
    Public Property USER10() As String
        Get
            Return Me._USER10
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._USER10, value) = False) Then
                Me._USER10 = value
            End If
        End Set
    End Property

    <Column(Storage:="_USER2", DbType:="NVarChar(64)")> _
    Public Property USER2() As String
        Get
            Return Me._USER2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._USER2, value) = False) Then
                Me._USER2 = value
            End If
        End Set
    End Property

    <Column(Storage:="_USER3", DbType:="NVarChar(64)")> _
    Public Property USER3() As String
        Get
            Return Me._USER3
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._USER3, value) = False) Then
                Me._USER3 = value
            End If
        End Set
    End Property

    <Column(Storage:="_USER4", DbType:="NVarChar(64)")> _
    Public Property USER4() As String
        Get
            Return Me._USER4
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._USER4, value) = False) Then
                Me._USER4 = value
            End If
        End Set
    End Property

    <Column(Storage:="_USER5", DbType:="NVarChar(64)")> _
    Public Property USER5() As String
        Get
            Return Me._USER5
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._USER5, value) = False) Then
                Me._USER5 = value
            End If
        End Set
    End Property

    <Column(Storage:="_USER6", DbType:="NVarChar(64)")> _
    Public Property USER6() As String
        Get
            Return Me._USER6
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._USER6, value) = False) Then
                Me._USER6 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' USER7 through USER9 allow 75 characters, while USER1 through USER6 and USER10 allow 64.
    ''' </summary>
    <Column(Storage:="_USER7", DbType:="NVarChar(75)")> _
    Public Property USER7() As String
        Get
            Return Me._USER7
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._USER7, value) = False) Then
                Me._USER7 = value
            End If
        End Set
    End Property

    <Column(Storage:="_USER8", DbType:="NVarChar(75)")> _
    Public Property USER8() As String
        Get
            Return Me._USER8
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._USER8, value) = False) Then
                Me._USER8 = value
            End If
        End Set
    End Property

    <Column(Storage:="_USER9", DbType:="NVarChar(75)")> _
    Public Property USER9() As String
        Get
            Return Me._USER9
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._USER9, value) = False) Then
                Me._USER9 = value
            End If
        End Set
    End Property

    <Column(Storage:="_WEB_SITE", DbType:="NVarChar(128)")> _
    Public Property WEB_SITE() As String
        Get
            Return Me._WEB_SITE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._WEB_SITE, value) = False) Then
                Me._WEB_SITE = value
            End If
        End Set
    End Property

    <Column(Storage:="_ZIP_CODE", DbType:="NVarChar(256)")> _
    Public Property ZIP_CODE() As String
        Get
            Return Me._ZIP_CODE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ZIP_CODE, value) = False) Then
                Me._ZIP_CODE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' IMPORTED is NVarChar(3) NOT NULL and is independent of the Boolean IS_IMPORTED. Anything
    ''' longer than three characters fails at the database.
    ''' </summary>
    <Column(Storage:="_IMPORTED", DbType:="NVarChar(3) NOT NULL", CanBeNull:=False)> _
    Public Property IMPORTED() As String
        Get
            Return Me._IMPORTED
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._IMPORTED, value) = False) Then
                Me._IMPORTED = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' USER is a three-character NOT NULL text column, separate from the nullable IS_USER flag.
    ''' </summary>
    <Column(Storage:="_USER", DbType:="NVarChar(3) NOT NULL", CanBeNull:=False)> _
    Public Property USER() As String
        Get
            Return Me._USER
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._USER, value) = False) Then
                Me._USER = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' PRIVATE is a VB keyword, so the property name is bracketed. The Name argument gives the
    ''' column name explicitly.
    ''' </summary>
    <Column(Storage:="_PRIVATE", Name:="PRIVATE", DbType:="NVarChar(3) NOT NULL", CanBeNull:=False)> _
    Public Property [PRIVATE]() As String
        Get
            Return Me._PRIVATE
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PRIVATE, value) = False) Then
                Me._PRIVATE = value
            End If
        End Set
    End Property

#End Region

End Class

''' <summary>
''' Maps dbo.CONTACT_ACTIVITY, whose rows pair a CONTACTID with an ACTIVITYID. The class places no
''' limit on how many activities share one contact, or the reverse.
''' </summary>
<Table(Name:="dbo.CONTACT_ACTIVITY")> _
Public Class CONTACT_ACTIVITY

    ''' <summary>
    ''' Both fields are Storage targets, filled directly when rows are read.
    ''' </summary>
    Private _CONTACTID As System.Guid

    Private _ACTIVITYID As System.Guid

    ''' <summary>
    ''' The parameterless constructor lets LINQ to SQL create instances. Both Guids keep their
    ''' default until set.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Has the same type and column name as CONTACT.CONTACTID. With no association attribute,
    ''' relating the two classes needs an explicit join on this value.
    ''' </summary>
    <Column(Storage:="_CONTACTID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property CONTACTID() As System.Guid
        Get
            Return Me._CONTACTID
        End Get
        Set(ByVal value As System.Guid)
            ' The Guid is compared by value, so reassigning the same identifier skips the write.
            If (Me._CONTACTID <> value) Then
                Me._CONTACTID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' ACTIVITYID is a bare, non-nullable Guid. No association attribute ties it to another mapped
    ''' class, so any lookup by it is an explicit query.
    ''' </summary>
    <Column(Storage:="_ACTIVITYID", DbType:="UniqueIdentifier NOT NULL")> _
    Public Property ACTIVITYID() As System.Guid
        Get
            Return Me._ACTIVITYID
        End Get
        Set(ByVal value As System.Guid)
            If (Me._ACTIVITYID <> value) Then
                Me._ACTIVITYID = value
            End If
        End Set
    End Property

End Class
