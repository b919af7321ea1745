Option Strict On
Option Explicit On


Public Class FNR_SYSOPERATORResult

    Private _OPERATORID As System.Nullable(Of Byte)

    Private _CREATE_DATE As System.Nullable(Of Date)

    Private _CREATEUSERID As System.Nullable(Of System.Guid)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPERATORID", DbType:="TinyInt")>  _
    Public Property OPERATORID() As System.Nullable(Of Byte)
        Get
            Return Me._OPERATORID
        End Get
        Set
            If (Me._OPERATORID.Equals(value) = false) Then
                Me._OPERATORID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime")>  _
    Public Property CREATE_DATE() As System.Nullable(Of Date)
        Get
            Return Me._CREATE_DATE
        End Get
        Set
            If (Me._CREATE_DATE.Equals(value) = false) Then
                Me._CREATE_DATE = value
            End If
        End Set
    End Property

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
End Class

Public Class FNR_SYSTABLEResult

    Private _TABLEID As System.Nullable(Of System.Guid)

    Private _CONTAINSADDRESS As System.Nullable(Of Boolean)

    Private _CONTAINSEMAIL As System.Nullable(Of Boolean)

    Private _CONTAINSPHONE As System.Nullable(Of Boolean)

    Private _CONTAINSVIRTUALS As System.Nullable(Of Boolean)

    Private _CREATE_DATE As System.Nullable(Of Date)

    Private _CREATEUSERID As System.Nullable(Of System.Guid)

    Private _DESCRIPTION As String

    Private _DISPLAYNAME As String

    Private _EDIT_DATE As System.Nullable(Of Date)

    Private _EDITUSERID As System.Nullable(Of System.Guid)

    Private _HASVIRTUALCOLUMN As System.Nullable(Of Boolean)

    Private _IS_CUSTOM As System.Nullable(Of Boolean)

    Private _IS_DEFINE_FIELD As System.Nullable(Of Boolean)

    Private _IS_DISPLAYED As System.Nullable(Of Boolean)

    Private _TABLEDOMAINID As System.Nullable(Of Byte)

    Private _TABLENAME As String

    Private _TYPENUM As System.Nullable(Of Byte)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLEID", DbType:="UniqueIdentifier")>  _
    Public Property TABLEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._TABLEID
        End Get
        Set
            If (Me._TABLEID.Equals(value) = false) Then
                Me._TABLEID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTAINSADDRESS", DbType:="Bit")>  _
    Public Property CONTAINSADDRESS() As System.Nullable(Of Boolean)
        Get
            Return Me._CONTAINSADDRESS
        End Get
        Set
            If (Me._CONTAINSADDRESS.Equals(value) = false) Then
                Me._CONTAINSADDRESS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTAINSEMAIL", DbType:="Bit")>  _
    Public Property CONTAINSEMAIL() As System.Nullable(Of Boolean)
        Get
            Return Me._CONTAINSEMAIL
        End Get
        Set
            If (Me._CONTAINSEMAIL.Equals(value) = false) Then
                Me._CONTAINSEMAIL = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTAINSPHONE", DbType:="Bit")>  _
    Public Property CONTAINSPHONE() As System.Nullable(Of Boolean)
        Get
            Return Me._CONTAINSPHONE
        End Get
        Set
            If (Me._CONTAINSPHONE.Equals(value) = false) Then
                Me._CONTAINSPHONE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTAINSVIRTUALS", DbType:="Bit")>  _
    Public Property CONTAINSVIRTUALS() As System.Nullable(Of Boolean)
        Get
            Return Me._CONTAINSVIRTUALS
        End Get
        Set
            If (Me._CONTAINSVIRTUALS.Equals(value) = false) Then
                Me._CONTAINSVIRTUALS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime")>  _
    Public Property CREATE_DATE() As System.Nullable(Of Date)
        Get
            Return Me._CREATE_DATE
        End Get
        Set
            If (Me._CREATE_DATE.Equals(value) = false) Then
                Me._CREATE_DATE = value
            End If
        End Set
    End Property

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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(512)")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DISPLAYNAME", DbType:="NVarChar(64)")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HASVIRTUALCOLUMN", DbType:="Bit")>  _
    Public Property HASVIRTUALCOLUMN() As System.Nullable(Of Boolean)
        Get
            Return Me._HASVIRTUALCOLUMN
        End Get
        Set
            If (Me._HASVIRTUALCOLUMN.Equals(value) = false) Then
                Me._HASVIRTUALCOLUMN = value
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_DEFINE_FIELD", DbType:="Bit")>  _
    Public Property IS_DEFINE_FIELD() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_DEFINE_FIELD
        End Get
        Set
            If (Me._IS_DEFINE_FIELD.Equals(value) = false) Then
                Me._IS_DEFINE_FIELD = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_DISPLAYED", DbType:="Bit")>  _
    Public Property IS_DISPLAYED() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_DISPLAYED
        End Get
        Set
            If (Me._IS_DISPLAYED.Equals(value) = false) Then
                Me._IS_DISPLAYED = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLEDOMAINID", DbType:="TinyInt")>  _
    Public Property TABLEDOMAINID() As System.Nullable(Of Byte)
        Get
            Return Me._TABLEDOMAINID
        End Get
        Set
            If (Me._TABLEDOMAINID.Equals(value) = false) Then
                Me._TABLEDOMAINID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLENAME", DbType:="NVarChar(32)")>  _
    Public Property TABLENAME() As String
        Get
            Return Me._TABLENAME
        End Get
        Set
            If (String.Equals(Me._TABLENAME, value) = false) Then
                Me._TABLENAME = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPENUM", DbType:="TinyInt")>  _
    Public Property TYPENUM() As System.Nullable(Of Byte)
        Get
            Return Me._TYPENUM
        End Get
        Set
            If (Me._TYPENUM.Equals(value) = false) Then
                Me._TYPENUM = value
            End If
        End Set
    End Property
