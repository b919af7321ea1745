''' <summary>
''' Holds typed rows that LINQ to SQL produces from query results, one class per result shape, with
''' each public property bound to one result column by its ColumnAttribute. When a row is read, LINQ
''' to SQL matches the column named in Name, converts it as DbType describes and, because Storage
''' names the private field, writes that field directly without running the setter. Callers then
''' read the values through the getters. Every column is nullable on the .NET side: value types are
''' wrapped in Nullable and strings and Binary may be Nothing, so a database NULL arrives as Nothing
''' and is never replaced by a default. Each setter stores the new value only when it differs from
''' the current one, using Nullable.Equals, String.Equals or Object.Equals according to the
''' property's type.
''' </summary>
Public Class JALTAREX_SYNCCONTACTResult

    ''' <summary>
    ''' Backing store for the contact id column. The Storage setting on the attribute names this
    ''' field by its exact text, so renaming the field without updating Storage breaks the mapping
    ''' when rows are read.
    ''' </summary>
    Private _SYNCCONTACTCONTACTID As System.Nullable(Of System.Guid)

    ''' <summary>
    ''' A Nothing here means the column came back NULL. It does not mean an empty Guid, so callers
    ''' should test HasValue before using Value.
    ''' </summary>
    Private _SYNCCONTACTMANAGEUSERID As System.Nullable(Of System.Guid)

    ''' <summary>
    ''' Three states come from the Bit column: True, False, or Nothing when the column is NULL. Code
    ''' that reads it as a plain Boolean has to decide how to treat Nothing.
    ''' </summary>
    Private _SYNCCONTACTPrivate As System.Nullable(Of Boolean)

    ''' <summary>
    ''' A parameterless constructor lets LINQ to SQL create the row object before it fills the
    ''' fields. No field is given a value here, so a row built by hand starts with every property
    ''' set to Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Name must match the result column text exactly, including the space between SYNCCONTACT and
    ''' CONTACTID. The property name itself plays no part in matching columns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCCONTACT CONTACTID", Storage:="_SYNCCONTACTCONTACTID", DbType:="UniqueIdentifier")>
    Public Property SYNCCONTACTCONTACTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCCONTACTCONTACTID
        End Get
        Set(value As System.Nullable(Of System.Guid))
            ' Nullable.Equals returns True when both sides are Nothing, so clearing an already
            ' empty id does nothing. Comparing Nothing with a Guid, or two different Guids,
            ' returns False and the new value is stored.
            If (Me._SYNCCONTACTCONTACTID.Equals(value) = False) Then
                Me._SYNCCONTACTCONTACTID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCCONTACT MANAGEUSERID", Storage:="_SYNCCONTACTMANAGEUSERID", DbType:="UniqueIdentifier")>
    Public Property SYNCCONTACTMANAGEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCCONTACTMANAGEUSERID
        End Get
        Set(value As System.Nullable(Of System.Guid))
            ' Uses the same comparison as the contact id setter. An id equal to the stored one
            ' leaves the field untouched, and any different id, including Nothing replacing a
            ' value, overwrites it.
            If (Me._SYNCCONTACTMANAGEUSERID.Equals(value) = False) Then
                Me._SYNCCONTACTMANAGEUSERID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCCONTACT Private", Storage:="_SYNCCONTACTPrivate", DbType:="Bit")>
    Public Property SYNCCONTACTPrivate() As System.Nullable(Of Boolean)
        Get
            Return Me._SYNCCONTACTPrivate
        End Get
        Set(value As System.Nullable(Of Boolean))
            ' A Nullable(Of Boolean) compare treats Nothing and False as different. For example,
            ' setting False when the field holds Nothing stores False, and setting False again
            ' then changes nothing.
            If (Me._SYNCCONTACTPrivate.Equals(value) = False) Then
                Me._SYNCCONTACTPrivate = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Pairs an accessor id with a contact id, both read from UniqueIdentifier columns. One row of this
''' shape links a single accessor to a single contact.
''' </summary>
Public Class JALTAREX_SYNCCONTACT_ACLResult

    ''' <summary>
    ''' Backing store named by Storage on the accessor property. LINQ to SQL fills it directly when
    ''' a row is read.
    ''' </summary>
    Private _SYNCCONTACTACLACCESSORID As System.Nullable(Of System.Guid)

    Private _SYNCCONTACTACLCONTACTID As System.Nullable(Of System.Guid)

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The column name carries two spaces, "SYNCCONTACT ACL ACCESSORID", and it must be kept
    ''' exactly as it appears in the result set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCCONTACT ACL ACCESSORID", Storage:="_SYNCCONTACTACLACCESSORID", DbType:="UniqueIdentifier")>
    Public Property SYNCCONTACTACLACCESSORID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCCONTACTACLACCESSORID
        End Get
        Set(value As System.Nullable(Of System.Guid))
            ' When the values are equal the field is left unchanged. Nothing compared with Nothing
            ' counts as equal, so setting Nothing on an empty field is a no-op.
            If (Me._SYNCCONTACTACLACCESSORID.Equals(value) = False) Then
                Me._SYNCCONTACTACLACCESSORID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The contact id in this row is mapped separately from the one in the contact result. Two
    ''' classes carrying the same id value do not share any state.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCCONTACT ACL CONTACTID", Storage:="_SYNCCONTACTACLCONTACTID", DbType:="UniqueIdentifier")>
    Public Property SYNCCONTACTACLCONTACTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCCONTACTACLCONTACTID
        End Get
        Set(value As System.Nullable(Of System.Guid))
            If (Me._SYNCCONTACTACLCONTACTID.Equals(value) = False) Then
                Me._SYNCCONTACTACLCONTACTID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Carries one secondary contact row: two Guid identifiers, an owning user id, a Bit flag and a set
''' of text columns for address, phone and name details. The NVarChar lengths in DbType describe the
''' column; this class does not enforce them on values set in code.
''' </summary>
Public Class JALTAREX_SECONDARY_CONTACTResult

    ''' <summary>
    ''' Holds the id of the contact this secondary record belongs to. It is kept apart from the
    ''' secondary record's own id further down.
    ''' </summary>
    Private _SECONDARYCONTACTContactid As System.Nullable(Of System.Guid)

    ''' <summary>
    ''' Nullable Boolean read from a Bit column, so it is True, False or Nothing for NULL.
    ''' </summary>
    Private _SECONDARYCONTACTSecondaryAccessLevel As System.Nullable(Of Boolean)

    ''' <summary>
    ''' String fields are reference types, so NULL columns arrive as Nothing and no Nullable wrapper
    ''' is needed.
    ''' </summary>
    Private _SECONDARYCONTACTSecondaryAddress1 As String

    Private _SECONDARYCONTACTSecondaryAddress2 As String

    Private _SECONDARYCONTACTSecondaryAddress3 As String

    Private _SECONDARYCONTACTSecondaryCity As String

    Private _SECONDARYCONTACTSecondaryCompany As String

    Private _SECONDARYCONTACTSecondaryContact As String

    Private _SECONDARYCONTACTSecondaryCountry As String

    Private _SECONDARYCONTACTSecondaryE_Mail As String

    Private _SECONDARYCONTACTSecondaryFaxPhone As String

    Private _SECONDARYCONTACTSecondaryFirstName As String

    Private _SECONDARYCONTACTSecondaryID_Status As String

    Private _SECONDARYCONTACTSecondaryLastName As String

    Private _SECONDARYCONTACTSecondaryManageuserid As System.Nullable(Of System.Guid)

    Private _SECONDARYCONTACTSecondaryMobilePhone As String

    Private _SECONDARYCONTACTSecondaryPhone As String

    Private _SECONDARYCONTACTSecondaryPhoneExtension As String

    Private _SECONDARYCONTACTSecondaryState As String

    Private _SECONDARYCONTACTSecondaryTitle As String

    Private _SECONDARYCONTACTSecondaryWebSite As String

    Private _SECONDARYCONTACTSecondaryZIPCode As String

    Private _SECONDARYCONTACTSecondaryid As System.Nullable(Of System.Guid)

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Contactid links the row to its main contact. It is distinct from Secondaryid, which
    ''' identifies the secondary record itself.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Contactid", Storage:="_SECONDARYCONTACTContactid", DbType:="UniqueIdentifier")>
    Public Property SECONDARYCONTACTContactid() As System.Nullable(Of System.Guid)
        Get
            Return Me._SECONDARYCONTACTContactid
        End Get
        Set(value As System.Nullable(Of System.Guid))
            If (Me._SECONDARYCONTACTContactid.Equals(value) = False) Then
                Me._SECONDARYCONTACTContactid = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary Access Level", Storage:="_SECONDARYCONTACTSecondaryAccessLevel", DbType:="Bit")>
    Public Property SECONDARYCONTACTSecondaryAccessLevel() As System.Nullable(Of Boolean)
        Get
            Return Me._SECONDARYCONTACTSecondaryAccessLevel
        End Get
        Set(value As System.Nullable(Of Boolean))
            If (Me._SECONDARYCONTACTSecondaryAccessLevel.Equals(value) = False) Then
                Me._SECONDARYCONTACTSecondaryAccessLevel = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' DbType NVarChar(256) records the column size. A longer string set through this property is
    ''' stored in full, because the setter does no length check.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary Address 1", Storage:="_SECONDARYCONTACTSecondaryAddress1", DbType:="NVarChar(256)")>
    Public Property SECONDARYCONTACTSecondaryAddress1() As String
        Get
            Return Me._SECONDARYCONTACTSecondaryAddress1
        End Get
        Set(value As String)
            ' String.Equals with two arguments compares ordinally and is case-sensitive. For
            ' example, "Main St" replacing "main st" is stored, and Nothing replacing "" is stored
            ' because Nothing and an empty string differ.
            If (String.Equals(Me._SECONDARYCONTACTSecondaryAddress1, value) = False) Then
                Me._SECONDARYCONTACTSecondaryAddress1 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary Address 2", Storage:="_SECONDARYCONTACTSecondaryAddress2", DbType:="NVarChar(256)")>
    Public Property SECONDARYCONTACTSecondaryAddress2() As String
        Get
            Return Me._SECONDARYCONTACTSecondaryAddress2
        End Get
        Set(value As String)
            If (String.Equals(Me._SECONDARYCONTACTSecondaryAddress2, value) = False) Then
                Me._SECONDARYCONTACTSecondaryAddress2 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary Address 3", Storage:="_SECONDARYCONTACTSecondaryAddress3", DbType:="NVarChar(256)")>
    Public Property SECONDARYCONTACTSecondaryAddress3() As String
        Get
            Return Me._SECONDARYCONTACTSecondaryAddress3
        End Get
        Set(value As String)
            If (String.Equals(Me._SECONDARYCONTACTSecondaryAddress3, value) = False) Then
                Me._SECONDARYCONTACTSecondaryAddress3 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary City", Storage:="_SECONDARYCONTACTSecondaryCity", DbType:="NVarChar(256)")>
    Public Property SECONDARYCONTACTSecondaryCity() As String
        Get
            Return Me._SECONDARYCONTACTSecondaryCity
        End Get
        Set(value As String)
            If (String.Equals(Me._SECONDARYCONTACTSecondaryCity, value) = False) Then
                Me._SECONDARYCONTACTSecondaryCity = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Company and Contact are both NVarChar(128), while the address lines above allow 256. The
    ''' DbType text is the only place that records these sizes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary Company", Storage:="_SECONDARYCONTACTSecondaryCompany", DbType:="NVarChar(128)")>
    Public Property SECONDARYCONTACTSecondaryCompany() As String
        Get
            Return Me._SECONDARYCONTACTSecondaryCompany
        End Get
        Set(value As String)
            If (String.Equals(Me._SECONDARYCONTACTSecondaryCompany, value) = False) Then
                Me._SECONDARYCONTACTSecondaryCompany = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary Contact", Storage:="_SECONDARYCONTACTSecondaryContact", DbType:="NVarChar(128)")>
    Public Property SECONDARYCONTACTSecondaryContact() As String
        Get
            Return Me._SECONDARYCONTACTSecondaryContact
        End Get
        Set(value As String)
            If (String.Equals(Me._SECONDARYCONTACTSecondaryContact, value) = False) Then
                Me._SECONDARYCONTACTSecondaryContact = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary Country", Storage:="_SECONDARYCONTACTSecondaryCountry", DbType:="NVarChar(256)")>
    Public Property SECONDARYCONTACTSecondaryCountry() As String
        Get
            Return Me._SECONDARYCONTACTSecondaryCountry
        End Get
        Set(value As String)
            If (String.Equals(Me._SECONDARYCONTACTSecondaryCountry, value) = False) Then
                Me._SECONDARYCONTACTSecondaryCountry = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The database column is "Secondary E-mail" with a hyphen. The Name string carries the
    ''' original text, while the property uses E_Mail because a hyphen cannot appear in an
    ''' identifier.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary E-mail", Storage:="_SECONDARYCONTACTSecondaryE_Mail", DbType:="NVarChar(256)")>
    Public Property SECONDARYCONTACTSecondaryE_Mail() As String
        Get
            Return Me._SECONDARYCONTACTSecondaryE_Mail
        End Get
        Set(value As String)
            If (String.Equals(Me._SECONDARYCONTACTSecondaryE_Mail, value) = False) Then
                Me._SECONDARYCONTACTSecondaryE_Mail = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The phone-type columns here are NVarChar(32), narrower than most other text columns in this
    ''' class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary Fax Phone", Storage:="_SECONDARYCONTACTSecondaryFaxPhone", DbType:="NVarChar(32)")>
    Public Property SECONDARYCONTACTSecondaryFaxPhone() As String
        Get
            Return Me._SECONDARYCONTACTSecondaryFaxPhone
        End Get
        Set(value As String)
            If (String.Equals(Me._SECONDARYCONTACTSecondaryFaxPhone, value) = False) Then
                Me._SECONDARYCONTACTSecondaryFaxPhone = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' First Name is NVarChar(64), while Last Name below is NVarChar(128). A maintainer changing
    ''' one should not assume the two share a size.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary First Name", Storage:="_SECONDARYCONTACTSecondaryFirstName", DbType:="NVarChar(64)")>
    Public Property SECONDARYCONTACTSecondaryFirstName() As String
        Get
            Return Me._SECONDARYCONTACTSecondaryFirstName
        End Get
        Set(value As String)
            If (String.Equals(Me._SECONDARYCONTACTSecondaryFirstName, value) = False) Then
                Me._SECONDARYCONTACTSecondaryFirstName = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column name contains a slash, "Secondary ID/Status". The property replaces it with an
    ''' underscore, so only the Name string links the two.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary ID/Status", Storage:="_SECONDARYCONTACTSecondaryID_Status", DbType:="NVarChar(128)")>
    Public Property SECONDARYCONTACTSecondaryID_Status() As String
        Get
            Return Me._SECONDARYCONTACTSecondaryID_Status
        End Get
        Set(value As String)
            If (String.Equals(Me._SECONDARYCONTACTSecondaryID_Status, value) = False) Then
                Me._SECONDARYCONTACTSecondaryID_Status = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary Last Name", Storage:="_SECONDARYCONTACTSecondaryLastName", DbType:="NVarChar(128)")>
    Public Property SECONDARYCONTACTSecondaryLastName() As String
        Get
            Return Me._SECONDARYCONTACTSecondaryLastName
        End Get
        Set(value As String)
            If (String.Equals(Me._SECONDARYCONTACTSecondaryLastName, value) = False) Then
                Me._SECONDARYCONTACTSecondaryLastName = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Among the text columns this one is a Guid, and it uses Nullable comparison in its setter
    ''' rather than String.Equals.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary Manageuserid", Storage:="_SECONDARYCONTACTSecondaryManageuserid", DbType:="UniqueIdentifier")>
    Public Property SECONDARYCONTACTSecondaryManageuserid() As System.Nullable(Of System.Guid)
        Get
            Return Me._SECONDARYCONTACTSecondaryManageuserid
        End Get
        Set(value As System.Nullable(Of System.Guid))
            If (Me._SECONDARYCONTACTSecondaryManageuserid.Equals(value) = False) Then
                Me._SECONDARYCONTACTSecondaryManageuserid = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary Mobile Phone", Storage:="_SECONDARYCONTACTSecondaryMobilePhone", DbType:="NVarChar(32)")>
    Public Property SECONDARYCONTACTSecondaryMobilePhone() As String
        Get
            Return Me._SECONDARYCONTACTSecondaryMobilePhone
        End Get
        Set(value As String)
            If (String.Equals(Me._SECONDARYCONTACTSecondaryMobilePhone, value) = False) Then
                Me._SECONDARYCONTACTSecondaryMobilePhone = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary Phone", Storage:="_SECONDARYCONTACTSecondaryPhone", DbType:="NVarChar(32)")>
    Public Property SECONDARYCONTACTSecondaryPhone() As String
        Get
            Return Me._SECONDARYCONTACTSecondaryPhone
        End Get
        Set(value As String)
            If (String.Equals(Me._SECONDARYCONTACTSecondaryPhone, value) = False) Then
                Me._SECONDARYCONTACTSecondaryPhone = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Phone Extension is declared NVarChar(256), much wider than the 32 used by the phone number
    ''' columns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary Phone Extension", Storage:="_SECONDARYCONTACTSecondaryPhoneExtension", DbType:="NVarChar(256)")>
    Public Property SECONDARYCONTACTSecondaryPhoneExtension() As String
        Get
            Return Me._SECONDARYCONTACTSecondaryPhoneExtension
        End Get
        Set(value As String)
            If (String.Equals(Me._SECONDARYCONTACTSecondaryPhoneExtension, value) = False) Then
                Me._SECONDARYCONTACTSecondaryPhoneExtension = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary State", Storage:="_SECONDARYCONTACTSecondaryState", DbType:="NVarChar(256)")>
    Public Property SECONDARYCONTACTSecondaryState() As String
        Get
            Return Me._SECONDARYCONTACTSecondaryState
        End Get
        Set(value As String)
            If (String.Equals(Me._SECONDARYCONTACTSecondaryState, value) = False) Then
                Me._SECONDARYCONTACTSecondaryState = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary Title", Storage:="_SECONDARYCONTACTSecondaryTitle", DbType:="NVarChar(128)")>
    Public Property SECONDARYCONTACTSecondaryTitle() As String
        Get
            Return Me._SECONDARYCONTACTSecondaryTitle
        End Get
        Set(value As String)
            If (String.Equals(Me._SECONDARYCONTACTSecondaryTitle, value) = False) Then
                Me._SECONDARYCONTACTSecondaryTitle = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary Web Site", Storage:="_SECONDARYCONTACTSecondaryWebSite", DbType:="NVarChar(128)")>
    Public Property SECONDARYCONTACTSecondaryWebSite() As String
        Get
            Return Me._SECONDARYCONTACTSecondaryWebSite
        End Get
        Set(value As String)
            If (String.Equals(Me._SECONDARYCONTACTSecondaryWebSite, value) = False) Then
                Me._SECONDARYCONTACTSecondaryWebSite = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondary ZIP Code", Storage:="_SECONDARYCONTACTSecondaryZIPCode", DbType:="NVarChar(256)")>
    Public Property SECONDARYCONTACTSecondaryZIPCode() As String
        Get
            Return Me._SECONDARYCONTACTSecondaryZIPCode
        End Get
        Set(value As String)
            If (String.Equals(Me._SECONDARYCONTACTSecondaryZIPCode, value) = False) Then
                Me._SECONDARYCONTACTSecondaryZIPCode = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Secondaryid is the secondary record's own identifier, kept separate from Contactid at the
    ''' top of the class. Mixing the two up would attach data to the wrong record.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACT Secondaryid", Storage:="_SECONDARYCONTACTSecondaryid", DbType:="UniqueIdentifier")>
    Public Property SECONDARYCONTACTSecondaryid() As System.Nullable(Of System.Guid)
        Get
            Return Me._SECONDARYCONTACTSecondaryid
        End Get
        Set(value As System.Nullable(Of System.Guid))
            ' The comparison follows the same Nullable rules as the other Guid setters. Nothing
            ' against Nothing skips the assignment, and any difference stores the new value.
            If (Me._SECONDARYCONTACTSecondaryid.Equals(value) = False) Then
                Me._SECONDARYCONTACTSecondaryid = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Carries a serial number row with its id, its creation time and the id of the user who created
