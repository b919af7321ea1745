Imports System.ComponentModel.Design
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions



Public Class FNC_GET_OPPORTUNITYCONTACTIDResult
    
    Private _OPPORTUNITYID As System.Nullable(Of System.Guid)
    
    Private _CONTACTID As System.Nullable(Of System.Guid)
    
    Private _FULLNAME As String
    
    Private _LASTNAME As String
    
    Private _FIRSTNAME As String
    
    Private _COMPANYNAME As String
    
    Private _CONTACT_COUNT As System.Nullable(Of Long)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPORTUNITYID", DbType:="UniqueIdentifier")>  _
    Public Property OPPORTUNITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._OPPORTUNITYID
        End Get
        Set
            If (Me._OPPORTUNITYID.Equals(value) = false) Then
                Me._OPPORTUNITYID = value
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FULLNAME", DbType:="NVarChar(131)")>  _
    Public Property FULLNAME() As String
        Get
            Return Me._FULLNAME
        End Get
        Set
            If (String.Equals(Me._FULLNAME, value) = false) Then
                Me._FULLNAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LASTNAME", DbType:="NVarChar(128)")>  _
    Public Property LASTNAME() As String
        Get
            Return Me._LASTNAME
        End Get
        Set
            If (String.Equals(Me._LASTNAME, value) = false) Then
                Me._LASTNAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FIRSTNAME", DbType:="NVarChar(64)")>  _
    Public Property FIRSTNAME() As String
        Get
            Return Me._FIRSTNAME
        End Get
        Set
            If (String.Equals(Me._FIRSTNAME, value) = false) Then
                Me._FIRSTNAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYNAME", DbType:="NVarChar(128)")>  _
    Public Property COMPANYNAME() As String
        Get
            Return Me._COMPANYNAME
        End Get
        Set
            If (String.Equals(Me._COMPANYNAME, value) = false) Then
                Me._COMPANYNAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACT_COUNT", DbType:="BigInt")>  _
    Public Property CONTACT_COUNT() As System.Nullable(Of Long)
        Get
            Return Me._CONTACT_COUNT
        End Get
        Set
            If (Me._CONTACT_COUNT.Equals(value) = false) Then
                Me._CONTACT_COUNT = value
            End If
        End Set
    End Property
End Class

Public Class FNC_GET_OPPORTUNITYPRODUCTIDResult
    
    Private _OPPORTUNITYID As System.Nullable(Of System.Guid)
    
    Private _PRODUCTID As System.Nullable(Of System.Guid)
    
    Private _PRODUCT As String
    
    Private _PRODUCT_COUNT As System.Nullable(Of Long)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPORTUNITYID", DbType:="UniqueIdentifier")>  _
    Public Property OPPORTUNITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._OPPORTUNITYID
        End Get
        Set
            If (Me._OPPORTUNITYID.Equals(value) = false) Then
                Me._OPPORTUNITYID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRODUCTID", DbType:="UniqueIdentifier")>  _
    Public Property PRODUCTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._PRODUCTID
        End Get
        Set
            If (Me._PRODUCTID.Equals(value) = false) Then
                Me._PRODUCTID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRODUCT", DbType:="NVarChar(259)")>  _
    Public Property PRODUCT() As String
        Get
            Return Me._PRODUCT
        End Get
        Set
            If (String.Equals(Me._PRODUCT, value) = false) Then
                Me._PRODUCT = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRODUCT_COUNT", DbType:="BigInt")>  _
    Public Property PRODUCT_COUNT() As System.Nullable(Of Long)
        Get
            Return Me._PRODUCT_COUNT
        End Get
        Set
            If (Me._PRODUCT_COUNT.Equals(value) = false) Then
                Me._PRODUCT_COUNT = value
            End If
        End Set
    End Property
End Class

Public Class FNC_SYNC_GET_USERSResult
    
    Private _USERLOGIN As String
    
    Private _USERID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_USERLOGIN", DbType:="NVarChar(128)")>  _
    Public Property USERLOGIN() As String
        Get
            Return Me._USERLOGIN
        End Get
        Set
            If (String.Equals(Me._USERLOGIN, value) = false) Then
                Me._USERLOGIN = value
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
End Class