End Class

Public Class FNR_SYSTABLEDOMAINResult

    Private _TABLEDOMAINGUID As System.Nullable(Of System.Guid)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLEDOMAINGUID", DbType:="UniqueIdentifier")>  _
    Public Property TABLEDOMAINGUID() As System.Nullable(Of System.Guid)
        Get
            Return Me._TABLEDOMAINGUID
        End Get
        Set
            If (Me._TABLEDOMAINGUID.Equals(value) = false) Then
                Me._TABLEDOMAINGUID = value
            End If
        End Set
    End Property
End Class

Public Class FNR_SYSTABLEKEYResult

    Private _TABLEKEYID As System.Nullable(Of System.Guid)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLEKEYID", DbType:="UniqueIdentifier")>  _
    Public Property TABLEKEYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._TABLEKEYID
        End Get
        Set
            If (Me._TABLEKEYID.Equals(value) = false) Then
                Me._TABLEKEYID = value
            End If
        End Set
    End Property
End Class

Public Class FNR_SYSTABLEKEY_SYSCOLUMNResult

    Private _TABLEKEYID As System.Nullable(Of System.Guid)

    Private _COLUMNID As System.Nullable(Of System.Guid)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLEKEYID", DbType:="UniqueIdentifier")>  _
    Public Property TABLEKEYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._TABLEKEYID
        End Get
        Set
            If (Me._TABLEKEYID.Equals(value) = false) Then
                Me._TABLEKEYID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNID", DbType:="UniqueIdentifier")>  _
    Public Property COLUMNID() As System.Nullable(Of System.Guid)
        Get
            Return Me._COLUMNID
        End Get
        Set
            If (Me._COLUMNID.Equals(value) = false) Then
                Me._COLUMNID = value
            End If
        End Set
    End Property
End Class

Public Class FNR_SYSTABLEORDERResult

    Private _TABLENAME As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLENAME", DbType:="NVarChar(32)")>  _
    Public Property TABLENAME() As String
        Get
            Return Me._TABLENAME
        End Get
        Set
            If (String.Equals(Me._TABLENAME, value) = false) Then
                Me._TABLENAME = value
            End If
        End Set
    End Property
End Class