''' it, each of which may be Nothing.
''' </summary>
Public Class JALTAREX_SERIALNUMBERResult

    ''' <summary>
    ''' Holds the DateTime column as Nullable(Of Date), so a NULL creation time is Nothing rather
    ''' than Date.MinValue.
    ''' </summary>
    Private _SERIALNUMBERCreateDate As System.Nullable(Of Date)

    Private _SERIALNUMBERCREATEUSERID As System.Nullable(Of System.Guid)

    Private _SERIALNUMBERSERIALNUMBERID As System.Nullable(Of System.Guid)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SERIALNUMBER Create Date", Storage:="_SERIALNUMBERCreateDate", DbType:="DateTime")>
    Public Property SERIALNUMBERCreateDate() As System.Nullable(Of Date)
        Get
            Return Me._SERIALNUMBERCreateDate
        End Get
        Set(value As System.Nullable(Of Date))
            ' Date.Equals compares only the tick count and ignores the Kind. A local and a UTC
            ' Date with the same ticks count as equal, so the setter would keep the old one.
            If (Me._SERIALNUMBERCreateDate.Equals(value) = False) Then
                Me._SERIALNUMBERCreateDate = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The creating user's id. When the column is NULL it is Nothing, not an empty Guid.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SERIALNUMBER CREATEUSERID", Storage:="_SERIALNUMBERCREATEUSERID", DbType:="UniqueIdentifier")>
    Public Property SERIALNUMBERCREATEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SERIALNUMBERCREATEUSERID
        End Get
        Set(value As System.Nullable(Of System.Guid))
            If (Me._SERIALNUMBERCREATEUSERID.Equals(value) = False) Then
                Me._SERIALNUMBERCREATEUSERID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The serial number's own identifier, read from a UniqueIdentifier column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SERIALNUMBER SERIALNUMBERID", Storage:="_SERIALNUMBERSERIALNUMBERID", DbType:="UniqueIdentifier")>
    Public Property SERIALNUMBERSERIALNUMBERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SERIALNUMBERSERIALNUMBERID
        End Get
        Set(value As System.Nullable(Of System.Guid))
            If (Me._SERIALNUMBERSERIALNUMBERID.Equals(value) = False) Then
                Me._SERIALNUMBERSERIALNUMBERID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Carries a setting row with its id, last edit time and the id of the user who edited it.