Public Class FNC_SYS_ALIASNAMEResult
    
    Private _TABLENAME As String
    
    Private _COLUMNAME As String
    
    Private _ALIASNAME As String
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNAME", DbType:="NVarChar(64)")>  _
    Public Property COLUMNAME() As String
        Get
            Return Me._COLUMNAME
        End Get
        Set
            If (String.Equals(Me._COLUMNAME, value) = false) Then
                Me._COLUMNAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ALIASNAME", DbType:="NVarChar(4000)")>  _
    Public Property ALIASNAME() As String
        Get
            Return Me._ALIASNAME
        End Get
        Set
            If (String.Equals(Me._ALIASNAME, value) = false) Then
                Me._ALIASNAME = value
            End If
        End Set
    End Property
End Class

Public Class FNR_ABL_ACTIVITYResult
    
    Private _ABL_ACTIVITYID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ABL_ACTIVITYID", DbType:="UniqueIdentifier")>  _
    Public Property ABL_ACTIVITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ABL_ACTIVITYID
        End Get
        Set
            If (Me._ABL_ACTIVITYID.Equals(value) = false) Then
                Me._ABL_ACTIVITYID = value
            End If
        End Set
    End Property
End Class

Public Class FNR_ABL_CONNECTORResult
    
    Private _CONNECTORID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONNECTORID", DbType:="UniqueIdentifier")>  _
    Public Property CONNECTORID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONNECTORID
        End Get
        Set
            If (Me._CONNECTORID.Equals(value) = false) Then
                Me._CONNECTORID = value
            End If
        End Set
    End Property
End Class

Public Class FNR_ABL_CONNECTOR_ACCESSORCONFIGResult
    
    Private _CONNECTOR_ENTITYID As System.Nullable(Of System.Guid)
    
    Private _ACCESSORID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONNECTOR_ENTITYID", DbType:="UniqueIdentifier")>  _
    Public Property CONNECTOR_ENTITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONNECTOR_ENTITYID
        End Get
        Set
            If (Me._CONNECTOR_ENTITYID.Equals(value) = false) Then
                Me._CONNECTOR_ENTITYID = value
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

Public Class FNR_ABL_CONNECTOR_ENTITYResult
    
    Private _CONNECTOR_ENTITYID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONNECTOR_ENTITYID", DbType:="UniqueIdentifier")>  _
    Public Property CONNECTOR_ENTITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONNECTOR_ENTITYID
        End Get
        Set
            If (Me._CONNECTOR_ENTITYID.Equals(value) = false) Then
                Me._CONNECTOR_ENTITYID = value
            End If
        End Set
    End Property
End Class

Public Class FNR_ABL_CONNECTOR_ENTITYSCHEMAResult
    
    Private _CONNECTOR_ENTITYID As System.Nullable(Of System.Guid)
    
    Private _ENTITYID As System.Nullable(Of System.Guid)
    
    Private _ORDINAL As System.Nullable(Of Byte)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONNECTOR_ENTITYID", DbType:="UniqueIdentifier")>  _
    Public Property CONNECTOR_ENTITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONNECTOR_ENTITYID
        End Get
        Set
            If (Me._CONNECTOR_ENTITYID.Equals(value) = false) Then
                Me._CONNECTOR_ENTITYID = value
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORDINAL", DbType:="TinyInt")>  _
    Public Property ORDINAL() As System.Nullable(Of Byte)
        Get
            Return Me._ORDINAL
        End Get
        Set
            If (Me._ORDINAL.Equals(value) = false) Then
                Me._ORDINAL = value
            End If
        End Set
    End Property
End Class

Public Class FNR_ABL_CONNECTORTYPEResult
    
    Private _CONNECTORTYPEID As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONNECTORTYPEID", DbType:="Int")>  _
    Public Property CONNECTORTYPEID() As System.Nullable(Of Integer)
        Get
            Return Me._CONNECTORTYPEID
        End Get
        Set
            If (Me._CONNECTORTYPEID.Equals(value) = false) Then
                Me._CONNECTORTYPEID = value
            End If
        End Set
    End Property
End Class

Public Class FNR_ABL_DEPENDENTResult
    
    Private _DEPENDENTID As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DEPENDENTID", DbType:="Int")>  _
    Public Property DEPENDENTID() As System.Nullable(Of Integer)
        Get
            Return Me._DEPENDENTID
        End Get
        Set
            If (Me._DEPENDENTID.Equals(value) = false) Then
                Me._DEPENDENTID = value
            End If
        End Set
    End Property
End Class