Public Class FNR_SYSTABLERELATIONResult

    Private _CHILDTABLE As String

    Private _CHILDCOLUMN As String

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CHILDTABLE", DbType:="NVarChar(32)")>  _
    Public Property CHILDTABLE() As String
        Get
            Return Me._CHILDTABLE
        End Get
        Set
            If (String.Equals(Me._CHILDTABLE, value) = false) Then
                Me._CHILDTABLE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CHILDCOLUMN", DbType:="NVarChar(32)")>  _
    Public Property CHILDCOLUMN() As String
        Get
            Return Me._CHILDCOLUMN
        End Get
        Set
            If (String.Equals(Me._CHILDCOLUMN, value) = false) Then
                Me._CHILDCOLUMN = value
            End If
        End Set
    End Property
End Class

Public Class FNR_SYSVALUEResult

    Private _VALUEID As System.Nullable(Of Byte)

    Private _CREATE_DATE As System.Nullable(Of Date)

    Private _CREATEUSERID As System.Nullable(Of System.Guid)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VALUEID", DbType:="TinyInt")>  _
    Public Property VALUEID() As System.Nullable(Of Byte)
        Get
            Return Me._VALUEID
        End Get
        Set
            If (Me._VALUEID.Equals(value) = false) Then
                Me._VALUEID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime")>  _
    Public Property CREATE_DATE() As System.Nullable(Of Date)
        Get
            Return Me._CREATE_DATE
        End Get
        Set
            If (Me._CREATE_DATE.Equals(value) = false) Then
                Me._CREATE_DATE = value
            End If
        End Set
    End Property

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
End Class

Public Class FNR_SYSVALUEUSAGEResult

    Private _DOMAINID As System.Nullable(Of Byte)

    Private _OPERATORID As System.Nullable(Of Byte)

    Private _VALUEID As System.Nullable(Of Byte)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DOMAINID", DbType:="TinyInt")>  _
    Public Property DOMAINID() As System.Nullable(Of Byte)
        Get
            Return Me._DOMAINID
        End Get
        Set
            If (Me._DOMAINID.Equals(value) = false) Then
                Me._DOMAINID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPERATORID", DbType:="TinyInt")>  _
    Public Property OPERATORID() As System.Nullable(Of Byte)
        Get
            Return Me._OPERATORID
        End Get
        Set
            If (Me._OPERATORID.Equals(value) = false) Then
                Me._OPERATORID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VALUEID", DbType:="TinyInt")>  _
    Public Property VALUEID() As System.Nullable(Of Byte)
        Get
            Return Me._VALUEID
        End Get
        Set
            If (Me._VALUEID.Equals(value) = false) Then
                Me._VALUEID = value
            End If
        End Set
    End Property
End Class

Public Class FNR_TEAMResult

    Private _TEAMID As System.Nullable(Of System.Guid)

    Private _DESCRIPTION As String

    Private _ISDISPLAYED As System.Nullable(Of Boolean)

    Private _ISSYSTEM As System.Nullable(Of Boolean)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TEAMID", DbType:="UniqueIdentifier")>  _
    Public Property TEAMID() As System.Nullable(Of System.Guid)
        Get
            Return Me._TEAMID
        End Get
        Set
            If (Me._TEAMID.Equals(value) = false) Then
                Me._TEAMID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(128)")>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISSYSTEM", DbType:="Bit")>  _
    Public Property ISSYSTEM() As System.Nullable(Of Boolean)
        Get
            Return Me._ISSYSTEM
        End Get
        Set
            If (Me._ISSYSTEM.Equals(value) = false) Then
                Me._ISSYSTEM = value
            End If
        End Set
    End Property
End Class