''' </summary>
Public Class JALTAREX_SETTINGResult

    Private _SETTINGEditDate As System.Nullable(Of Date)

    Private _SETTINGEDITUSERID As System.Nullable(Of System.Guid)

    Private _SETTINGSETTINGID As System.Nullable(Of System.Guid)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SETTING Edit Date", Storage:="_SETTINGEditDate", DbType:="DateTime")>
    Public Property SETTINGEditDate() As System.Nullable(Of Date)
        Get
            Return Me._SETTINGEditDate
        End Get
        Set(value As System.Nullable(Of Date))
            ' A Nullable Date comparison. For example, a stored value of Nothing replaced by a
            ' date is stored, and the same date set twice leaves the field as it was.
            If (Me._SETTINGEditDate.Equals(value) = False) Then
                Me._SETTINGEditDate = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SETTING EDITUSERID", Storage:="_SETTINGEDITUSERID", DbType:="UniqueIdentifier")>
    Public Property SETTINGEDITUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SETTINGEDITUSERID
        End Get
        Set(value As System.Nullable(Of System.Guid))
            ' Uses the same change check as the other Guid setters in this class.
            If (Me._SETTINGEDITUSERID.Equals(value) = False) Then
                Me._SETTINGEDITUSERID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SETTING SETTINGID", Storage:="_SETTINGSETTINGID", DbType:="UniqueIdentifier")>
    Public Property SETTINGSETTINGID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SETTINGSETTINGID
        End Get
        Set(value As System.Nullable(Of System.Guid))
            If (Me._SETTINGSETTINGID.Equals(value) = False) Then
                Me._SETTINGSETTINGID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Holds a single Int column. The id is a Nullable(Of Integer) rather than a Guid, unlike most ids
''' elsewhere in this file.
''' </summary>
Public Class JALTAREX_SQLTRACEResult

    Private _SQLTRACESQLTRACEID As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SQLTRACE SQLTRACEID", Storage:="_SQLTRACESQLTRACEID", DbType:="Int")>
    Public Property SQLTRACESQLTRACEID() As System.Nullable(Of Integer)
        Get
            Return Me._SQLTRACESQLTRACEID
        End Get
        Set(value As System.Nullable(Of Integer))
            ' Nullable(Of Integer) compares by value. For example, 5 replacing 5 is skipped, while
            ' 0 replacing Nothing is stored because Nothing and 0 differ.
            If (Me._SQLTRACESQLTRACEID.Equals(value) = False) Then
                Me._SQLTRACESQLTRACEID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Combines columns whose names carry two prefixes, "OPPORTUNITY STAGE" and "STAGE". Each Name must
''' match its prefix exactly, since the property names drop the spaces.
''' </summary>
Public Class JALTAREX_STAGEResult

    ''' <summary>
    ''' Created and edited times are both Nullable(Of Date), so either may be Nothing independently
    ''' of the other.
    ''' </summary>
    Private _OPPORTUNITYSTAGECreatedOn As System.Nullable(Of Date)

    Private _OPPORTUNITYSTAGEEditedOn As System.Nullable(Of Date)

    Private _STAGEPROCESSID As System.Nullable(Of System.Guid)

    Private _STAGESTAGEID As System.Nullable(Of System.Guid)

    ''' <summary>
    ''' Stage text is NVarChar(64) while the description below is NVarChar(256). The class holds
    ''' whatever string it is given.
    ''' </summary>
    Private _OPPORTUNITYSTAGEStage As String

    Private _OPPORTUNITYSTAGEStageDescription As String

    Private _OPPORTUNITYSTAGEStep As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY STAGE Created On", Storage:="_OPPORTUNITYSTAGECreatedOn", DbType:="DateTime")>
    Public Property OPPORTUNITYSTAGECreatedOn() As System.Nullable(Of Date)
        Get
            Return Me._OPPORTUNITYSTAGECreatedOn
        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._OPPORTUNITYSTAGECreatedOn.Equals(value) = False) Then
                Me._OPPORTUNITYSTAGECreatedOn = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY STAGE Edited On", Storage:="_OPPORTUNITYSTAGEEditedOn", DbType:="DateTime")>
    Public Property OPPORTUNITYSTAGEEditedOn() As System.Nullable(Of Date)
        Get
            Return Me._OPPORTUNITYSTAGEEditedOn
        End Get
        Set(value As System.Nullable(Of Date))
            If (Me._OPPORTUNITYSTAGEEditedOn.Equals(value) = False) Then
                Me._OPPORTUNITYSTAGEEditedOn = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The process id comes from the "STAGE" side of the columns, not the "OPPORTUNITY STAGE" side.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="STAGE PROCESSID", Storage:="_STAGEPROCESSID", DbType:="UniqueIdentifier")>
    Public Property STAGEPROCESSID() As System.Nullable(Of System.Guid)
        Get
            Return Me._STAGEPROCESSID
        End Get
        Set(value As System.Nullable(Of System.Guid))
            If (Me._STAGEPROCESSID.Equals(value) = False) Then
                Me._STAGEPROCESSID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="STAGE STAGEID", Storage:="_STAGESTAGEID", DbType:="UniqueIdentifier")>
    Public Property STAGESTAGEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._STAGESTAGEID
        End Get
        Set(value As System.Nullable(Of System.Guid))
            If (Me._STAGESTAGEID.Equals(value) = False) Then
                Me._STAGESTAGEID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY STAGE Stage", Storage:="_OPPORTUNITYSTAGEStage", DbType:="NVarChar(64)")>
    Public Property OPPORTUNITYSTAGEStage() As String
        Get
            Return Me._OPPORTUNITYSTAGEStage
        End Get
        Set(value As String)
            ' Ordinal, case-sensitive comparison, so a stage name differing only in letter case is
            ' still stored.
            If (String.Equals(Me._OPPORTUNITYSTAGEStage, value) = False) Then
                Me._OPPORTUNITYSTAGEStage = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY STAGE Stage Description", Storage:="_OPPORTUNITYSTAGEStageDescription", DbType:="NVarChar(256)")>
    Public Property OPPORTUNITYSTAGEStageDescription() As String
        Get
            Return Me._OPPORTUNITYSTAGEStageDescription
        End Get
        Set(value As String)
            If (String.Equals(Me._OPPORTUNITYSTAGEStageDescription, value) = False) Then
                Me._OPPORTUNITYSTAGEStageDescription = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' An Int column mapped to Nullable(Of Integer). A NULL step is Nothing, which code ordering by
    ''' step must handle before comparing numbers.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY STAGE Step", Storage:="_OPPORTUNITYSTAGEStep", DbType:="Int")>
    Public Property OPPORTUNITYSTAGEStep() As System.Nullable(Of Integer)
        Get
            Return Me._OPPORTUNITYSTAGEStep
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._OPPORTUNITYSTAGEStep.Equals(value) = False) Then
                Me._OPPORTUNITYSTAGEStep = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Pairs a stage id with a user id, both nullable Guids.