Public Class FNR_ABL_FIELDResult
    
    Private _CONNECTOR_ENTITYID As System.Nullable(Of System.Guid)
    
    Private _BUSINESS_FIELD_NAME As String
    
    Private _BUSINESS_RECORD_TYPE As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONNECTOR_ENTITYID", DbType:="UniqueIdentifier")>  _
    Public Property CONNECTOR_ENTITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONNECTOR_ENTITYID
        End Get
        Set
            If (Me._CONNECTOR_ENTITYID.Equals(value) = false) Then
                Me._CONNECTOR_ENTITYID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BUSINESS_FIELD_NAME", DbType:="NVarChar(50)")>  _
    Public Property BUSINESS_FIELD_NAME() As String
        Get
            Return Me._BUSINESS_FIELD_NAME
        End Get
        Set
            If (String.Equals(Me._BUSINESS_FIELD_NAME, value) = false) Then
                Me._BUSINESS_FIELD_NAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BUSINESS_RECORD_TYPE", DbType:="NVarChar(50)")>  _
    Public Property BUSINESS_RECORD_TYPE() As String
        Get
            Return Me._BUSINESS_RECORD_TYPE
        End Get
        Set
            If (String.Equals(Me._BUSINESS_RECORD_TYPE, value) = false) Then
                Me._BUSINESS_RECORD_TYPE = value
            End If
        End Set
    End Property
End Class

Public Class FNR_ABL_LINKResult
    
    Private _LINKID As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LINKID", DbType:="Int")>  _
    Public Property LINKID() As System.Nullable(Of Integer)
        Get
            Return Me._LINKID
        End Get
        Set
            If (Me._LINKID.Equals(value) = false) Then
                Me._LINKID = value
            End If
        End Set
    End Property
End Class

Public Class FNR_ABL_LINK_DEPENDENTResult
    
    Private _LINKID As System.Nullable(Of Integer)
    
    Private _DEPENDENTID As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LINKID", DbType:="Int")>  _
    Public Property LINKID() As System.Nullable(Of Integer)
        Get
            Return Me._LINKID
        End Get
        Set
            If (Me._LINKID.Equals(value) = false) Then
                Me._LINKID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DEPENDENTID", DbType:="Int")>  _
    Public Property DEPENDENTID() As System.Nullable(Of Integer)
        Get
            Return Me._DEPENDENTID
        End Get
        Set
            If (Me._DEPENDENTID.Equals(value) = false) Then
                Me._DEPENDENTID = value
            End If
        End Set
    End Property
End Class

Public Class FNR_ABL_LINKREMAPResult
    
    Private _LINKID As System.Nullable(Of Integer)
    
    Private _PRIOR_ACT_RECORDID As System.Nullable(Of System.Guid)
    
    Private _CREATE_DATE As System.Nullable(Of Date)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LINKID", DbType:="Int")>  _
    Public Property LINKID() As System.Nullable(Of Integer)
        Get
            Return Me._LINKID
        End Get
        Set
            If (Me._LINKID.Equals(value) = false) Then
                Me._LINKID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PRIOR_ACT_RECORDID", DbType:="UniqueIdentifier")>  _
    Public Property PRIOR_ACT_RECORDID() As System.Nullable(Of System.Guid)
        Get
            Return Me._PRIOR_ACT_RECORDID
        End Get
        Set
            If (Me._PRIOR_ACT_RECORDID.Equals(value) = false) Then
                Me._PRIOR_ACT_RECORDID = value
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

Public Class FNR_ABL_MASTERQUEUE_INPUTResult
    
    Private _ROWID As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID", DbType:="Int")>  _
    Public Property ROWID() As System.Nullable(Of Integer)
        Get
            Return Me._ROWID
        End Get
        Set
            If (Me._ROWID.Equals(value) = false) Then
                Me._ROWID = value
            End If
        End Set
    End Property
End Class

Public Class FNR_ABL_MASTERQUEUE_OUTPUTResult
    
    Private _ROWID As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID", DbType:="Int")>  _
    Public Property ROWID() As System.Nullable(Of Integer)
        Get
            Return Me._ROWID
        End Get
        Set
            If (Me._ROWID.Equals(value) = false) Then
                Me._ROWID = value
            End If
        End Set
    End Property
End Class

Public Class FNR_ABL_MASTERQUEUE_PREFILTERResult
    
    Private _ROWID As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID", DbType:="Int")>  _
    Public Property ROWID() As System.Nullable(Of Integer)
        Get
            Return Me._ROWID
        End Get
        Set
            If (Me._ROWID.Equals(value) = false) Then
                Me._ROWID = value
            End If
        End Set
    End Property
End Class