Public Class FNR_TEAM_USERResult

    Private _TEAMID As System.Nullable(Of System.Guid)

    Private _USERID As System.Nullable(Of System.Guid)

    Private _CREATE_DATE As System.Nullable(Of Date)

    Private _CREATEUSERID As System.Nullable(Of System.Guid)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TEAMID", DbType:="UniqueIdentifier")>  _
    Public Property TEAMID() As System.Nullable(Of System.Guid)
        Get
            Return Me._TEAMID
        End Get
        Set
            If (Me._TEAMID.Equals(value) = false) Then
                Me._TEAMID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERID", DbType:="UniqueIdentifier")>  _
    Public Property USERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._USERID
        End Get
        Set
            If (Me._USERID.Equals(value) = false) Then
                Me._USERID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime")>  _
    Public Property CREATE_DATE() As System.Nullable(Of Date)
        Get
            Return Me._CREATE_DATE
        End Get
        Set
            If (Me._CREATE_DATE.Equals(value) = false) Then
                Me._CREATE_DATE = value
            End If
        End Set
    End Property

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
End Class

Public Class FNR_USERResult

    Private _USERID As System.Nullable(Of System.Guid)

    Private _CONTACTID As System.Nullable(Of System.Guid)

    Private _IS_ALLOW_PASSWORD_CHANGE As System.Nullable(Of Boolean)

    Private _IS_CASE_SENSITIVE_PASSWORD As System.Nullable(Of Boolean)

    Private _IS_FORCE_PASSWORD_CHANGE As System.Nullable(Of Boolean)

    Private _IS_PASSWORD_NEVER_EXPIRES As System.Nullable(Of Boolean)

    Private _IS_USEPERSONALFILES As System.Nullable(Of Boolean)

    Private _IS_VERIFIED As System.Nullable(Of Boolean)

    Private _LAST_LOGONHISTORYID As System.Nullable(Of System.Guid)

    Private _LOGIN As String

    Private _ROLEID As System.Nullable(Of System.Guid)

    Private _UTC_OFFSET As System.Nullable(Of Short)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERID", DbType:="UniqueIdentifier")>  _
    Public Property USERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._USERID
        End Get
        Set
            If (Me._USERID.Equals(value) = false) Then
                Me._USERID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier")>  _
    Public Property CONTACTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACTID
        End Get
        Set
            If (Me._CONTACTID.Equals(value) = false) Then
                Me._CONTACTID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_ALLOW_PASSWORD_CHANGE", DbType:="Bit")>  _
    Public Property IS_ALLOW_PASSWORD_CHANGE() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_ALLOW_PASSWORD_CHANGE
        End Get
        Set
            If (Me._IS_ALLOW_PASSWORD_CHANGE.Equals(value) = false) Then
                Me._IS_ALLOW_PASSWORD_CHANGE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_CASE_SENSITIVE_PASSWORD", DbType:="Bit")>  _
    Public Property IS_CASE_SENSITIVE_PASSWORD() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_CASE_SENSITIVE_PASSWORD
        End Get
        Set
            If (Me._IS_CASE_SENSITIVE_PASSWORD.Equals(value) = false) Then
                Me._IS_CASE_SENSITIVE_PASSWORD = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_FORCE_PASSWORD_CHANGE", DbType:="Bit")>  _
    Public Property IS_FORCE_PASSWORD_CHANGE() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_FORCE_PASSWORD_CHANGE
        End Get
        Set
            If (Me._IS_FORCE_PASSWORD_CHANGE.Equals(value) = false) Then
                Me._IS_FORCE_PASSWORD_CHANGE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_PASSWORD_NEVER_EXPIRES", DbType:="Bit")>  _
    Public Property IS_PASSWORD_NEVER_EXPIRES() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_PASSWORD_NEVER_EXPIRES
        End Get
        Set
            If (Me._IS_PASSWORD_NEVER_EXPIRES.Equals(value) = false) Then
                Me._IS_PASSWORD_NEVER_EXPIRES = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_USEPERSONALFILES", DbType:="Bit")>  _
    Public Property IS_USEPERSONALFILES() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_USEPERSONALFILES
        End Get
        Set
            If (Me._IS_USEPERSONALFILES.Equals(value) = false) Then
                Me._IS_USEPERSONALFILES = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_VERIFIED", DbType:="Bit")>  _
    Public Property IS_VERIFIED() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_VERIFIED
        End Get
        Set
            If (Me._IS_VERIFIED.Equals(value) = false) Then
                Me._IS_VERIFIED = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_LOGONHISTORYID", DbType:="UniqueIdentifier")>  _
    Public Property LAST_LOGONHISTORYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._LAST_LOGONHISTORYID
        End Get
        Set
            If (Me._LAST_LOGONHISTORYID.Equals(value) = false) Then
                Me._LAST_LOGONHISTORYID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LOGIN", DbType:="NVarChar(128)")>  _
    Public Property LOGIN() As String
        Get
            Return Me._LOGIN
        End Get
        Set
            If (String.Equals(Me._LOGIN, value) = false) Then
                Me._LOGIN = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROLEID", DbType:="UniqueIdentifier")>  _
    Public Property ROLEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ROLEID
        End Get
        Set
            If (Me._ROLEID.Equals(value) = false) Then
                Me._ROLEID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UTC_OFFSET", DbType:="SmallInt")>  _
    Public Property UTC_OFFSET() As System.Nullable(Of Short)
        Get
            Return Me._UTC_OFFSET
        End Get
        Set
            If (Me._UTC_OFFSET.Equals(value) = false) Then
                Me._UTC_OFFSET = value
            End If
        End Set
    End Property