''' </summary>
Public Class JALTAREX_STAGE_COLORResult

    Private _STAGECOLORSTAGEID As System.Nullable(Of System.Guid)

    Private _STAGECOLORUSERID As System.Nullable(Of System.Guid)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="STAGE COLOR STAGEID", Storage:="_STAGECOLORSTAGEID", DbType:="UniqueIdentifier")>
    Public Property STAGECOLORSTAGEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._STAGECOLORSTAGEID
        End Get
        Set(value As System.Nullable(Of System.Guid))
            ' A new stage id is stored only when it differs from the current one by
            ' Nullable.Equals.
            If (Me._STAGECOLORSTAGEID.Equals(value) = False) Then
                Me._STAGECOLORSTAGEID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="STAGE COLOR USERID", Storage:="_STAGECOLORUSERID", DbType:="UniqueIdentifier")>
    Public Property STAGECOLORUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._STAGECOLORUSERID
        End Get
        Set(value As System.Nullable(Of System.Guid))
            ' Uses the same change check for the user id.
            If (Me._STAGECOLORUSERID.Equals(value) = False) Then
                Me._STAGECOLORUSERID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Holds a TinyInt column as Nullable(Of Byte), which spans 0 to 255, and a SmallInt column as
''' Nullable(Of Short), which spans -32768 to 32767.
''' </summary>
Public Class JALTAREX_SYNC_DEVICETABLEResult

    Private _SYNCDEVICETABLESYNCDB_TYPENUM As System.Nullable(Of Byte)

    Private _SYNCDEVICETABLETABLELUID As System.Nullable(Of Short)

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The column name keeps its underscore, SYNCDB_TYPENUM, so the property name keeps it too.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNC DEVICETABLE SYNCDB_TYPENUM", Storage:="_SYNCDEVICETABLESYNCDB_TYPENUM", DbType:="TinyInt")>
    Public Property SYNCDEVICETABLESYNCDB_TYPENUM() As System.Nullable(Of Byte)
        Get
            Return Me._SYNCDEVICETABLESYNCDB_TYPENUM
        End Get
        Set(value As System.Nullable(Of Byte))
            ' Nullable(Of Byte) compares by value. For example, 3 replacing 3 is skipped and
            ' Nothing replacing 3 is stored.
            If (Me._SYNCDEVICETABLESYNCDB_TYPENUM.Equals(value) = False) Then
                Me._SYNCDEVICETABLESYNCDB_TYPENUM = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNC DEVICETABLE TABLELUID", Storage:="_SYNCDEVICETABLETABLELUID", DbType:="SmallInt")>
    Public Property SYNCDEVICETABLETABLELUID() As System.Nullable(Of Short)
        Get
            Return Me._SYNCDEVICETABLETABLELUID
        End Get
        Set(value As System.Nullable(Of Short))
            ' A Short value outside the SmallInt range cannot occur, because the type itself
            ' bounds it.
            If (Me._SYNCDEVICETABLETABLELUID.Equals(value) = False) Then
                Me._SYNCDEVICETABLETABLELUID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Pairs a rowversion value with a SmallInt map id. The rowversion is held as a
''' System.Data.Linq.Binary because it is a byte sequence rather than a number.
''' </summary>
Public Class JALTAREX_SYNC_INITIALIZE_ROWDATAResult

    ''' <summary>
    ''' Binary is a reference type, so no Nullable wrapper is used and Nothing stands for NULL.
    ''' </summary>
    Private _SYNCINITIALIZEROWDATAORDINAL As System.Data.Linq.Binary

    Private _SYNCINITIALIZEROWDATASYNCDBMAPID As System.Nullable(Of Short)

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' CanBeNull True lets LINQ to SQL put Nothing into this field when the rowversion column is
    ''' NULL. The Binary itself wraps the column's bytes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNC INITIALIZE ROWDATA ORDINAL", Storage:="_SYNCINITIALIZEROWDATAORDINAL", DbType:="rowversion", CanBeNull:=True)>
    Public Property SYNCINITIALIZEROWDATAORDINAL() As System.Data.Linq.Binary
        Get
            Return Me._SYNCINITIALIZEROWDATAORDINAL
        End Get
        Set(value As System.Data.Linq.Binary)
            ' Object.Equals returns True when both sides are Nothing and False when only one is.
            ' Otherwise it defers to the Binary's own Equals to decide whether to store the new
            ' value.
            If (Object.Equals(Me._SYNCINITIALIZEROWDATAORDINAL, value) = False) Then
                Me._SYNCINITIALIZEROWDATAORDINAL = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNC INITIALIZE ROWDATA SYNCDBMAPID", Storage:="_SYNCINITIALIZEROWDATASYNCDBMAPID", DbType:="SmallInt")>
    Public Property SYNCINITIALIZEROWDATASYNCDBMAPID() As System.Nullable(Of Short)
        Get
            Return Me._SYNCINITIALIZEROWDATASYNCDBMAPID
        End Get
        Set(value As System.Nullable(Of Short))
            ' The map id uses the same Nullable comparison as the other SmallInt setters.
            If (Me._SYNCINITIALIZEROWDATASYNCDBMAPID.Equals(value) = False) Then
                Me._SYNCINITIALIZEROWDATASYNCDBMAPID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Has the same shape as the row-data result above, a rowversion ordinal and a SmallInt map id, but
''' its columns carry the ROWSCHEMA prefix in their names.
''' </summary>
Public Class JALTAREX_SYNC_INITIALIZE_ROWSCHEMAResult

    Private _SYNCINITIALIZEROWSCHEMAORDINAL As System.Data.Linq.Binary

    Private _SYNCINITIALIZEROWSCHEMASYNCDBMAPID As System.Nullable(Of Short)

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Must name "SYNC INITIALIZE ROWSCHEMA ORDINAL" exactly. Copying the ROWDATA attribute
    ''' unchanged would map it to the wrong column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNC INITIALIZE ROWSCHEMA ORDINAL", Storage:="_SYNCINITIALIZEROWSCHEMAORDINAL", DbType:="rowversion", CanBeNull:=True)>
    Public Property SYNCINITIALIZEROWSCHEMAORDINAL() As System.Data.Linq.Binary
        Get
            Return Me._SYNCINITIALIZEROWSCHEMAORDINAL
        End Get
        Set(value As System.Data.Linq.Binary)
            ' Nothing against Nothing skips the assignment. Two Binary values are compared through
            ' Binary's own Equals.
            If (Object.Equals(Me._SYNCINITIALIZEROWSCHEMAORDINAL, value) = False) Then
                Me._SYNCINITIALIZEROWSCHEMAORDINAL = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNC INITIALIZE ROWSCHEMA SYNCDBMAPID", Storage:="_SYNCINITIALIZEROWSCHEMASYNCDBMAPID", DbType:="SmallInt")>
    Public Property SYNCINITIALIZEROWSCHEMASYNCDBMAPID() As System.Nullable(Of Short)
        Get
            Return Me._SYNCINITIALIZEROWSCHEMASYNCDBMAPID
        End Get
        Set(value As System.Nullable(Of Short))
            If (Me._SYNCINITIALIZEROWSCHEMASYNCDBMAPID.Equals(value) = False) Then
                Me._SYNCINITIALIZEROWSCHEMASYNCDBMAPID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Holds a single SmallInt column as Nullable(Of Short).
