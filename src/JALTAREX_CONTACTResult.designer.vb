Public Class JALTAREX_CONTACTResult
	
	Private _CONTACTAddress1 As String
	
	Private _CONTACTAddress2 As String
	
	Private _CONTACTAddress3 As String
	
	Private _CONTACTAlternateExtension As String
	
	Private _CONTACTAlternatePhone As String
	
	Private _CONTACTBirthDate As System.Nullable(Of Date)
	
	Private _CONTACTCity As String
	
	Private _CONTACTCompany As String
	
	Private _CONTACTCOMPANYID As System.Nullable(Of System.Guid)
	
	Private _CONTACTContact As String
	
	Private _CONTACTCONTACTID As System.Nullable(Of System.Guid)
	
	Private _CONTACTCountry As String
	
	Private _CONTACTCreateDate As System.Nullable(Of Date)
	
	Private _CONTACTCustomerID As String
	
	Private _CONTACTDepartment As String
	
	Private _CONTACTEditDate As System.Nullable(Of Date)
	
	Private _CONTACTE_Mail As String
	
	Private _CONTACTEmailPermission As String
	
	Private _CONTACTExtension As String
	
	Private _CONTACTFaxExtension As String
	
	Private _CONTACTFaxPhone As String
	
	Private _CONTACTFirstName As String
	
	Private _CONTACTFirstPurchase As System.Nullable(Of Date)
	
	Private _CONTACTHomeAddress1 As String
	
	Private _CONTACTHomeAddress2 As String
	
	Private _CONTACTHomeAddress3 As String
	
	Private _CONTACTHomeCity As String
	
	Private _CONTACTHomeCountry As String
	
	Private _CONTACTHomeExtension As String
	
	Private _CONTACTHomePhone As String
	
	Private _CONTACTHomeState As String
	
	Private _CONTACTHomeZIPCode As String
	
	Private _CONTACTID_Status As String
	
	Private _CONTACTImportDate As System.Nullable(Of Date)
	
	Private _CONTACTIsImported As System.Nullable(Of Boolean)
	
	Private _CONTACTIsUser As System.Nullable(Of Boolean)
	
	Private _CONTACTKeyContact As System.Nullable(Of Boolean)
	
	Private _CONTACTLastAttempt As System.Nullable(Of Date)
	
	Private _CONTACTLastEditedBy As String
	
	Private _CONTACTLastE_Mail As System.Nullable(Of Date)
	
	Private _CONTACTLastMeeting As System.Nullable(Of Date)
	
	Private _CONTACTLastName As String
	
	Private _CONTACTLastReach As System.Nullable(Of Date)
	
	Private _CONTACTLastResults As String
	
	Private _CONTACTLastYrsPurchases As System.Nullable(Of Decimal)
	
	Private _CONTACTLetterDate As System.Nullable(Of Date)
	
	Private _CONTACTMessengerID As String
	
	Private _CONTACTMiddleName As String
	
	Private _CONTACTMobileExtension As String
	
	Private _CONTACTMobilePhone As String
	
	Private _CONTACTNamePrefix As String
	
	Private _CONTACTNameSuffix As String
	
	Private _CONTACTPagerExtension As String
	
	Private _CONTACTPagerPhone As String
	
	Private _CONTACTPersonalE_Mail As String
	
	Private _CONTACTPhone As String
	
	Private _CONTACTPhoto As System.Data.Linq.Binary
	
	Private _CONTACTPrivateContact As System.Nullable(Of Boolean)
	
	Private _CONTACTRecordCreator As String
	
	Private _CONTACTRecordManager As String
	
	Private _CONTACTReferredBy As String
	
	Private _CONTACTSalutation As String
	
	Private _CONTACTSnapshotContactGrade As String
	
	Private _CONTACTSnapshotContactRank As System.Nullable(Of Integer)
	
	Private _CONTACTSnapshotFavorites As String
	
	Private _CONTACTSnapshotWhoIs As String
	
	Private _CONTACTSpouse As String
	
	Private _CONTACTState As String
	
	Private _CONTACTTitle As String
	
	Private _CONTACTTrivia As String
	
	Private _CONTACTUser1 As String
	
	Private _CONTACTUser10 As String
	
	Private _CONTACTUser2 As String
	
	Private _CONTACTUser3 As String
	
	Private _CONTACTUser4 As String
	
	Private _CONTACTUser5 As String
	
	Private _CONTACTUser6 As String
	
	Private _CONTACTUser7 As String
	
	Private _CONTACTUser8 As String
	
	Private _CONTACTUser9 As String
	
	Private _CONTACTWebSite As String
	
	Private _CONTACTZIPCode As String

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Address 1", Storage:="_CONTACTAddress1", DbType:="NVarChar(256)")> _
    Public Property CONTACTAddress1() As String
        Get
            Return Me._CONTACTAddress1
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTAddress1, value) = False) Then
                Me._CONTACTAddress1 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Address 2", Storage:="_CONTACTAddress2", DbType:="NVarChar(256)")> _
    Public Property CONTACTAddress2() As String
        Get
            Return Me._CONTACTAddress2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTAddress2, value) = False) Then
                Me._CONTACTAddress2 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Address 3", Storage:="_CONTACTAddress3", DbType:="NVarChar(256)")> _
    Public Property CONTACTAddress3() As String
        Get
            Return Me._CONTACTAddress3
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTAddress3, value) = False) Then
                Me._CONTACTAddress3 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Alternate Extension", Storage:="_CONTACTAlternateExtension", DbType:="NVarChar(256)")> _
    Public Property CONTACTAlternateExtension() As String
        Get
            Return Me._CONTACTAlternateExtension
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTAlternateExtension, value) = False) Then
                Me._CONTACTAlternateExtension = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Alternate Phone", Storage:="_CONTACTAlternatePhone", DbType:="NVarChar(32)")> _
    Public Property CONTACTAlternatePhone() As String
        Get
            Return Me._CONTACTAlternatePhone
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTAlternatePhone, value) = False) Then
                Me._CONTACTAlternatePhone = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Birth Date", Storage:="_CONTACTBirthDate", DbType:="DateTime")> _
    Public Property CONTACTBirthDate() As System.Nullable(Of Date)
        Get
            Return Me._CONTACTBirthDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._CONTACTBirthDate.Equals(value) = False) Then
                Me._CONTACTBirthDate = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT City", Storage:="_CONTACTCity", DbType:="NVarChar(256)")> _
    Public Property CONTACTCity() As String
        Get
            Return Me._CONTACTCity
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTCity, value) = False) Then
                Me._CONTACTCity = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Company", Storage:="_CONTACTCompany", DbType:="NVarChar(128)")> _
    Public Property CONTACTCompany() As String
        Get
            Return Me._CONTACTCompany
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTCompany, value) = False) Then
                Me._CONTACTCompany = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT COMPANYID", Storage:="_CONTACTCOMPANYID", DbType:="UniqueIdentifier")> _
    Public Property CONTACTCOMPANYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACTCOMPANYID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._CONTACTCOMPANYID.Equals(value) = False) Then
                Me._CONTACTCOMPANYID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Contact", Storage:="_CONTACTContact", DbType:="NVarChar(128)")> _
    Public Property CONTACTContact() As String
        Get
            Return Me._CONTACTContact
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTContact, value) = False) Then
                Me._CONTACTContact = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT CONTACTID", Storage:="_CONTACTCONTACTID", DbType:="UniqueIdentifier")> _
    Public Property CONTACTCONTACTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACTCONTACTID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._CONTACTCONTACTID.Equals(value) = False) Then
                Me._CONTACTCONTACTID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Country", Storage:="_CONTACTCountry", DbType:="NVarChar(256)")> _
    Public Property CONTACTCountry() As String
        Get
            Return Me._CONTACTCountry
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTCountry, value) = False) Then
                Me._CONTACTCountry = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Create Date", Storage:="_CONTACTCreateDate", DbType:="DateTime")> _
    Public Property CONTACTCreateDate() As System.Nullable(Of Date)
        Get
            Return Me._CONTACTCreateDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._CONTACTCreateDate.Equals(value) = False) Then
                Me._CONTACTCreateDate = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Customer ID", Storage:="_CONTACTCustomerID", DbType:="NVarChar(8)")> _
    Public Property CONTACTCustomerID() As String
        Get
            Return Me._CONTACTCustomerID
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTCustomerID, value) = False) Then
                Me._CONTACTCustomerID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Department", Storage:="_CONTACTDepartment", DbType:="NVarChar(128)")> _
    Public Property CONTACTDepartment() As String
        Get
            Return Me._CONTACTDepartment
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTDepartment, value) = False) Then
                Me._CONTACTDepartment = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Edit Date", Storage:="_CONTACTEditDate", DbType:="DateTime")> _
    Public Property CONTACTEditDate() As System.Nullable(Of Date)
        Get
            Return Me._CONTACTEditDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._CONTACTEditDate.Equals(value) = False) Then
                Me._CONTACTEditDate = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT E-mail", Storage:="_CONTACTE_Mail", DbType:="NVarChar(256)")> _
    Public Property CONTACTE_Mail() As String
        Get
            Return Me._CONTACTE_Mail
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTE_Mail, value) = False) Then
                Me._CONTACTE_Mail = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Email Permission", Storage:="_CONTACTEmailPermission", DbType:="NVarChar(20)")> _
    Public Property CONTACTEmailPermission() As String
        Get
            Return Me._CONTACTEmailPermission
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTEmailPermission, value) = False) Then
                Me._CONTACTEmailPermission = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Extension", Storage:="_CONTACTExtension", DbType:="NVarChar(256)")> _
    Public Property CONTACTExtension() As String
        Get
            Return Me._CONTACTExtension
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTExtension, value) = False) Then
                Me._CONTACTExtension = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Fax Extension", Storage:="_CONTACTFaxExtension", DbType:="NVarChar(256)")> _
    Public Property CONTACTFaxExtension() As String
        Get
            Return Me._CONTACTFaxExtension
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTFaxExtension, value) = False) Then
                Me._CONTACTFaxExtension = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Fax Phone", Storage:="_CONTACTFaxPhone", DbType:="NVarChar(32)")> _
    Public Property CONTACTFaxPhone() As String
        Get
            Return Me._CONTACTFaxPhone
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTFaxPhone, value) = False) Then
                Me._CONTACTFaxPhone = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT First Name", Storage:="_CONTACTFirstName", DbType:="NVarChar(64)")> _
    Public Property CONTACTFirstName() As String
        Get
            Return Me._CONTACTFirstName
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTFirstName, value) = False) Then
                Me._CONTACTFirstName = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT First Purchase", Storage:="_CONTACTFirstPurchase", DbType:="DateTime")> _
    Public Property CONTACTFirstPurchase() As System.Nullable(Of Date)
        Get
            Return Me._CONTACTFirstPurchase
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._CONTACTFirstPurchase.Equals(value) = False) Then
                Me._CONTACTFirstPurchase = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Home Address 1", Storage:="_CONTACTHomeAddress1", DbType:="NVarChar(256)")> _
    Public Property CONTACTHomeAddress1() As String
        Get
            Return Me._CONTACTHomeAddress1
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTHomeAddress1, value) = False) Then
                Me._CONTACTHomeAddress1 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Home Address 2", Storage:="_CONTACTHomeAddress2", DbType:="NVarChar(256)")> _
    Public Property CONTACTHomeAddress2() As String
        Get
            Return Me._CONTACTHomeAddress2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTHomeAddress2, value) = False) Then
                Me._CONTACTHomeAddress2 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Home Address 3", Storage:="_CONTACTHomeAddress3", DbType:="NVarChar(256)")> _
    Public Property CONTACTHomeAddress3() As String
        Get
            Return Me._CONTACTHomeAddress3
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTHomeAddress3, value) = False) Then
                Me._CONTACTHomeAddress3 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Home City", Storage:="_CONTACTHomeCity", DbType:="NVarChar(256)")> _
    Public Property CONTACTHomeCity() As String
        Get
            Return Me._CONTACTHomeCity
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTHomeCity, value) = False) Then
                Me._CONTACTHomeCity = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Home Country", Storage:="_CONTACTHomeCountry", DbType:="NVarChar(256)")> _
    Public Property CONTACTHomeCountry() As String
        Get
            Return Me._CONTACTHomeCountry
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTHomeCountry, value) = False) Then
                Me._CONTACTHomeCountry = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Home Extension", Storage:="_CONTACTHomeExtension", DbType:="NVarChar(256)")> _
    Public Property CONTACTHomeExtension() As String
        Get
            Return Me._CONTACTHomeExtension
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTHomeExtension, value) = False) Then
                Me._CONTACTHomeExtension = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Home Phone", Storage:="_CONTACTHomePhone", DbType:="NVarChar(32)")> _
    Public Property CONTACTHomePhone() As String
        Get
            Return Me._CONTACTHomePhone
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTHomePhone, value) = False) Then
                Me._CONTACTHomePhone = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Home State", Storage:="_CONTACTHomeState", DbType:="NVarChar(256)")> _
    Public Property CONTACTHomeState() As String
        Get
            Return Me._CONTACTHomeState
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTHomeState, value) = False) Then
                Me._CONTACTHomeState = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Home ZIP Code", Storage:="_CONTACTHomeZIPCode", DbType:="NVarChar(256)")> _
    Public Property CONTACTHomeZIPCode() As String
        Get
            Return Me._CONTACTHomeZIPCode
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTHomeZIPCode, value) = False) Then
                Me._CONTACTHomeZIPCode = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT ID/Status", Storage:="_CONTACTID_Status", DbType:="NVarChar(128)")> _
    Public Property CONTACTID_Status() As String
        Get
            Return Me._CONTACTID_Status
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTID_Status, value) = False) Then
                Me._CONTACTID_Status = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Import Date", Storage:="_CONTACTImportDate", DbType:="DateTime")> _
    Public Property CONTACTImportDate() As System.Nullable(Of Date)
        Get
            Return Me._CONTACTImportDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._CONTACTImportDate.Equals(value) = False) Then
                Me._CONTACTImportDate = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Is Imported", Storage:="_CONTACTIsImported", DbType:="Bit")> _
    Public Property CONTACTIsImported() As System.Nullable(Of Boolean)
        Get
            Return Me._CONTACTIsImported
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._CONTACTIsImported.Equals(value) = False) Then
                Me._CONTACTIsImported = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Is User", Storage:="_CONTACTIsUser", DbType:="Bit")> _
    Public Property CONTACTIsUser() As System.Nullable(Of Boolean)
        Get
            Return Me._CONTACTIsUser
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._CONTACTIsUser.Equals(value) = False) Then
                Me._CONTACTIsUser = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Key Contact", Storage:="_CONTACTKeyContact", DbType:="Bit")> _
    Public Property CONTACTKeyContact() As System.Nullable(Of Boolean)
        Get
            Return Me._CONTACTKeyContact
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._CONTACTKeyContact.Equals(value) = False) Then
                Me._CONTACTKeyContact = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Last Attempt", Storage:="_CONTACTLastAttempt", DbType:="DateTime")> _
    Public Property CONTACTLastAttempt() As System.Nullable(Of Date)
        Get
            Return Me._CONTACTLastAttempt
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._CONTACTLastAttempt.Equals(value) = False) Then
                Me._CONTACTLastAttempt = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Last Edited By", Storage:="_CONTACTLastEditedBy", DbType:="NVarChar(128)")> _
    Public Property CONTACTLastEditedBy() As String
        Get
            Return Me._CONTACTLastEditedBy
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTLastEditedBy, value) = False) Then
                Me._CONTACTLastEditedBy = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Last E-mail", Storage:="_CONTACTLastE_Mail", DbType:="DateTime")> _
    Public Property CONTACTLastE_Mail() As System.Nullable(Of Date)
        Get
            Return Me._CONTACTLastE_Mail
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._CONTACTLastE_Mail.Equals(value) = False) Then
                Me._CONTACTLastE_Mail = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Last Meeting", Storage:="_CONTACTLastMeeting", DbType:="DateTime")> _
    Public Property CONTACTLastMeeting() As System.Nullable(Of Date)
        Get
            Return Me._CONTACTLastMeeting
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._CONTACTLastMeeting.Equals(value) = False) Then
                Me._CONTACTLastMeeting = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Last Name", Storage:="_CONTACTLastName", DbType:="NVarChar(128)")> _
    Public Property CONTACTLastName() As String
        Get
            Return Me._CONTACTLastName
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTLastName, value) = False) Then
                Me._CONTACTLastName = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Last Reach", Storage:="_CONTACTLastReach", DbType:="DateTime")> _
    Public Property CONTACTLastReach() As System.Nullable(Of Date)
        Get
            Return Me._CONTACTLastReach
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._CONTACTLastReach.Equals(value) = False) Then
                Me._CONTACTLastReach = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Last Results", Storage:="_CONTACTLastResults", DbType:="NVarChar(128)")> _
    Public Property CONTACTLastResults() As String
        Get
            Return Me._CONTACTLastResults
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTLastResults, value) = False) Then
                Me._CONTACTLastResults = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Last Yrs Purchases", Storage:="_CONTACTLastYrsPurchases", DbType:="Decimal(7,0)")> _
    Public Property CONTACTLastYrsPurchases() As System.Nullable(Of Decimal)
        Get
            Return Me._CONTACTLastYrsPurchases
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._CONTACTLastYrsPurchases.Equals(value) = False) Then
                Me._CONTACTLastYrsPurchases = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Letter Date", Storage:="_CONTACTLetterDate", DbType:="DateTime")> _
    Public Property CONTACTLetterDate() As System.Nullable(Of Date)
        Get
            Return Me._CONTACTLetterDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._CONTACTLetterDate.Equals(value) = False) Then
                Me._CONTACTLetterDate = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Messenger ID", Storage:="_CONTACTMessengerID", DbType:="NVarChar(16)")> _
    Public Property CONTACTMessengerID() As String
        Get
            Return Me._CONTACTMessengerID
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTMessengerID, value) = False) Then
                Me._CONTACTMessengerID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Middle Name", Storage:="_CONTACTMiddleName", DbType:="NVarChar(64)")> _
    Public Property CONTACTMiddleName() As String
        Get
            Return Me._CONTACTMiddleName
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTMiddleName, value) = False) Then
                Me._CONTACTMiddleName = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Mobile Extension", Storage:="_CONTACTMobileExtension", DbType:="NVarChar(256)")> _
    Public Property CONTACTMobileExtension() As String
        Get
            Return Me._CONTACTMobileExtension
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTMobileExtension, value) = False) Then
                Me._CONTACTMobileExtension = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Mobile Phone", Storage:="_CONTACTMobilePhone", DbType:="NVarChar(32)")> _
    Public Property CONTACTMobilePhone() As String
        Get
            Return Me._CONTACTMobilePhone
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTMobilePhone, value) = False) Then
                Me._CONTACTMobilePhone = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Name Prefix", Storage:="_CONTACTNamePrefix", DbType:="NVarChar(32)")> _
    Public Property CONTACTNamePrefix() As String
        Get
            Return Me._CONTACTNamePrefix
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTNamePrefix, value) = False) Then
                Me._CONTACTNamePrefix = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Name Suffix", Storage:="_CONTACTNameSuffix", DbType:="NVarChar(32)")> _
    Public Property CONTACTNameSuffix() As String
        Get
            Return Me._CONTACTNameSuffix
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTNameSuffix, value) = False) Then
                Me._CONTACTNameSuffix = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Pager Extension", Storage:="_CONTACTPagerExtension", DbType:="NVarChar(256)")> _
    Public Property CONTACTPagerExtension() As String
        Get
            Return Me._CONTACTPagerExtension
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTPagerExtension, value) = False) Then
                Me._CONTACTPagerExtension = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Pager Phone", Storage:="_CONTACTPagerPhone", DbType:="NVarChar(32)")> _
    Public Property CONTACTPagerPhone() As String
        Get
            Return Me._CONTACTPagerPhone
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTPagerPhone, value) = False) Then
                Me._CONTACTPagerPhone = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Personal E-mail", Storage:="_CONTACTPersonalE_Mail", DbType:="NVarChar(256)")> _
    Public Property CONTACTPersonalE_Mail() As String
        Get
            Return Me._CONTACTPersonalE_Mail
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTPersonalE_Mail, value) = False) Then
                Me._CONTACTPersonalE_Mail = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Phone", Storage:="_CONTACTPhone", DbType:="NVarChar(32)")> _
    Public Property CONTACTPhone() As String
        Get
            Return Me._CONTACTPhone
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTPhone, value) = False) Then
                Me._CONTACTPhone = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Photo", Storage:="_CONTACTPhoto", DbType:="VarBinary(MAX)", CanBeNull:=True)> _
    Public Property CONTACTPhoto() As System.Data.Linq.Binary
        Get
            Return Me._CONTACTPhoto
        End Get
        Set(ByVal value As System.Data.Linq.Binary)
            If (System.Object.Equals(Me._CONTACTPhoto, value) = False) Then
                Me._CONTACTPhoto = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Private Contact", Storage:="_CONTACTPrivateContact", DbType:="Bit")> _
    Public Property CONTACTPrivateContact() As System.Nullable(Of Boolean)
        Get
            Return Me._CONTACTPrivateContact
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._CONTACTPrivateContact.Equals(value) = False) Then
                Me._CONTACTPrivateContact = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Record Creator", Storage:="_CONTACTRecordCreator", DbType:="NVarChar(128)")> _
    Public Property CONTACTRecordCreator() As String
        Get
            Return Me._CONTACTRecordCreator
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTRecordCreator, value) = False) Then
                Me._CONTACTRecordCreator = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Record Manager", Storage:="_CONTACTRecordManager", DbType:="NVarChar(128)")> _
    Public Property CONTACTRecordManager() As String
        Get
            Return Me._CONTACTRecordManager
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTRecordManager, value) = False) Then
                Me._CONTACTRecordManager = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Referred By", Storage:="_CONTACTReferredBy", DbType:="NVarChar(64)")> _
    Public Property CONTACTReferredBy() As String
        Get
            Return Me._CONTACTReferredBy
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTReferredBy, value) = False) Then
                Me._CONTACTReferredBy = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Salutation", Storage:="_CONTACTSalutation", DbType:="NVarChar(32)")> _
    Public Property CONTACTSalutation() As String
        Get
            Return Me._CONTACTSalutation
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTSalutation, value) = False) Then
                Me._CONTACTSalutation = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Snapshot Contact Grade", Storage:="_CONTACTSnapshotContactGrade", DbType:="NVarChar(50)")> _
    Public Property CONTACTSnapshotContactGrade() As String
        Get
            Return Me._CONTACTSnapshotContactGrade
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTSnapshotContactGrade, value) = False) Then
                Me._CONTACTSnapshotContactGrade = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Snapshot Contact Rank", Storage:="_CONTACTSnapshotContactRank", DbType:="Int")> _
    Public Property CONTACTSnapshotContactRank() As System.Nullable(Of Integer)
        Get
            Return Me._CONTACTSnapshotContactRank
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._CONTACTSnapshotContactRank.Equals(value) = False) Then
                Me._CONTACTSnapshotContactRank = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Snapshot Favorites", Storage:="_CONTACTSnapshotFavorites", DbType:="NVarChar(MAX)")> _
    Public Property CONTACTSnapshotFavorites() As String
        Get
            Return Me._CONTACTSnapshotFavorites
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTSnapshotFavorites, value) = False) Then
                Me._CONTACTSnapshotFavorites = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Snapshot WhoIs", Storage:="_CONTACTSnapshotWhoIs", DbType:="NVarChar(MAX)")> _
    Public Property CONTACTSnapshotWhoIs() As String
        Get
            Return Me._CONTACTSnapshotWhoIs
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTSnapshotWhoIs, value) = False) Then
                Me._CONTACTSnapshotWhoIs = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Spouse", Storage:="_CONTACTSpouse", DbType:="NVarChar(64)")> _
    Public Property CONTACTSpouse() As String
        Get
            Return Me._CONTACTSpouse
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTSpouse, value) = False) Then
                Me._CONTACTSpouse = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT State", Storage:="_CONTACTState", DbType:="NVarChar(256)")> _
    Public Property CONTACTState() As String
        Get
            Return Me._CONTACTState
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTState, value) = False) Then
                Me._CONTACTState = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Title", Storage:="_CONTACTTitle", DbType:="NVarChar(128)")> _
    Public Property CONTACTTitle() As String
        Get
            Return Me._CONTACTTitle
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTTitle, value) = False) Then
                Me._CONTACTTitle = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Trivia", Storage:="_CONTACTTrivia", DbType:="NVarChar(MAX)")> _
    Public Property CONTACTTrivia() As String
        Get
            Return Me._CONTACTTrivia
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTTrivia, value) = False) Then
                Me._CONTACTTrivia = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT User 1", Storage:="_CONTACTUser1", DbType:="NVarChar(64)")> _
    Public Property CONTACTUser1() As String
        Get
            Return Me._CONTACTUser1
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTUser1, value) = False) Then
                Me._CONTACTUser1 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT User 10", Storage:="_CONTACTUser10", DbType:="NVarChar(64)")> _
    Public Property CONTACTUser10() As String
        Get
            Return Me._CONTACTUser10
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTUser10, value) = False) Then
                Me._CONTACTUser10 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT User 2", Storage:="_CONTACTUser2", DbType:="NVarChar(64)")> _
    Public Property CONTACTUser2() As String
        Get
            Return Me._CONTACTUser2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTUser2, value) = False) Then
                Me._CONTACTUser2 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT User 3", Storage:="_CONTACTUser3", DbType:="NVarChar(64)")> _
    Public Property CONTACTUser3() As String
        Get
            Return Me._CONTACTUser3
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTUser3, value) = False) Then
                Me._CONTACTUser3 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT User 4", Storage:="_CONTACTUser4", DbType:="NVarChar(64)")> _
    Public Property CONTACTUser4() As String
        Get
            Return Me._CONTACTUser4
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTUser4, value) = False) Then
                Me._CONTACTUser4 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT User 5", Storage:="_CONTACTUser5", DbType:="NVarChar(64)")> _
    Public Property CONTACTUser5() As String
        Get
            Return Me._CONTACTUser5
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTUser5, value) = False) Then
                Me._CONTACTUser5 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT User 6", Storage:="_CONTACTUser6", DbType:="NVarChar(64)")> _
    Public Property CONTACTUser6() As String
        Get
            Return Me._CONTACTUser6
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTUser6, value) = False) Then
                Me._CONTACTUser6 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT User 7", Storage:="_CONTACTUser7", DbType:="NVarChar(75)")> _
    Public Property CONTACTUser7() As String
        Get
            Return Me._CONTACTUser7
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTUser7, value) = False) Then
                Me._CONTACTUser7 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT User 8", Storage:="_CONTACTUser8", DbType:="NVarChar(75)")> _
    Public Property CONTACTUser8() As String
        Get
            Return Me._CONTACTUser8
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTUser8, value) = False) Then
                Me._CONTACTUser8 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT User 9", Storage:="_CONTACTUser9", DbType:="NVarChar(75)")> _
    Public Property CONTACTUser9() As String
        Get
            Return Me._CONTACTUser9
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTUser9, value) = False) Then
                Me._CONTACTUser9 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT Web Site", Storage:="_CONTACTWebSite", DbType:="NVarChar(128)")> _
    Public Property CONTACTWebSite() As String
        Get
            Return Me._CONTACTWebSite
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTWebSite, value) = False) Then
                Me._CONTACTWebSite = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CONTACT ZIP Code", Storage:="_CONTACTZIPCode", DbType:="NVarChar(256)")> _
    Public Property CONTACTZIPCode() As String
        Get
            Return Me._CONTACTZIPCode
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CONTACTZIPCode, value) = False) Then
                Me._CONTACTZIPCode = value
            End If
        End Set
    End Property

End Class