End Class

Public Class FNR_USER_ACCESSOR_ENUMResult

    Private _USERID As System.Nullable(Of System.Guid)

    Private _ACCESSORID As System.Nullable(Of System.Guid)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERID", DbType:="UniqueIdentifier")>  _
    Public Property USERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._USERID
        End Get
        Set
            If (Me._USERID.Equals(value) = false) Then
                Me._USERID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORID", DbType:="UniqueIdentifier")>  _
    Public Property ACCESSORID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACCESSORID
        End Get
        Set
            If (Me._ACCESSORID.Equals(value) = false) Then
                Me._ACCESSORID = value
            End If
        End Set
    End Property
End Class

Public Class FNR_USER_COLUMNACCESSResult

    Private _USERID As System.Nullable(Of System.Guid)

    Private _COLUMNID As System.Nullable(Of System.Guid)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERID", DbType:="UniqueIdentifier")>  _
    Public Property USERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._USERID
        End Get
        Set
            If (Me._USERID.Equals(value) = false) Then
                Me._USERID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNID", DbType:="UniqueIdentifier")>  _
    Public Property COLUMNID() As System.Nullable(Of System.Guid)
        Get
            Return Me._COLUMNID
        End Get
        Set
            If (Me._COLUMNID.Equals(value) = false) Then
                Me._COLUMNID = value
            End If
        End Set
    End Property
End Class

Public Class FNR_USER_DEFAULT_ACLResult

    Private _USERID As System.Nullable(Of System.Guid)

    Private _ACCESSORID As System.Nullable(Of System.Guid)

    Private _ENTITYID As System.Nullable(Of System.Guid)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERID", DbType:="UniqueIdentifier")>  _
    Public Property USERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._USERID
        End Get
        Set
            If (Me._USERID.Equals(value) = false) Then
                Me._USERID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORID", DbType:="UniqueIdentifier")>  _
    Public Property ACCESSORID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACCESSORID
        End Get
        Set
            If (Me._ACCESSORID.Equals(value) = false) Then
                Me._ACCESSORID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITYID", DbType:="UniqueIdentifier")>  _
    Public Property ENTITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ENTITYID
        End Get
        Set
            If (Me._ENTITYID.Equals(value) = false) Then
                Me._ENTITYID = value
            End If
        End Set
    End Property
End Class

Public Class FNR_USER_PERMISSIONResult

    Private _USERID As System.Nullable(Of System.Guid)

    Private _PERMISSIONID As System.Nullable(Of System.Guid)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERID", DbType:="UniqueIdentifier")>  _
    Public Property USERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._USERID
        End Get
        Set
            If (Me._USERID.Equals(value) = false) Then
                Me._USERID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PERMISSIONID", DbType:="UniqueIdentifier")>  _
    Public Property PERMISSIONID() As System.Nullable(Of System.Guid)
        Get
            Return Me._PERMISSIONID
        End Get
        Set
            If (Me._PERMISSIONID.Equals(value) = false) Then
                Me._PERMISSIONID = value
            End If
        End Set
    End Property
