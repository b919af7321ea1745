' Holds one contact row read through LINQ to SQL. Each private field backs one public property,
' and each property's Column attribute names that field as its Storage and gives the database
' type, so the runtime can fill the field straight from the matching result column without calling
' the setter. Columns are matched by property name unless the attribute supplies a Name, as it
' does for columns whose names contain spaces, hyphens or a slash. Every setter compares the
' incoming value with the stored one and assigns only when they differ. No other state, event or
' validation is involved, so properties can be read or set in any order.
Imports System.Data.Linq.Mapping

''' <summary>
''' Carries no Table attribute and implements no change-notification interface, so instances are
''' plain holders: LINQ to SQL can create and fill them from a query result, but nothing in the
''' class reports later edits.
''' </summary>
Public Class FNR_CONTACTResult

    ''' <summary>
    ''' Nullable so a NULL UniqueIdentifier arrives as Nothing with HasValue False; Nothing and
    ''' Guid.Empty are distinct values here and compare unequal in the setter.
    ''' </summary>
    Private _CONTACTID As System.Nullable(Of System.Guid)

    ''' <summary>
    ''' String fields start as Nothing and stay Nothing when their column is NULL, so callers must
    ''' expect Nothing as well as empty text.
    ''' </summary>
    Private _ADDRESS_1 As String

    Private _ADDRESS_2 As String

    Private _ADDRESS_3 As String

    Private _ALTERNATE_EXTENSION As String

    Private _ALTERNATE_PHONE As String

    ''' <summary>
    ''' Nullable date, so a NULL DateTime column leaves HasValue False instead of producing a
    ''' default Date.
    ''' </summary>
    Private _BIRTH_DATE As System.Nullable(Of Date)

    Private _CITY As String

    Private _COMPANY As String

    Private _COMPANYID As System.Nullable(Of System.Guid)

    Private _CONTACT As String

    Private _COUNTRY As String

    Private _CREATE_DATE As System.Nullable(Of Date)

    Private _CustomerID As String

    Private _DEPARTMENT As String

    Private _EDIT_DATE As System.Nullable(Of Date)

    Private _E_MAIL As String

    Private _EmailPermission As String

    Private _EXTENSION As String

    Private _FAX_EXTENSION As String

    Private _FAX_PHONE As String

    Private _FirstPurchase As System.Nullable(Of Date)

    Private _FIRST_NAME As String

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
    ''' Three states are possible for each Nullable(Of Boolean) flag: True, False, or Nothing for a
    ''' NULL bit, so code testing the flag must handle Nothing separately from False.
    ''' </summary>
    Private _IS_IMPORTED As System.Nullable(Of Boolean)

    Private _IS_USER As System.Nullable(Of Boolean)

    Private _KeyContact As System.Nullable(Of Boolean)

    ''' <summary>
    ''' Nullable decimal; Nothing means the column was NULL, which is different from a stored 0.
    ''' </summary>
    Private _LastYrsPurchases As System.Nullable(Of Decimal)

    Private _LAST_ATTEMPT As System.Nullable(Of Date)

    Private _LAST_EDITED_BY As String

    Private _LAST_E_MAIL As System.Nullable(Of Date)

    Private _LAST_MEETING As System.Nullable(Of Date)

    Private _LAST_NAME As String

    Private _LAST_REACH As System.Nullable(Of Date)

    Private _LAST_RESULTS As String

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
    ''' Binary is a reference type, so no Nullable wrapper is needed for a NULL column to arrive as
    ''' Nothing.
    ''' </summary>
    Private _Photo As System.Data.Linq.Binary

    Private _IS_PRIVATE As System.Nullable(Of Boolean)

    Private _RECORD_CREATOR As String

    Private _RECORD_MANAGER As String

    Private _REFERRED_BY As String

    Private _SALUTATION As String

    Private _SnapshotContactGrade As String

    ''' <summary>
    ''' Nullable integer; a stored 0 and a NULL column are kept apart, since 0 has HasValue True.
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
    ''' Storage points LINQ to SQL at _CONTACTID, so query rows fill the field directly and the
    ''' setter below runs only when code assigns the property.
    ''' </summary>
    <Column(Storage:="_CONTACTID", DbType:="UniqueIdentifier")>
    Public Property CONTACTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACTID
        End Get
        Set
            ' Nullable.Equals treats two Nothing values as equal and otherwise compares the Guids,
            ' so assigning Nothing over Nothing, or a Guid over an equal Guid, skips the write.
            If (Me._CONTACTID.Equals(value) = False) Then
                Me._CONTACTID = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' NVarChar(256) is mapping metadata only: the setter stores a 300-character string unchanged,
    ''' and any length limit comes from the database, not from this class.
    ''' </summary>
    <Column(Storage:="_ADDRESS_1", DbType:="NVarChar(256)")>
    Public Property ADDRESS_1() As String
        Get
            Return Me._ADDRESS_1
        End Get
        Set
            ' The shared String.Equals is null-safe and ordinal: Nothing against Nothing is equal,
            ' Nothing against an empty string is not, and "Main St" against "MAIN ST" differs, so
            ' a case-only change is still stored.
            If (String.Equals(Me._ADDRESS_1, value) = False) Then
                Me._ADDRESS_1 = value
            End If
        End Set
    End Property


    <Column(Storage:="_ADDRESS_2", DbType:="NVarChar(256)")>
    Public Property ADDRESS_2() As String
        Get
            Return Me._ADDRESS_2
        End Get
        Set
            If (String.Equals(Me._ADDRESS_2, value) = False) Then
                Me._ADDRESS_2 = value
            End If
        End Set
    End Property


    <Column(Storage:="_ADDRESS_3", DbType:="NVarChar(256)")>
    Public Property ADDRESS_3() As String
        Get
            Return Me._ADDRESS_3
        End Get
        Set
            If (String.Equals(Me._ADDRESS_3, value) = False) Then
                Me._ADDRESS_3 = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' This extension column is declared NVarChar(256), while the phone column it accompanies is
    ''' NVarChar(32).
    ''' </summary>
    <Column(Storage:="_ALTERNATE_EXTENSION", DbType:="NVarChar(256)")>
    Public Property ALTERNATE_EXTENSION() As String
        Get
            Return Me._ALTERNATE_EXTENSION
        End Get
        Set
            If (String.Equals(Me._ALTERNATE_EXTENSION, value) = False) Then
                Me._ALTERNATE_EXTENSION = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Phone columns here are NVarChar(32) and their matching extension columns NVarChar(256), so
    ''' by the mapping an extension may hold eight times as many characters as its phone number.
    ''' </summary>
    <Column(Storage:="_ALTERNATE_PHONE", DbType:="NVarChar(32)")>
    Public Property ALTERNATE_PHONE() As String
        Get
            Return Me._ALTERNATE_PHONE
        End Get
        Set
            If (String.Equals(Me._ALTERNATE_PHONE, value) = False) Then
                Me._ALTERNATE_PHONE = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' On SQL Server a DateTime column covers the years 1753 to 9999, so a Date such as
    ''' Date.MinValue (year 1) fits this field but not the column it maps to.
    ''' </summary>
    <Column(Storage:="_BIRTH_DATE", DbType:="DateTime")>
    Public Property BIRTH_DATE() As System.Nullable(Of Date)
        Get
            Return Me._BIRTH_DATE
        End Get
        Set
            ' Nullable(Of Date).Equals compares HasValue first and then the full date and time, so
            ' 1 Jan 2000 00:00 and 1 Jan 2000 08:30 differ and the later value is stored.
            If (Me._BIRTH_DATE.Equals(value) = False) Then
                Me._BIRTH_DATE = value
            End If
        End Set
    End Property


    <Column(Storage:="_CITY", DbType:="NVarChar(256)")>
    Public Property CITY() As String
        Get
            Return Me._CITY
        End Get
        Set
            If (String.Equals(Me._CITY, value) = False) Then
                Me._CITY = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Company name is mapped at 128 characters, half the width of the address columns.
    ''' </summary>
    <Column(Storage:="_COMPANY", DbType:="NVarChar(128)")>
    Public Property COMPANY() As String
        Get
            Return Me._COMPANY
        End Get
        Set
            If (String.Equals(Me._COMPANY, value) = False) Then
                Me._COMPANY = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Holds a company identifier next to the COMPANY text. The class neither links nor checks the
    ''' two, so they can disagree.
    ''' </summary>
    <Column(Storage:="_COMPANYID", DbType:="UniqueIdentifier")>
    Public Property COMPANYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._COMPANYID
        End Get
        Set
            If (Me._COMPANYID.Equals(value) = False) Then
                Me._COMPANYID = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' CONTACT is a separate 128-character text column. No property here derives it from FIRST_NAME
    ''' or LAST_NAME, or keeps it in step with them.
    ''' </summary>
    <Column(Storage:="_CONTACT", DbType:="NVarChar(128)")>
    Public Property CONTACT() As String
        Get
            Return Me._CONTACT
        End Get
        Set
            If (String.Equals(Me._CONTACT, value) = False) Then
                Me._CONTACT = value
            End If
        End Set
    End Property


    <Column(Storage:="_COUNTRY", DbType:="NVarChar(256)")>
    Public Property COUNTRY() As String
        Get
            Return Me._COUNTRY
        End Get
        Set
            If (String.Equals(Me._COUNTRY, value) = False) Then
                Me._COUNTRY = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' CREATE_DATE and EDIT_DATE are ordinary settable values. No code here stamps them when the
    ''' object is created or changed.
    ''' </summary>
    <Column(Storage:="_CREATE_DATE", DbType:="DateTime")>
    Public Property CREATE_DATE() As System.Nullable(Of Date)
        Get
            Return Me._CREATE_DATE
        End Get
        Set
            If (Me._CREATE_DATE.Equals(value) = False) Then
                Me._CREATE_DATE = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Name supplies the real column "Customer ID", whose space rules it out as a property name.
    ''' Without Name, LINQ to SQL would look for a column called CustomerID. At NVarChar(8) it is
    ''' the narrowest text column in this class.
    ''' </summary>
    <Column(Name:="Customer ID", Storage:="_CustomerID", DbType:="NVarChar(8)")>
    Public Property CustomerID() As String
        Get
            Return Me._CustomerID
        End Get
        Set
            If (String.Equals(Me._CustomerID, value) = False) Then
                Me._CustomerID = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Department is mapped at 128 characters, like COMPANY and TITLE.
    ''' </summary>
    <Column(Storage:="_DEPARTMENT", DbType:="NVarChar(128)")>
    Public Property DEPARTMENT() As String
        Get
            Return Me._DEPARTMENT
        End Get
        Set
            If (String.Equals(Me._DEPARTMENT, value) = False) Then
                Me._DEPARTMENT = value
            End If
        End Set
    End Property


    <Column(Storage:="_EDIT_DATE", DbType:="DateTime")>
    Public Property EDIT_DATE() As System.Nullable(Of Date)
        Get
            Return Me._EDIT_DATE
        End Get
        Set
            If (Me._EDIT_DATE.Equals(value) = False) Then
                Me._EDIT_DATE = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' The hyphen in the column name "E-MAIL" cannot appear in a Visual Basic identifier, so the
    ''' property uses an underscore and Name restores the real spelling.
    ''' </summary>
    <Column(Name:="E-MAIL", Storage:="_E_MAIL", DbType:="NVarChar(256)")>
    Public Property E_MAIL() As String
        Get
            Return Me._E_MAIL
        End Get
        Set
            If (String.Equals(Me._E_MAIL, value) = False) Then
                Me._E_MAIL = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Column "Email Permission" is mapped through Name because of its space. It is stored as free
    ''' text up to 20 characters, and no set of allowed values is enforced here.
    ''' </summary>
    <Column(Name:="Email Permission", Storage:="_EmailPermission", DbType:="NVarChar(20)")>
    Public Property EmailPermission() As String
        Get
            Return Me._EmailPermission
        End Get
        Set
            If (String.Equals(Me._EmailPermission, value) = False) Then
                Me._EmailPermission = value
            End If
        End Set
    End Property


    <Column(Storage:="_EXTENSION", DbType:="NVarChar(256)")>
    Public Property EXTENSION() As String
        Get
            Return Me._EXTENSION
        End Get
        Set
            If (String.Equals(Me._EXTENSION, value) = False) Then
                Me._EXTENSION = value
            End If
        End Set
    End Property


    <Column(Storage:="_FAX_EXTENSION", DbType:="NVarChar(256)")>
    Public Property FAX_EXTENSION() As String
        Get
            Return Me._FAX_EXTENSION
        End Get
        Set
            If (String.Equals(Me._FAX_EXTENSION, value) = False) Then
                Me._FAX_EXTENSION = value
            End If
        End Set
    End Property


    <Column(Storage:="_FAX_PHONE", DbType:="NVarChar(32)")>
    Public Property FAX_PHONE() As String
        Get
            Return Me._FAX_PHONE
        End Get
        Set
            If (String.Equals(Me._FAX_PHONE, value) = False) Then
                Me._FAX_PHONE = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Maps the column "First Purchase". Like the other dates it may be Nothing, and nothing here
    ''' compares it with the other purchase or contact dates.
    ''' </summary>
    <Column(Name:="First Purchase", Storage:="_FirstPurchase", DbType:="DateTime")>
    Public Property FirstPurchase() As System.Nullable(Of Date)
        Get
            Return Me._FirstPurchase
        End Get
        Set
            If (Me._FirstPurchase.Equals(value) = False) Then
                Me._FirstPurchase = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' First and middle names are mapped at 64 characters, half the 128 allowed for LAST_NAME.
    ''' </summary>
    <Column(Storage:="_FIRST_NAME", DbType:="NVarChar(64)")>
    Public Property FIRST_NAME() As String
        Get
            Return Me._FIRST_NAME
        End Get
        Set
            If (String.Equals(Me._FIRST_NAME, value) = False) Then
                Me._FIRST_NAME = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' The home address group repeats the business address columns at the same 256 width. Setting a
    ''' property in one group never touches the other.
    ''' </summary>
    <Column(Storage:="_HOME_ADDRESS_1", DbType:="NVarChar(256)")>
    Public Property HOME_ADDRESS_1() As String
        Get
            Return Me._HOME_ADDRESS_1
        End Get
        Set
            If (String.Equals(Me._HOME_ADDRESS_1, value) = False) Then
                Me._HOME_ADDRESS_1 = value
            End If
        End Set
    End Property


    <Column(Storage:="_HOME_ADDRESS_2", DbType:="NVarChar(256)")>
    Public Property HOME_ADDRESS_2() As String
        Get
            Return Me._HOME_ADDRESS_2
        End Get
        Set
            If (String.Equals(Me._HOME_ADDRESS_2, value) = False) Then
                Me._HOME_ADDRESS_2 = value
            End If
        End Set
    End Property


    <Column(Storage:="_HOME_ADDRESS_3", DbType:="NVarChar(256)")>
    Public Property HOME_ADDRESS_3() As String
        Get
            Return Me._HOME_ADDRESS_3
        End Get
        Set
            If (String.Equals(Me._HOME_ADDRESS_3, value) = False) Then
                Me._HOME_ADDRESS_3 = value
            End If
        End Set
    End Property


    <Column(Storage:="_HOME_CITY", DbType:="NVarChar(256)")>
    Public Property HOME_CITY() As String
        Get
            Return Me._HOME_CITY
        End Get
        Set
            If (String.Equals(Me._HOME_CITY, value) = False) Then
                Me._HOME_CITY = value
            End If
        End Set
    End Property


    <Column(Storage:="_HOME_COUNTRY", DbType:="NVarChar(256)")>
    Public Property HOME_COUNTRY() As String
        Get
            Return Me._HOME_COUNTRY
        End Get
        Set
            If (String.Equals(Me._HOME_COUNTRY, value) = False) Then
                Me._HOME_COUNTRY = value
            End If
        End Set
    End Property


    <Column(Storage:="_HOME_EXTENSION", DbType:="NVarChar(256)")>
    Public Property HOME_EXTENSION() As String
        Get
            Return Me._HOME_EXTENSION
        End Get
        Set
            If (String.Equals(Me._HOME_EXTENSION, value) = False) Then
                Me._HOME_EXTENSION = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Home phone follows the same 32-character phone width as PHONE, MOBILE_PHONE and the others.
    ''' </summary>
    <Column(Storage:="_HOME_PHONE", DbType:="NVarChar(32)")>
    Public Property HOME_PHONE() As String
        Get
            Return Me._HOME_PHONE
        End Get
        Set
            If (String.Equals(Me._HOME_PHONE, value) = False) Then
                Me._HOME_PHONE = value
            End If
        End Set
    End Property


    <Column(Storage:="_HOME_STATE", DbType:="NVarChar(256)")>
    Public Property HOME_STATE() As String
        Get
            Return Me._HOME_STATE
        End Get
        Set
            If (String.Equals(Me._HOME_STATE, value) = False) Then
                Me._HOME_STATE = value
            End If
        End Set
    End Property


    <Column(Storage:="_HOME_ZIP_CODE", DbType:="NVarChar(256)")>
    Public Property HOME_ZIP_CODE() As String
        Get
            Return Me._HOME_ZIP_CODE
        End Get
        Set
            If (String.Equals(Me._HOME_ZIP_CODE, value) = False) Then
                Me._HOME_ZIP_CODE = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Name maps the column "ID/STATUS"; the slash is replaced by an underscore in the property
    ''' name.
    ''' </summary>
    <Column(Name:="ID/STATUS", Storage:="_ID_STATUS", DbType:="NVarChar(128)")>
    Public Property ID_STATUS() As String
        Get
            Return Me._ID_STATUS
        End Get
        Set
            If (String.Equals(Me._ID_STATUS, value) = False) Then
                Me._ID_STATUS = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' IMPORT_DATE and IS_IMPORTED are set independently. No code here keeps the date and the flag
    ''' consistent with each other.
    ''' </summary>
    <Column(Storage:="_IMPORT_DATE", DbType:="DateTime")>
    Public Property IMPORT_DATE() As System.Nullable(Of Date)
        Get
            Return Me._IMPORT_DATE
        End Get
        Set
            If (Me._IMPORT_DATE.Equals(value) = False) Then
                Me._IMPORT_DATE = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' A Bit column maps to Nullable(Of Boolean), so a NULL in the row stays distinguishable from
    ''' False.
    ''' </summary>
    <Column(Storage:="_IS_IMPORTED", DbType:="Bit")>
    Public Property IS_IMPORTED() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_IMPORTED
        End Get
        Set
            If (Me._IS_IMPORTED.Equals(value) = False) Then
                Me._IS_IMPORTED = value
            End If
        End Set
    End Property


    <Column(Storage:="_IS_USER", DbType:="Bit")>
    Public Property IS_USER() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_USER
        End Get
        Set
            If (Me._IS_USER.Equals(value) = False) Then
                Me._IS_USER = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Name maps the column "Key Contact", whose space rules it out as a property name.
    ''' </summary>
    <Column(Name:="Key Contact", Storage:="_KeyContact", DbType:="Bit")>
    Public Property KeyContact() As System.Nullable(Of Boolean)
        Get
            Return Me._KeyContact
        End Get
        Set
            If (Me._KeyContact.Equals(value) = False) Then
                Me._KeyContact = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Decimal(7,0) means whole numbers of at most seven digits, from -9,999,999 to 9,999,999. A
    ''' Decimal such as 1234.56 fits this field, but the column has no room for its fraction.
    ''' </summary>
    <Column(Name:="Last Yrs Purchases", Storage:="_LastYrsPurchases", DbType:="Decimal(7,0)")>
    Public Property LastYrsPurchases() As System.Nullable(Of Decimal)
        Get
            Return Me._LastYrsPurchases
        End Get
        Set
            ' Decimal equality is numeric, so assigning 1.00 over a stored 1.0 counts as no
            ' change, and the stored 1.0 keeps its original scale.
            If (Me._LastYrsPurchases.Equals(value) = False) Then
                Me._LastYrsPurchases = value
            End If
        End Set
    End Property


    <Column(Storage:="_LAST_ATTEMPT", DbType:="DateTime")>
    Public Property LAST_ATTEMPT() As System.Nullable(Of Date)
        Get
            Return Me._LAST_ATTEMPT
        End Get
        Set
            If (Me._LAST_ATTEMPT.Equals(value) = False) Then
                Me._LAST_ATTEMPT = value
            End If
        End Set
    End Property


    <Column(Storage:="_LAST_EDITED_BY", DbType:="NVarChar(128)")>
    Public Property LAST_EDITED_BY() As String
        Get
            Return Me._LAST_EDITED_BY
        End Get
        Set
            If (String.Equals(Me._LAST_EDITED_BY, value) = False) Then
                Me._LAST_EDITED_BY = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Name maps "LAST_E-MAIL". Unlike the text E_MAIL column, this one holds a DateTime.
    ''' </summary>
    <Column(Name:="LAST_E-MAIL", Storage:="_LAST_E_MAIL", DbType:="DateTime")>
    Public Property LAST_E_MAIL() As System.Nullable(Of Date)
        Get
            Return Me._LAST_E_MAIL
        End Get
        Set
            If (Me._LAST_E_MAIL.Equals(value) = False) Then
                Me._LAST_E_MAIL = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' LAST_MEETING, LAST_REACH and LAST_ATTEMPT are independent dates. No ordering between them is
    ''' checked.
    ''' </summary>
    <Column(Storage:="_LAST_MEETING", DbType:="DateTime")>
    Public Property LAST_MEETING() As System.Nullable(Of Date)
        Get
            Return Me._LAST_MEETING
        End Get
        Set
            If (Me._LAST_MEETING.Equals(value) = False) Then
                Me._LAST_MEETING = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Last name is mapped at 128 characters, twice the width of FIRST_NAME.
    ''' </summary>
    <Column(Storage:="_LAST_NAME", DbType:="NVarChar(128)")>
    Public Property LAST_NAME() As String
        Get
            Return Me._LAST_NAME
        End Get
        Set
            If (String.Equals(Me._LAST_NAME, value) = False) Then
                Me._LAST_NAME = value
            End If
        End Set
    End Property


    <Column(Storage:="_LAST_REACH", DbType:="DateTime")>
    Public Property LAST_REACH() As System.Nullable(Of Date)
        Get
            Return Me._LAST_REACH
        End Get
        Set
            If (Me._LAST_REACH.Equals(value) = False) Then
                Me._LAST_REACH = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' LAST_RESULTS is text up to 128 characters, not a date like the other LAST_ columns.
    ''' </summary>
    <Column(Storage:="_LAST_RESULTS", DbType:="NVarChar(128)")>
    Public Property LAST_RESULTS() As String
        Get
            Return Me._LAST_RESULTS
        End Get
        Set
            If (String.Equals(Me._LAST_RESULTS, value) = False) Then
                Me._LAST_RESULTS = value
            End If
        End Set
    End Property


    <Column(Storage:="_LETTER_DATE", DbType:="DateTime")>
    Public Property LETTER_DATE() As System.Nullable(Of Date)
        Get
            Return Me._LETTER_DATE
        End Get
        Set
            If (Me._LETTER_DATE.Equals(value) = False) Then
                Me._LETTER_DATE = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' At NVarChar(16), MESSENGER_ID is narrower than every other text column except CustomerID.
    ''' </summary>
    <Column(Storage:="_MESSENGER_ID", DbType:="NVarChar(16)")>
    Public Property MESSENGER_ID() As String
        Get
            Return Me._MESSENGER_ID
        End Get
        Set
            If (String.Equals(Me._MESSENGER_ID, value) = False) Then
                Me._MESSENGER_ID = value
            End If
        End Set
    End Property


    <Column(Storage:="_MIDDLE_NAME", DbType:="NVarChar(64)")>
    Public Property MIDDLE_NAME() As String
        Get
            Return Me._MIDDLE_NAME
        End Get
        Set
            If (String.Equals(Me._MIDDLE_NAME, value) = False) Then
                Me._MIDDLE_NAME = value
            End If
        End Set
    End Property


    <Column(Storage:="_MOBILE_EXTENSION", DbType:="NVarChar(256)")>
    Public Property MOBILE_EXTENSION() As String
        Get
            Return Me._MOBILE_EXTENSION
        End Get
        Set
            If (String.Equals(Me._MOBILE_EXTENSION, value) = False) Then
                Me._MOBILE_EXTENSION = value
            End If
        End Set
    End Property


    <Column(Storage:="_MOBILE_PHONE", DbType:="NVarChar(32)")>
    Public Property MOBILE_PHONE() As String
        Get
            Return Me._MOBILE_PHONE
        End Get
        Set
            If (String.Equals(Me._MOBILE_PHONE, value) = False) Then
                Me._MOBILE_PHONE = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Prefix, suffix and salutation each map to 32-character columns. No formatting or combining
    ''' with the name parts happens here.
    ''' </summary>
    <Column(Storage:="_NAME_PREFIX", DbType:="NVarChar(32)")>
    Public Property NAME_PREFIX() As String
        Get
            Return Me._NAME_PREFIX
        End Get
        Set
            If (String.Equals(Me._NAME_PREFIX, value) = False) Then
                Me._NAME_PREFIX = value
            End If
        End Set
    End Property


    <Column(Storage:="_NAME_SUFFIX", DbType:="NVarChar(32)")>
    Public Property NAME_SUFFIX() As String
        Get
            Return Me._NAME_SUFFIX
        End Get
        Set
            If (String.Equals(Me._NAME_SUFFIX, value) = False) Then
                Me._NAME_SUFFIX = value
            End If
        End Set
    End Property


    <Column(Storage:="_PAGER_EXTENSION", DbType:="NVarChar(256)")>
    Public Property PAGER_EXTENSION() As String
        Get
            Return Me._PAGER_EXTENSION
        End Get
        Set
            If (String.Equals(Me._PAGER_EXTENSION, value) = False) Then
                Me._PAGER_EXTENSION = value
            End If
        End Set
    End Property


    <Column(Storage:="_PAGER_PHONE", DbType:="NVarChar(32)")>
    Public Property PAGER_PHONE() As String
        Get
            Return Me._PAGER_PHONE
        End Get
        Set
            If (String.Equals(Me._PAGER_PHONE, value) = False) Then
                Me._PAGER_PHONE = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Name maps "PERSONAL_E-MAIL". It is kept apart from E_MAIL, and setting one does not affect
    ''' the other.
    ''' </summary>
    <Column(Name:="PERSONAL_E-MAIL", Storage:="_PERSONAL_E_MAIL", DbType:="NVarChar(256)")>
    Public Property PERSONAL_E_MAIL() As String
        Get
            Return Me._PERSONAL_E_MAIL
        End Get
        Set
            If (String.Equals(Me._PERSONAL_E_MAIL, value) = False) Then
                Me._PERSONAL_E_MAIL = value
            End If
        End Set
    End Property


    <Column(Storage:="_PHONE", DbType:="NVarChar(32)")>
    Public Property PHONE() As String
        Get
            Return Me._PHONE
        End Get
        Set
            If (String.Equals(Me._PHONE, value) = False) Then
                Me._PHONE = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Photo is the only property whose attribute spells out CanBeNull:=True. VarBinary(MAX) places
    ''' no fixed size on the stored bytes.
    ''' </summary>
    <Column(Storage:="_Photo", DbType:="VarBinary(MAX)", CanBeNull:=True)>
    Public Property Photo() As System.Data.Linq.Binary
        Get
            Return Me._Photo
        End Get
        Set
            ' Object.Equals returns True when both values are Nothing and False when only one is.
            ' Otherwise it defers to the stored Binary's Equals, so no separate null check is
            ' needed before the call.
            If (Object.Equals(Me._Photo, value) = False) Then
                Me._Photo = value
            End If
        End Set
    End Property


    <Column(Storage:="_IS_PRIVATE", DbType:="Bit")>
    Public Property IS_PRIVATE() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_PRIVATE
        End Get
        Set
            If (Me._IS_PRIVATE.Equals(value) = False) Then
                Me._IS_PRIVATE = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Creator, manager and last editor are free text up to 128 characters each. No lookup of these
    ''' values happens here.
    ''' </summary>
    <Column(Storage:="_RECORD_CREATOR", DbType:="NVarChar(128)")>
    Public Property RECORD_CREATOR() As String
        Get
            Return Me._RECORD_CREATOR
        End Get
        Set
            If (String.Equals(Me._RECORD_CREATOR, value) = False) Then
                Me._RECORD_CREATOR = value
            End If
        End Set
    End Property


    <Column(Storage:="_RECORD_MANAGER", DbType:="NVarChar(128)")>
    Public Property RECORD_MANAGER() As String
        Get
            Return Me._RECORD_MANAGER
        End Get
        Set
            If (String.Equals(Me._RECORD_MANAGER, value) = False) Then
                Me._RECORD_MANAGER = value
            End If
        End Set
    End Property


    <Column(Storage:="_REFERRED_BY", DbType:="NVarChar(64)")>
    Public Property REFERRED_BY() As String
        Get
            Return Me._REFERRED_BY
        End Get
        Set
            If (String.Equals(Me._REFERRED_BY, value) = False) Then
                Me._REFERRED_BY = value
            End If
        End Set
    End Property


    <Column(Storage:="_SALUTATION", DbType:="NVarChar(32)")>
    Public Property SALUTATION() As String
        Get
            Return Me._SALUTATION
        End Get
        Set
            If (String.Equals(Me._SALUTATION, value) = False) Then
                Me._SALUTATION = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Name maps "Snapshot Contact Grade", a text column of up to 50 characters.
    ''' </summary>
    <Column(Name:="Snapshot Contact Grade", Storage:="_SnapshotContactGrade", DbType:="NVarChar(50)")>
    Public Property SnapshotContactGrade() As String
        Get
            Return Me._SnapshotContactGrade
        End Get
        Set
            If (String.Equals(Me._SnapshotContactGrade, value) = False) Then
                Me._SnapshotContactGrade = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' An Int column and a Visual Basic Integer share the range -2,147,483,648 to 2,147,483,647, so
    ''' any non-NULL value read fits without conversion.
    ''' </summary>
    <Column(Name:="Snapshot Contact Rank", Storage:="_SnapshotContactRank", DbType:="Int")>
    Public Property SnapshotContactRank() As System.Nullable(Of Integer)
        Get
            Return Me._SnapshotContactRank
        End Get
        Set
            ' Nothing and 0 compare unequal here, so replacing Nothing with 0 is stored.
            If (Me._SnapshotContactRank.Equals(value) = False) Then
                Me._SnapshotContactRank = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Name maps "Snapshot Favorites". As NVarChar(MAX), the text has no declared length limit in
    ''' the mapping.
    ''' </summary>
    <Column(Name:="Snapshot Favorites", Storage:="_SnapshotFavorites", DbType:="NVarChar(MAX)")>
    Public Property SnapshotFavorites() As String
        Get
            Return Me._SnapshotFavorites
        End Get
        Set
            If (String.Equals(Me._SnapshotFavorites, value) = False) Then
                Me._SnapshotFavorites = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Name maps "Snapshot WhoIs", another unbounded NVarChar(MAX) text column.
    ''' </summary>
    <Column(Name:="Snapshot WhoIs", Storage:="_SnapshotWhoIs", DbType:="NVarChar(MAX)")>
    Public Property SnapshotWhoIs() As String
        Get
            Return Me._SnapshotWhoIs
        End Get
        Set
            If (String.Equals(Me._SnapshotWhoIs, value) = False) Then
                Me._SnapshotWhoIs = value
            End If
        End Set
    End Property


    <Column(Storage:="_SPOUSE", DbType:="NVarChar(64)")>
    Public Property SPOUSE() As String
        Get
            Return Me._SPOUSE
        End Get
        Set
            If (String.Equals(Me._SPOUSE, value) = False) Then
                Me._SPOUSE = value
            End If
        End Set
    End Property


    <Column(Storage:="_STATE", DbType:="NVarChar(256)")>
    Public Property STATE() As String
        Get
            Return Me._STATE
        End Get
        Set
            If (String.Equals(Me._STATE, value) = False) Then
                Me._STATE = value
            End If
        End Set
    End Property


    <Column(Storage:="_TITLE", DbType:="NVarChar(128)")>
    Public Property TITLE() As String
        Get
            Return Me._TITLE
        End Get
        Set
            If (String.Equals(Me._TITLE, value) = False) Then
                Me._TITLE = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Trivia is NVarChar(MAX), one of the few text columns here without a fixed width.
    ''' </summary>
    <Column(Storage:="_Trivia", DbType:="NVarChar(MAX)")>
    Public Property Trivia() As String
        Get
            Return Me._Trivia
        End Get
        Set
            If (String.Equals(Me._Trivia, value) = False) Then
                Me._Trivia = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' USER1 through USER6 and USER10 are mapped at 64 characters.
    ''' </summary>
    <Column(Storage:="_USER1", DbType:="NVarChar(64)")>
    Public Property USER1() As String
        Get
            Return Me._USER1
        End Get
        Set
            If (String.Equals(Me._USER1, value) = False) Then
                Me._USER1 = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' USER10 sits between USER1 and USER2 because the members are in text order. Columns are
    ''' matched by name, so member order has no effect on mapping.
    ''' </summary>
    <Column(Storage:="_USER10", DbType:="NVarChar(64)")>
    Public Property USER10() As String
        Get
            Return Me._USER10
        End Get
        Set
            If (String.Equals(Me._USER10, value) = False) Then
                Me._USER10 = value
            End If
        End Set
    End Property


    <Column(Storage:="_USER2", DbType:="NVarChar(64)")>
    Public Property USER2() As String
        Get
            Return Me._USER2
        End Get
        Set
            If (String.Equals(Me._USER2, value) = False) Then
                Me._USER2 = value
            End If
        End Set
    End Property


    <Column(Storage:="_USER3", DbType:="NVarChar(64)")>
    Public Property USER3() As String
        Get
            Return Me._USER3
        End Get
        Set
            If (String.Equals(Me._USER3, value) = False) Then
                Me._USER3 = value
            End If
        End Set
    End Property


    <Column(Storage:="_USER4", DbType:="NVarChar(64)")>
    Public Property USER4() As String
        Get
            Return Me._USER4
        End Get
        Set
            If (String.Equals(Me._USER4, value) = False) Then
                Me._USER4 = value
            End If
        End Set
    End Property


    <Column(Storage:="_USER5", DbType:="NVarChar(64)")>
    Public Property USER5() As String
        Get
            Return Me._USER5
        End Get
        Set
            If (String.Equals(Me._USER5, value) = False) Then
                Me._USER5 = value
            End If
        End Set
    End Property


    <Column(Storage:="_USER6", DbType:="NVarChar(64)")>
    Public Property USER6() As String
        Get
            Return Me._USER6
        End Get
        Set
            If (String.Equals(Me._USER6, value) = False) Then
                Me._USER6 = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' USER7, USER8 and USER9 allow 75 characters, more than the 64 of the other user fields.
    ''' </summary>
    <Column(Storage:="_USER7", DbType:="NVarChar(75)")>
    Public Property USER7() As String
        Get
            Return Me._USER7
        End Get
        Set
            If (String.Equals(Me._USER7, value) = False) Then
                Me._USER7 = value
            End If
        End Set
    End Property


    <Column(Storage:="_USER8", DbType:="NVarChar(75)")>
    Public Property USER8() As String
        Get
            Return Me._USER8
        End Get
        Set
            If (String.Equals(Me._USER8, value) = False) Then
                Me._USER8 = value
            End If
        End Set
    End Property


    <Column(Storage:="_USER9", DbType:="NVarChar(75)")>
    Public Property USER9() As String
        Get
            Return Me._USER9
        End Get
        Set
            If (String.Equals(Me._USER9, value) = False) Then
                Me._USER9 = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' The web site is mapped at 128 characters. The setter stores any text without checking its
    ''' form.
    ''' </summary>
    <Column(Storage:="_WEB_SITE", DbType:="NVarChar(128)")>
    Public Property WEB_SITE() As String
        Get
            Return Me._WEB_SITE
        End Get
        Set
            If (String.Equals(Me._WEB_SITE, value) = False) Then
                Me._WEB_SITE = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Postal code is mapped as 256-character text, so codes with letters or leading zeros are kept
    ''' exactly as given.
    ''' </summary>
    <Column(Storage:="_ZIP_CODE", DbType:="NVarChar(256)")>
    Public Property ZIP_CODE() As String
        Get
            Return Me._ZIP_CODE
        End Get
        Set
            If (String.Equals(Me._ZIP_CODE, value) = False) Then
                Me._ZIP_CODE = value
            End If
        End Set
    End Property
End Class