''' </summary>
Public Class JALTAREX_SYNCACCESSORResult

    Private _SYNCACCESSORACCESSORLUID As System.Nullable(Of Short)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCACCESSOR ACCESSORLUID", Storage:="_SYNCACCESSORACCESSORLUID", DbType:="SmallInt")>
    Public Property SYNCACCESSORACCESSORLUID() As System.Nullable(Of Short)
        Get
            Return Me._SYNCACCESSORACCESSORLUID
        End Get
        Set(value As System.Nullable(Of Short))
            ' The value is stored only when it differs, and Nothing replacing a number counts as a
            ' difference.
            If (Me._SYNCACCESSORACCESSORLUID.Equals(value) = False) Then
                Me._SYNCACCESSORACCESSORLUID = value
            End If
        End Set
    End Property
End Class

''' <summary>
''' Holds a single SmallInt column as Nullable(Of Short), built the same way as the accessor result
''' above.
''' </summary>
Public Class JALTAREX_SYNCCOLUMNResult

    Private _SYNCCOLUMNCOLUMNLUID As System.Nullable(Of Short)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCCOLUMN COLUMNLUID", Storage:="_SYNCCOLUMNCOLUMNLUID", DbType:="SmallInt")>
    Public Property SYNCCOLUMNCOLUMNLUID() As System.Nullable(Of Short)
        Get
            Return Me._SYNCCOLUMNCOLUMNLUID
        End Get
        Set(value As System.Nullable(Of Short))
            ' For example, 7 replacing Nothing is stored, and 7 set again leaves the field
            ' unchanged.
            If (Me._SYNCCOLUMNCOLUMNLUID.Equals(value) = False) Then
                Me._SYNCCOLUMNCOLUMNLUID = value
            End If
        End Set
    End Property
End Class