Public Class FNR_ABL_SCHEDULEDFORResult
    
    Private _ABL_ACTIVITYID As System.Nullable(Of System.Guid)
    
    Private _SCHEDULEDFORID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ABL_ACTIVITYID", DbType:="UniqueIdentifier")>  _
    Public Property ABL_ACTIVITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ABL_ACTIVITYID
        End Get
        Set
            If (Me._ABL_ACTIVITYID.Equals(value) = false) Then
                Me._ABL_ACTIVITYID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SCHEDULEDFORID", DbType:="UniqueIdentifier")>  _
    Public Property SCHEDULEDFORID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SCHEDULEDFORID
        End Get
        Set
            If (Me._SCHEDULEDFORID.Equals(value) = false) Then
                Me._SCHEDULEDFORID = value
            End If
        End Set
    End Property
End Class

Public Class FNR_ACCESSORResult
    
    Private _ACCESSORID As System.Nullable(Of System.Guid)
    
    Private _CREATE_DATE As System.Nullable(Of Date)
    
    Private _CREATEUSERID As System.Nullable(Of System.Guid)
    
    Private _EDIT_DATE As System.Nullable(Of Date)
    
    Private _EDITUSERID As System.Nullable(Of System.Guid)
    
    Private _NAME As String
    
    Private _STATUSNUM As System.Nullable(Of Byte)
    
    Private _TYPENUM As System.Nullable(Of Byte)
    
    Public Sub New()
        MyBase.New
    End Sub
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(128)")>  _
    Public Property NAME() As String
        Get
            Return Me._NAME
        End Get
        Set
            If (String.Equals(Me._NAME, value) = false) Then
                Me._NAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUSNUM", DbType:="TinyInt")>  _
    Public Property STATUSNUM() As System.Nullable(Of Byte)
        Get
            Return Me._STATUSNUM
        End Get
        Set
            If (Me._STATUSNUM.Equals(value) = false) Then
                Me._STATUSNUM = value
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

Public Class FNR_ACCESSOR_ACTIVITYResult
    
    Private _ACCESSOR_ACTIVITYID As System.Nullable(Of System.Guid)
    
    Private _ACCESSOR_ACTIVITY_ACTIVITYID As System.Nullable(Of System.Guid)
    
    Private _ACCESSORID As System.Nullable(Of System.Guid)
    
    Private _ACTIVITYPRIORITYID As System.Nullable(Of Byte)
    
    Private _ALARMCLEARED_DATES As String
    
    Private _BANNER_COLOR As System.Nullable(Of Integer)
    
    Private _CLEARED_DATES As String
    
    Private _IS_ACKNOWLEDGED As System.Nullable(Of Boolean)
    
    Private _IS_ALARMED As System.Nullable(Of Boolean)
    
    Private _IS_ALL_DAY_BANNER As System.Nullable(Of Boolean)
    
    Private _IS_BASE_RECORD As System.Nullable(Of Boolean)
    
    Private _LEAD_MINUTES As System.Nullable(Of Integer)
    
    Private _STATUSEXCEPTION_DATES As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSOR_ACTIVITYID", DbType:="UniqueIdentifier")>  _
    Public Property ACCESSOR_ACTIVITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACCESSOR_ACTIVITYID
        End Get
        Set
            If (Me._ACCESSOR_ACTIVITYID.Equals(value) = false) Then
                Me._ACCESSOR_ACTIVITYID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSOR_ACTIVITY_ACTIVITYID", DbType:="UniqueIdentifier")>  _
    Public Property ACCESSOR_ACTIVITY_ACTIVITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACCESSOR_ACTIVITY_ACTIVITYID
        End Get
        Set
            If (Me._ACCESSOR_ACTIVITY_ACTIVITYID.Equals(value) = false) Then
                Me._ACCESSOR_ACTIVITY_ACTIVITYID = value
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYPRIORITYID", DbType:="TinyInt")>  _
    Public Property ACTIVITYPRIORITYID() As System.Nullable(Of Byte)
        Get
            Return Me._ACTIVITYPRIORITYID
        End Get
        Set
            If (Me._ACTIVITYPRIORITYID.Equals(value) = false) Then
                Me._ACTIVITYPRIORITYID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ALARMCLEARED_DATES", DbType:="NVarChar(MAX)")>  _
    Public Property ALARMCLEARED_DATES() As String
        Get
            Return Me._ALARMCLEARED_DATES
        End Get
        Set
            If (String.Equals(Me._ALARMCLEARED_DATES, value) = false) Then
                Me._ALARMCLEARED_DATES = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BANNER_COLOR", DbType:="Int")>  _
    Public Property BANNER_COLOR() As System.Nullable(Of Integer)
        Get
            Return Me._BANNER_COLOR
        End Get
        Set
            If (Me._BANNER_COLOR.Equals(value) = false) Then
                Me._BANNER_COLOR = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CLEARED_DATES", DbType:="NVarChar(MAX)")>  _
    Public Property CLEARED_DATES() As String
        Get
            Return Me._CLEARED_DATES
        End Get
        Set
            If (String.Equals(Me._CLEARED_DATES, value) = false) Then
                Me._CLEARED_DATES = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_ACKNOWLEDGED", DbType:="Bit")>  _
    Public Property IS_ACKNOWLEDGED() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_ACKNOWLEDGED
        End Get
        Set
            If (Me._IS_ACKNOWLEDGED.Equals(value) = false) Then
                Me._IS_ACKNOWLEDGED = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_ALARMED", DbType:="Bit")>  _
    Public Property IS_ALARMED() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_ALARMED
        End Get
        Set
            If (Me._IS_ALARMED.Equals(value) = false) Then
                Me._IS_ALARMED = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_ALL_DAY_BANNER", DbType:="Bit")>  _
    Public Property IS_ALL_DAY_BANNER() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_ALL_DAY_BANNER
        End Get
        Set
            If (Me._IS_ALL_DAY_BANNER.Equals(value) = false) Then
                Me._IS_ALL_DAY_BANNER = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_BASE_RECORD", DbType:="Bit")>  _
    Public Property IS_BASE_RECORD() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_BASE_RECORD
        End Get
        Set
            If (Me._IS_BASE_RECORD.Equals(value) = false) Then
                Me._IS_BASE_RECORD = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LEAD_MINUTES", DbType:="Int")>  _
    Public Property LEAD_MINUTES() As System.Nullable(Of Integer)
        Get
            Return Me._LEAD_MINUTES
        End Get
        Set
            If (Me._LEAD_MINUTES.Equals(value) = false) Then
                Me._LEAD_MINUTES = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUSEXCEPTION_DATES", DbType:="NVarChar(MAX)")>  _
    Public Property STATUSEXCEPTION_DATES() As String
        Get
            Return Me._STATUSEXCEPTION_DATES
        End Get
        Set
            If (String.Equals(Me._STATUSEXCEPTION_DATES, value) = false) Then
                Me._STATUSEXCEPTION_DATES = value
            End If
        End Set
    End Property