End Class

Public Class FNR_USERPASSWORD_RESETResult

    Private _RESETID As System.Nullable(Of System.Guid)

    Private _CREATE_DATE As System.Nullable(Of Date)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RESETID", DbType:="UniqueIdentifier")>  _
    Public Property RESETID() As System.Nullable(Of System.Guid)
        Get
            Return Me._RESETID
        End Get
        Set
            If (Me._RESETID.Equals(value) = false) Then
                Me._RESETID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime")>  _
    Public Property CREATE_DATE() As System.Nullable(Of Date)
        Get
            Return Me._CREATE_DATE
        End Get
        Set
            If (Me._CREATE_DATE.Equals(value) = false) Then
                Me._CREATE_DATE = value
            End If
        End Set
    End Property
End Class

Public Class FNR_USERSESSIONResult

    Private _USERSESSIONID As System.Nullable(Of System.Guid)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERSESSIONID", DbType:="UniqueIdentifier")>  _
    Public Property USERSESSIONID() As System.Nullable(Of System.Guid)
        Get
            Return Me._USERSESSIONID
        End Get
        Set
            If (Me._USERSESSIONID.Equals(value) = false) Then
                Me._USERSESSIONID = value
            End If
        End Set
    End Property
End Class

Public Class FNR_VIRTUALRECORDTYPEResult

    Private _TABLEID As System.Nullable(Of System.Guid)

    Private _TYPEID As System.Nullable(Of System.Guid)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLEID", DbType:="UniqueIdentifier")>  _
    Public Property TABLEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._TABLEID
        End Get
        Set
            If (Me._TABLEID.Equals(value) = false) Then
                Me._TABLEID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPEID", DbType:="UniqueIdentifier")>  _
    Public Property TYPEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._TYPEID
        End Get
        Set
            If (Me._TYPEID.Equals(value) = false) Then
                Me._TYPEID = value
            End If
        End Set
    End Property
End Class

Public Class FNR_WF_COMPLETEDSCOPEResult

    Private _EDIT_DATE As System.Nullable(Of Date)

    Public Sub New()
        MyBase.New
    End Sub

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
End Class

Public Class FNR_WF_INSTANCESTATEResult

    Private _INSTANCESTATEID As System.Nullable(Of System.Guid)

    Private _EDIT_DATE As System.Nullable(Of Date)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_INSTANCESTATEID", DbType:="UniqueIdentifier")>  _
    Public Property INSTANCESTATEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._INSTANCESTATEID
        End Get
        Set
            If (Me._INSTANCESTATEID.Equals(value) = false) Then
                Me._INSTANCESTATEID = value
            End If
        End Set
    End Property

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
End Class

Public Class FNR_WORKFLOW_ARCHIVEResult

    Private _INSTANCEID As System.Nullable(Of System.Guid)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_INSTANCEID", DbType:="UniqueIdentifier")>  _
    Public Property INSTANCEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._INSTANCEID
        End Get
        Set
            If (Me._INSTANCEID.Equals(value) = false) Then
                Me._INSTANCEID = value
            End If
        End Set
    End Property
End Class

Public Class FNR_WORKFLOW_QUEUEResult

    Private _WORKFLOW_QUEUEID As System.Nullable(Of System.Guid)

    Private _CREATE_DATE As System.Nullable(Of Date)

    Public Sub New()
        MyBase.New
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_WORKFLOW_QUEUEID", DbType:="UniqueIdentifier")>  _
    Public Property WORKFLOW_QUEUEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._WORKFLOW_QUEUEID
        End Get
        Set
            If (Me._WORKFLOW_QUEUEID.Equals(value) = false) Then
                Me._WORKFLOW_QUEUEID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime")>  _
    Public Property CREATE_DATE() As System.Nullable(Of Date)
        Get
            Return Me._CREATE_DATE
        End Get
        Set
            If (Me._CREATE_DATE.Equals(value) = false) Then
                Me._CREATE_DATE = value
            End If
        End Set
    End Property
End Class