End Class

Public Class FNR_ACCESSOR_ACTIVITY_CLEAREDResult
    
    Private _ACCESSOR_ACTIVITY_CLEAREDID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSOR_ACTIVITY_CLEAREDID", DbType:="UniqueIdentifier")>  _
    Public Property ACCESSOR_ACTIVITY_CLEAREDID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACCESSOR_ACTIVITY_CLEAREDID
        End Get
        Set
            If (Me._ACCESSOR_ACTIVITY_CLEAREDID.Equals(value) = false) Then
                Me._ACCESSOR_ACTIVITY_CLEAREDID = value
            End If
        End Set
    End Property
End Class

Public Class FNR_ACCESSOR_DELEGATEResult
    
    Private _ACCESSORID As System.Nullable(Of System.Guid)
    
    Private _GRANTTOACCESSORID As System.Nullable(Of System.Guid)
    
    Private _CREATE_DATE As System.Nullable(Of Date)
    
    Private _CREATEUSERID As System.Nullable(Of System.Guid)
    
    Private _EDIT_DATE As System.Nullable(Of Date)
    
    Private _EDITUSERID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GRANTTOACCESSORID", DbType:="UniqueIdentifier")>  _
    Public Property GRANTTOACCESSORID() As System.Nullable(Of System.Guid)
        Get
            Return Me._GRANTTOACCESSORID
        End Get
        Set
            If (Me._GRANTTOACCESSORID.Equals(value) = false) Then
                Me._GRANTTOACCESSORID = value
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
End Class

Public Class FNR_ACCESSOR_PREFERENCEResult
    
    Private _ACCESSORID As System.Nullable(Of System.Guid)
    
    Private _PREFERENCEID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PREFERENCEID", DbType:="UniqueIdentifier")>  _
    Public Property PREFERENCEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._PREFERENCEID
        End Get
        Set
            If (Me._PREFERENCEID.Equals(value) = false) Then
                Me._PREFERENCEID = value
            End If
        End Set
    End Property
End Class
