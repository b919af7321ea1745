Option Strict On
Option Explicit On

Partial Public Class ACT2012Demo
    Inherits System.Data.Linq.DataContext
	
	Public ReadOnly Property TBL_ALARMSNOOZE() As System.Data.Linq.Table(Of TBL_ALARMSNOOZE)
		Get
			Return Me.GetTable(Of TBL_ALARMSNOOZE)
		End Get
    End Property
	
	Public ReadOnly Property TBL_ATTACHMENT() As System.Data.Linq.Table(Of TBL_ATTACHMENT)
		Get
			Return Me.GetTable(Of TBL_ATTACHMENT)
		End Get
    End Property
	
	Public ReadOnly Property TBL_COMPANY() As System.Data.Linq.Table(Of TBL_COMPANY)
		Get
			Return Me.GetTable(Of TBL_COMPANY)
		End Get
    End Property
	
	Public ReadOnly Property TBL_COMPANY_ACL() As System.Data.Linq.Table(Of TBL_COMPANY_ACL)
		Get
			Return Me.GetTable(Of TBL_COMPANY_ACL)
		End Get
    End Property
	
	Public ReadOnly Property TBL_COMPANY_ACTIVITY() As System.Data.Linq.Table(Of TBL_COMPANY_ACTIVITY)
		Get
			Return Me.GetTable(Of TBL_COMPANY_ACTIVITY)
		End Get
    End Property
	
	Public ReadOnly Property TBL_COMPANY_CONTACT() As System.Data.Linq.Table(Of TBL_COMPANY_CONTACT)
		Get
			Return Me.GetTable(Of TBL_COMPANY_CONTACT)
		End Get
    End Property
	
	Public ReadOnly Property TBL_COMPANY_HISTORY() As System.Data.Linq.Table(Of TBL_COMPANY_HISTORY)
		Get
			Return Me.GetTable(Of TBL_COMPANY_HISTORY)
		End Get
    End Property
	
	Public ReadOnly Property TBL_COMPANY_NOTE() As System.Data.Linq.Table(Of TBL_COMPANY_NOTE)
		Get
			Return Me.GetTable(Of TBL_COMPANY_NOTE)
		End Get
    End Property
	
	Public ReadOnly Property TBL_COMPANY_OPPORTUNITY() As System.Data.Linq.Table(Of TBL_COMPANY_OPPORTUNITY)
		Get
			Return Me.GetTable(Of TBL_COMPANY_OPPORTUNITY)
		End Get
    End Property
	
	Public ReadOnly Property TBL_COMPANYCONTACT_MAP() As System.Data.Linq.Table(Of TBL_COMPANYCONTACT_MAP)
		Get
			Return Me.GetTable(Of TBL_COMPANYCONTACT_MAP)
		End Get
    End Property
	
	Public ReadOnly Property TBL_COMPANYQUERY() As System.Data.Linq.Table(Of TBL_COMPANYQUERY)
		Get
			Return Me.GetTable(Of TBL_COMPANYQUERY)
		End Get
    End Property
	
	Public ReadOnly Property TBL_CONTACT() As System.Data.Linq.Table(Of TBL_CONTACT)
		Get
			Return Me.GetTable(Of TBL_CONTACT)
		End Get
    End Property
	
	Public ReadOnly Property TBL_CONTACT_ACL() As System.Data.Linq.Table(Of TBL_CONTACT_ACL)
		Get
			Return Me.GetTable(Of TBL_CONTACT_ACL)
		End Get
    End Property
	
	Public ReadOnly Property TBL_CONTACT_ACTIVITY() As System.Data.Linq.Table(Of TBL_CONTACT_ACTIVITY)
		Get
			Return Me.GetTable(Of TBL_CONTACT_ACTIVITY)
		End Get
    End Property
	
	Public ReadOnly Property TBL_CONTACT_CONTACT() As System.Data.Linq.Table(Of TBL_CONTACT_CONTACT)
		Get
			Return Me.GetTable(Of TBL_CONTACT_CONTACT)
		End Get
    End Property
	
	Public ReadOnly Property TBL_CONTACT_HISTORY() As System.Data.Linq.Table(Of TBL_CONTACT_HISTORY)
		Get
			Return Me.GetTable(Of TBL_CONTACT_HISTORY)
		End Get
    End Property
	
	Public ReadOnly Property TBL_CONTACT_NOTE() As System.Data.Linq.Table(Of TBL_CONTACT_NOTE)
		Get
			Return Me.GetTable(Of TBL_CONTACT_NOTE)
		End Get
    End Property
	
	Public ReadOnly Property TBL_CONTACT_OPPORTUNITY() As System.Data.Linq.Table(Of TBL_CONTACT_OPPORTUNITY)
		Get
			Return Me.GetTable(Of TBL_CONTACT_OPPORTUNITY)
		End Get
    End Property
	
	Public ReadOnly Property TBL_CONTACT_SOURCE() As System.Data.Linq.Table(Of TBL_CONTACT_SOURCE)
		Get
			Return Me.GetTable(Of TBL_CONTACT_SOURCE)
		End Get
    End Property
	
	Public ReadOnly Property TBL_COUNTRY() As System.Data.Linq.Table(Of TBL_COUNTRY)
		Get
			Return Me.GetTable(Of TBL_COUNTRY)
		End Get
    End Property
	
	Public ReadOnly Property TBL_EMAIL() As System.Data.Linq.Table(Of TBL_EMAIL)
		Get
			Return Me.GetTable(Of TBL_EMAIL)
		End Get
    End Property
	
	Public ReadOnly Property TBL_EVENTLOGTYPE() As System.Data.Linq.Table(Of TBL_EVENTLOGTYPE)
		Get
			Return Me.GetTable(Of TBL_EVENTLOGTYPE)
		End Get
    End Property
	
	Public ReadOnly Property TBL_EXTERNALMAP_SOURCE() As System.Data.Linq.Table(Of TBL_EXTERNALMAP_SOURCE)
		Get
			Return Me.GetTable(Of TBL_EXTERNALMAP_SOURCE)
		End Get
    End Property
	
	Public ReadOnly Property TBL_FEATURESET() As System.Data.Linq.Table(Of TBL_FEATURESET)
		Get
			Return Me.GetTable(Of TBL_FEATURESET)
		End Get
    End Property
	
	Public ReadOnly Property TBL_FOLDER() As System.Data.Linq.Table(Of TBL_FOLDER)
		Get
			Return Me.GetTable(Of TBL_FOLDER)
		End Get
    End Property
	
	Public ReadOnly Property TBL_GROUP() As System.Data.Linq.Table(Of TBL_GROUP)
		Get
			Return Me.GetTable(Of TBL_GROUP)
		End Get
    End Property
	
	Public ReadOnly Property TBL_GROUP_ACL() As System.Data.Linq.Table(Of TBL_GROUP_ACL)
		Get
			Return Me.GetTable(Of TBL_GROUP_ACL)
		End Get
    End Property
	
	Public ReadOnly Property TBL_GROUP_ACTIVITY() As System.Data.Linq.Table(Of TBL_GROUP_ACTIVITY)
		Get
			Return Me.GetTable(Of TBL_GROUP_ACTIVITY)
		End Get
    End Property
	
	Public ReadOnly Property TBL_GROUP_CONTACT() As System.Data.Linq.Table(Of TBL_GROUP_CONTACT)
		Get
			Return Me.GetTable(Of TBL_GROUP_CONTACT)
		End Get
    End Property
	
	Public ReadOnly Property TBL_GROUP_HISTORY() As System.Data.Linq.Table(Of TBL_GROUP_HISTORY)
		Get
			Return Me.GetTable(Of TBL_GROUP_HISTORY)
		End Get
    End Property
	
	Public ReadOnly Property TBL_GROUP_NOTE() As System.Data.Linq.Table(Of TBL_GROUP_NOTE)
		Get
			Return Me.GetTable(Of TBL_GROUP_NOTE)
		End Get
    End Property
	
	Public ReadOnly Property TBL_GROUP_OPPORTUNITY() As System.Data.Linq.Table(Of TBL_GROUP_OPPORTUNITY)
		Get
			Return Me.GetTable(Of TBL_GROUP_OPPORTUNITY)
		End Get
    End Property
	
	Public ReadOnly Property TBL_GROUPQUERY() As System.Data.Linq.Table(Of TBL_GROUPQUERY)
		Get
			Return Me.GetTable(Of TBL_GROUPQUERY)
		End Get
    End Property
	
	Public ReadOnly Property TBL_HISTORY() As System.Data.Linq.Table(Of TBL_HISTORY)
		Get
			Return Me.GetTable(Of TBL_HISTORY)
		End Get
    End Property
	
	Public ReadOnly Property TBL_HISTORYTYPE() As System.Data.Linq.Table(Of TBL_HISTORYTYPE)
		Get
			Return Me.GetTable(Of TBL_HISTORYTYPE)
		End Get
    End Property
	
	Public ReadOnly Property TBL_HISTORYTYPE_GROUP() As System.Data.Linq.Table(Of TBL_HISTORYTYPE_GROUP)
		Get
			Return Me.GetTable(Of TBL_HISTORYTYPE_GROUP)
		End Get
    End Property
	
	Public ReadOnly Property TBL_HISTORYTYPE_SUPERGROUP() As System.Data.Linq.Table(Of TBL_HISTORYTYPE_SUPERGROUP)
		Get
			Return Me.GetTable(Of TBL_HISTORYTYPE_SUPERGROUP)
		End Get
    End Property
	
	Public ReadOnly Property TBL_IMPORT_HISTORY() As System.Data.Linq.Table(Of TBL_IMPORT_HISTORY)
		Get
			Return Me.GetTable(Of TBL_IMPORT_HISTORY)
		End Get
    End Property
	
	Public ReadOnly Property TBL_IMPORT_HISTORYITEM() As System.Data.Linq.Table(Of TBL_IMPORT_HISTORYITEM)
		Get
			Return Me.GetTable(Of TBL_IMPORT_HISTORYITEM)
		End Get
    End Property
	
	Public ReadOnly Property TBL_LOGONHISTORY() As System.Data.Linq.Table(Of TBL_LOGONHISTORY)
		Get
			Return Me.GetTable(Of TBL_LOGONHISTORY)
		End Get
    End Property
	
	Public ReadOnly Property TBL_NOTE() As System.Data.Linq.Table(Of TBL_NOTE)
		Get
			Return Me.GetTable(Of TBL_NOTE)
		End Get
    End Property
	
	Public ReadOnly Property TBL_NOTETYPE() As System.Data.Linq.Table(Of TBL_NOTETYPE)
		Get
			Return Me.GetTable(Of TBL_NOTETYPE)
		End Get
    End Property
	
	Public ReadOnly Property TBL_OPPORTUNITY() As System.Data.Linq.Table(Of TBL_OPPORTUNITY)
		Get
			Return Me.GetTable(Of TBL_OPPORTUNITY)
		End Get
    End Property
	
	Public ReadOnly Property TBL_OPPORTUNITY_ACL() As System.Data.Linq.Table(Of TBL_OPPORTUNITY_ACL)
		Get
			Return Me.GetTable(Of TBL_OPPORTUNITY_ACL)
		End Get
    End Property
	
	Public ReadOnly Property TBL_OPPORTUNITY_ACTIVITY() As System.Data.Linq.Table(Of TBL_OPPORTUNITY_ACTIVITY)
		Get
			Return Me.GetTable(Of TBL_OPPORTUNITY_ACTIVITY)
		End Get
    End Property
	
	Public ReadOnly Property TBL_OPPORTUNITY_HISTORY() As System.Data.Linq.Table(Of TBL_OPPORTUNITY_HISTORY)
		Get
			Return Me.GetTable(Of TBL_OPPORTUNITY_HISTORY)
		End Get
    End Property
	
	Public ReadOnly Property TBL_OPPORTUNITY_NOTE() As System.Data.Linq.Table(Of TBL_OPPORTUNITY_NOTE)
		Get
			Return Me.GetTable(Of TBL_OPPORTUNITY_NOTE)
		End Get
    End Property
	
	Public ReadOnly Property TBL_OPPORTUNITY_PRODUCTSERVICE() As System.Data.Linq.Table(Of TBL_OPPORTUNITY_PRODUCTSERVICE)
		Get
			Return Me.GetTable(Of TBL_OPPORTUNITY_PRODUCTSERVICE)
		End Get
    End Property
	
	Public ReadOnly Property TBL_PASSWORDHISTORY() As System.Data.Linq.Table(Of TBL_PASSWORDHISTORY)
		Get
			Return Me.GetTable(Of TBL_PASSWORDHISTORY)
		End Get
    End Property
	
	Public ReadOnly Property TBL_PERMISSION() As System.Data.Linq.Table(Of TBL_PERMISSION)
		Get
			Return Me.GetTable(Of TBL_PERMISSION)
		End Get
    End Property
	
	Public ReadOnly Property TBL_PERMISSION_DEPEND() As System.Data.Linq.Table(Of TBL_PERMISSION_DEPEND)
		Get
			Return Me.GetTable(Of TBL_PERMISSION_DEPEND)
		End Get
    End Property
	
	Public ReadOnly Property TBL_PHONE() As System.Data.Linq.Table(Of TBL_PHONE)
		Get
			Return Me.GetTable(Of TBL_PHONE)
		End Get
    End Property
	
	Public ReadOnly Property TBL_PHONEMASK() As System.Data.Linq.Table(Of TBL_PHONEMASK)
		Get
			Return Me.GetTable(Of TBL_PHONEMASK)
		End Get
    End Property
	
	Public ReadOnly Property TBL_PICKLIST() As System.Data.Linq.Table(Of TBL_PICKLIST)
		Get
			Return Me.GetTable(Of TBL_PICKLIST)
		End Get
    End Property
	
	Public ReadOnly Property TBL_PICKLIST_SYSCOLUMN() As System.Data.Linq.Table(Of TBL_PICKLIST_SYSCOLUMN)
		Get
			Return Me.GetTable(Of TBL_PICKLIST_SYSCOLUMN)
		End Get
    End Property
	
	Public ReadOnly Property TBL_PICKLISTITEM() As System.Data.Linq.Table(Of TBL_PICKLISTITEM)
		Get
			Return Me.GetTable(Of TBL_PICKLISTITEM)
		End Get
    End Property
	
	Public ReadOnly Property TBL_PREFERENCE() As System.Data.Linq.Table(Of TBL_PREFERENCE)
		Get
			Return Me.GetTable(Of TBL_PREFERENCE)
		End Get
    End Property
	
	Public ReadOnly Property TBL_PROCESS() As System.Data.Linq.Table(Of TBL_PROCESS)
		Get
			Return Me.GetTable(Of TBL_PROCESS)
		End Get
    End Property
	
	Public ReadOnly Property TBL_PRODUCT() As System.Data.Linq.Table(Of TBL_PRODUCT)
		Get
			Return Me.GetTable(Of TBL_PRODUCT)
		End Get
    End Property
	
	Public ReadOnly Property TBL_PRODUCTSERVICE() As System.Data.Linq.Table(Of TBL_PRODUCTSERVICE)
		Get
			Return Me.GetTable(Of TBL_PRODUCTSERVICE)
		End Get
    End Property
	
	Public ReadOnly Property TBL_RESOURCE() As System.Data.Linq.Table(Of TBL_RESOURCE)
		Get
			Return Me.GetTable(Of TBL_RESOURCE)
		End Get
    End Property
	
	Public ReadOnly Property TBL_ROLE() As System.Data.Linq.Table(Of TBL_ROLE)
		Get
			Return Me.GetTable(Of TBL_ROLE)
		End Get
    End Property
	
	Public ReadOnly Property TBL_ROLE_PERMISSION() As System.Data.Linq.Table(Of TBL_ROLE_PERMISSION)
		Get
			Return Me.GetTable(Of TBL_ROLE_PERMISSION)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SECONDARY() As System.Data.Linq.Table(Of TBL_SECONDARY)
		Get
			Return Me.GetTable(Of TBL_SECONDARY)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SERIALNUMBER() As System.Data.Linq.Table(Of TBL_SERIALNUMBER)
		Get
			Return Me.GetTable(Of TBL_SERIALNUMBER)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SETTING() As System.Data.Linq.Table(Of TBL_SETTING)
		Get
			Return Me.GetTable(Of TBL_SETTING)
		End Get
    End Property
	
	Public ReadOnly Property TBL_STAGE() As System.Data.Linq.Table(Of TBL_STAGE)
		Get
			Return Me.GetTable(Of TBL_STAGE)
		End Get
    End Property
	
	Public ReadOnly Property TBL_STAGE_COLOR() As System.Data.Linq.Table(Of TBL_STAGE_COLOR)
		Get
			Return Me.GetTable(Of TBL_STAGE_COLOR)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SYNCCONTACT() As System.Data.Linq.Table(Of TBL_SYNCCONTACT)
		Get
			Return Me.GetTable(Of TBL_SYNCCONTACT)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SYNCCONTACT_ACL() As System.Data.Linq.Table(Of TBL_SYNCCONTACT_ACL)
		Get
			Return Me.GetTable(Of TBL_SYNCCONTACT_ACL)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SYNCDB() As System.Data.Linq.Table(Of TBL_SYNCDB)
		Get
			Return Me.GetTable(Of TBL_SYNCDB)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SYNCDBTYPE() As System.Data.Linq.Table(Of TBL_SYNCDBTYPE)
		Get
			Return Me.GetTable(Of TBL_SYNCDBTYPE)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SYNCEXTENDEDDATA() As System.Data.Linq.Table(Of TBL_SYNCEXTENDEDDATA)
		Get
			Return Me.GetTable(Of TBL_SYNCEXTENDEDDATA)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SYNCEXTENDEDDATA_TYPE() As System.Data.Linq.Table(Of TBL_SYNCEXTENDEDDATA_TYPE)
		Get
			Return Me.GetTable(Of TBL_SYNCEXTENDEDDATA_TYPE)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SYNCSET() As System.Data.Linq.Table(Of TBL_SYNCSET)
		Get
			Return Me.GetTable(Of TBL_SYNCSET)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SYNCSET_ACCESSOR() As System.Data.Linq.Table(Of TBL_SYNCSET_ACCESSOR)
		Get
			Return Me.GetTable(Of TBL_SYNCSET_ACCESSOR)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SYNCSETQUERY() As System.Data.Linq.Table(Of TBL_SYNCSETQUERY)
		Get
			Return Me.GetTable(Of TBL_SYNCSETQUERY)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SYNCSUBSCRIPTION() As System.Data.Linq.Table(Of TBL_SYNCSUBSCRIPTION)
		Get
			Return Me.GetTable(Of TBL_SYNCSUBSCRIPTION)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SYSATTACHMENT() As System.Data.Linq.Table(Of TBL_SYSATTACHMENT)
		Get
			Return Me.GetTable(Of TBL_SYSATTACHMENT)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SYSCALCCOLUMN() As System.Data.Linq.Table(Of TBL_SYSCALCCOLUMN)
		Get
			Return Me.GetTable(Of TBL_SYSCALCCOLUMN)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SYSCOLUMN() As System.Data.Linq.Table(Of TBL_SYSCOLUMN)
		Get
			Return Me.GetTable(Of TBL_SYSCOLUMN)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SYSCOLUMN_ACL() As System.Data.Linq.Table(Of TBL_SYSCOLUMN_ACL)
		Get
			Return Me.GetTable(Of TBL_SYSCOLUMN_ACL)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SYSCONSTANT() As System.Data.Linq.Table(Of TBL_SYSCONSTANT)
		Get
			Return Me.GetTable(Of TBL_SYSCONSTANT)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SYSDATATYPE() As System.Data.Linq.Table(Of TBL_SYSDATATYPE)
		Get
			Return Me.GetTable(Of TBL_SYSDATATYPE)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SYSDOMAIN() As System.Data.Linq.Table(Of TBL_SYSDOMAIN)
		Get
			Return Me.GetTable(Of TBL_SYSDOMAIN)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SYSDOMAIN_SYSOPERATOR() As System.Data.Linq.Table(Of TBL_SYSDOMAIN_SYSOPERATOR)
		Get
			Return Me.GetTable(Of TBL_SYSDOMAIN_SYSOPERATOR)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SYSENTITY() As System.Data.Linq.Table(Of TBL_SYSENTITY)
		Get
			Return Me.GetTable(Of TBL_SYSENTITY)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SYSENTITY_SYSTABLE() As System.Data.Linq.Table(Of TBL_SYSENTITY_SYSTABLE)
		Get
			Return Me.GetTable(Of TBL_SYSENTITY_SYSTABLE)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SYSENTITYRELATION() As System.Data.Linq.Table(Of TBL_SYSENTITYRELATION)
		Get
			Return Me.GetTable(Of TBL_SYSENTITYRELATION)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SYSLOCALCOLUMN() As System.Data.Linq.Table(Of TBL_SYSLOCALCOLUMN)
		Get
			Return Me.GetTable(Of TBL_SYSLOCALCOLUMN)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SYSLOCALMESSAGE() As System.Data.Linq.Table(Of TBL_SYSLOCALMESSAGE)
		Get
			Return Me.GetTable(Of TBL_SYSLOCALMESSAGE)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SYSOPERATOR() As System.Data.Linq.Table(Of TBL_SYSOPERATOR)
		Get
			Return Me.GetTable(Of TBL_SYSOPERATOR)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SYSTABLE() As System.Data.Linq.Table(Of TBL_SYSTABLE)
		Get
			Return Me.GetTable(Of TBL_SYSTABLE)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SYSTABLEDOMAIN() As System.Data.Linq.Table(Of TBL_SYSTABLEDOMAIN)
		Get
			Return Me.GetTable(Of TBL_SYSTABLEDOMAIN)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SYSTABLEKEY() As System.Data.Linq.Table(Of TBL_SYSTABLEKEY)
		Get
			Return Me.GetTable(Of TBL_SYSTABLEKEY)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SYSTABLEKEY_SYSCOLUMN() As System.Data.Linq.Table(Of TBL_SYSTABLEKEY_SYSCOLUMN)
		Get
			Return Me.GetTable(Of TBL_SYSTABLEKEY_SYSCOLUMN)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SYSTABLERELATION() As System.Data.Linq.Table(Of TBL_SYSTABLERELATION)
		Get
			Return Me.GetTable(Of TBL_SYSTABLERELATION)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SYSVALUE() As System.Data.Linq.Table(Of TBL_SYSVALUE)
		Get
			Return Me.GetTable(Of TBL_SYSVALUE)
		End Get
    End Property
	
	Public ReadOnly Property TBL_SYSVALUEUSAGE() As System.Data.Linq.Table(Of TBL_SYSVALUEUSAGE)
		Get
			Return Me.GetTable(Of TBL_SYSVALUEUSAGE)
		End Get
    End Property
	
	Public ReadOnly Property TBL_TEAM() As System.Data.Linq.Table(Of TBL_TEAM)
		Get
			Return Me.GetTable(Of TBL_TEAM)
		End Get
    End Property
	
	Public ReadOnly Property TBL_TEAM_USER() As System.Data.Linq.Table(Of TBL_TEAM_USER)
		Get
			Return Me.GetTable(Of TBL_TEAM_USER)
		End Get
    End Property
	
	Public ReadOnly Property TBL_USER() As System.Data.Linq.Table(Of TBL_USER)
		Get
			Return Me.GetTable(Of TBL_USER)
		End Get
    End Property
	
	Public ReadOnly Property TBL_USER_ACCESSOR_ENUM() As System.Data.Linq.Table(Of TBL_USER_ACCESSOR_ENUM)
		Get
			Return Me.GetTable(Of TBL_USER_ACCESSOR_ENUM)
		End Get
    End Property
	
	Public ReadOnly Property TBL_USER_DEFAULT_ACL() As System.Data.Linq.Table(Of TBL_USER_DEFAULT_ACL)
		Get
			Return Me.GetTable(Of TBL_USER_DEFAULT_ACL)
		End Get
    End Property
	
	Public ReadOnly Property TBL_USER_PERMISSION() As System.Data.Linq.Table(Of TBL_USER_PERMISSION)
		Get
			Return Me.GetTable(Of TBL_USER_PERMISSION)
		End Get
    End Property
	
	Public ReadOnly Property TBL_VIRTUALRECORDTYPE() As System.Data.Linq.Table(Of TBL_VIRTUALRECORDTYPE)
		Get
			Return Me.GetTable(Of TBL_VIRTUALRECORDTYPE)
		End Get
    End Property
	
	Public ReadOnly Property TBL_WORKFLOW_ARCHIVE() As System.Data.Linq.Table(Of TBL_WORKFLOW_ARCHIVE)
		Get
			Return Me.GetTable(Of TBL_WORKFLOW_ARCHIVE)
		End Get
    End Property
	
	Public ReadOnly Property TBL_WORKFLOW_QUEUE() As System.Data.Linq.Table(Of TBL_WORKFLOW_QUEUE)
		Get
			Return Me.GetTable(Of TBL_WORKFLOW_QUEUE)
		End Get
    End Property
	
	Public ReadOnly Property TBL_WORKFLOW_SUBSCRIPTION() As System.Data.Linq.Table(Of TBL_WORKFLOW_SUBSCRIPTION)
		Get
			Return Me.GetTable(Of TBL_WORKFLOW_SUBSCRIPTION)
		End Get
    End Property
	
	Public ReadOnly Property TBL_WORKFLOWDEF() As System.Data.Linq.Table(Of TBL_WORKFLOWDEF)
		Get
			Return Me.GetTable(Of TBL_WORKFLOWDEF)
		End Get
    End Property
	
	Public ReadOnly Property TBL_WORKFLOWDEF_ACL() As System.Data.Linq.Table(Of TBL_WORKFLOWDEF_ACL)
		Get
			Return Me.GetTable(Of TBL_WORKFLOWDEF_ACL)
		End Get
    End Property
	
	Public ReadOnly Property TEAM() As System.Data.Linq.Table(Of TEAM)
		Get
			Return Me.GetTable(Of TEAM)
		End Get
    End Property
	
	Public ReadOnly Property TEAM_USER() As System.Data.Linq.Table(Of TEAM_USER)
		Get
			Return Me.GetTable(Of TEAM_USER)
		End Get
    End Property
	
	Public ReadOnly Property [USER]() As System.Data.Linq.Table(Of [USER])
		Get
			Return Me.GetTable(Of [USER])
		End Get
    End Property
	
	Public ReadOnly Property VRP_COLUMN() As System.Data.Linq.Table(Of VRP_COLUMN)
		Get
			Return Me.GetTable(Of VRP_COLUMN)
		End Get
    End Property
	
	Public ReadOnly Property VRP_COMPANY() As System.Data.Linq.Table(Of VRP_COMPANY)
		Get
			Return Me.GetTable(Of VRP_COMPANY)
		End Get
    End Property
	
	Public ReadOnly Property VRP_COMPANY_HISTORY() As System.Data.Linq.Table(Of VRP_COMPANY_HISTORY)
		Get
			Return Me.GetTable(Of VRP_COMPANY_HISTORY)
		End Get
    End Property
	
	Public ReadOnly Property VRP_COMPANY_NOTE() As System.Data.Linq.Table(Of VRP_COMPANY_NOTE)
		Get
			Return Me.GetTable(Of VRP_COMPANY_NOTE)
		End Get
    End Property
	
	Public ReadOnly Property VRP_COMPANY_OPPORTUNITY() As System.Data.Linq.Table(Of VRP_COMPANY_OPPORTUNITY)
		Get
			Return Me.GetTable(Of VRP_COMPANY_OPPORTUNITY)
		End Get
    End Property
	
	Public ReadOnly Property VRP_CONTACT() As System.Data.Linq.Table(Of VRP_CONTACT)
		Get
			Return Me.GetTable(Of VRP_CONTACT)
		End Get
    End Property
	
	Public ReadOnly Property VRP_CONTACT_CONTACT() As System.Data.Linq.Table(Of VRP_CONTACT_CONTACT)
		Get
			Return Me.GetTable(Of VRP_CONTACT_CONTACT)
		End Get
    End Property
	
	Public ReadOnly Property VRP_CONTACT_HISTORY() As System.Data.Linq.Table(Of VRP_CONTACT_HISTORY)
		Get
			Return Me.GetTable(Of VRP_CONTACT_HISTORY)
		End Get
    End Property
	
	Public ReadOnly Property VRP_CONTACT_NOTE() As System.Data.Linq.Table(Of VRP_CONTACT_NOTE)
		Get
			Return Me.GetTable(Of VRP_CONTACT_NOTE)
		End Get
    End Property
	
	Public ReadOnly Property VRP_CONTACT_OPPORTUNITY() As System.Data.Linq.Table(Of VRP_CONTACT_OPPORTUNITY)
		Get
			Return Me.GetTable(Of VRP_CONTACT_OPPORTUNITY)
		End Get
    End Property
	
	Public ReadOnly Property VRP_GROUP() As System.Data.Linq.Table(Of VRP_GROUP)
		Get
			Return Me.GetTable(Of VRP_GROUP)
		End Get
    End Property
	
	Public ReadOnly Property VRP_GROUP_HISTORY() As System.Data.Linq.Table(Of VRP_GROUP_HISTORY)
		Get
			Return Me.GetTable(Of VRP_GROUP_HISTORY)
		End Get
    End Property
	
	Public ReadOnly Property VRP_GROUP_NOTE() As System.Data.Linq.Table(Of VRP_GROUP_NOTE)
		Get
			Return Me.GetTable(Of VRP_GROUP_NOTE)
		End Get
    End Property
	
	Public ReadOnly Property VRP_GROUP_OPPORTUNITY() As System.Data.Linq.Table(Of VRP_GROUP_OPPORTUNITY)
		Get
			Return Me.GetTable(Of VRP_GROUP_OPPORTUNITY)
		End Get
    End Property
	
	Public ReadOnly Property VRP_LOGONHISTORY() As System.Data.Linq.Table(Of VRP_LOGONHISTORY)
		Get
			Return Me.GetTable(Of VRP_LOGONHISTORY)
		End Get
    End Property
	
	Public ReadOnly Property VRP_MYRECORD() As System.Data.Linq.Table(Of VRP_MYRECORD)
		Get
			Return Me.GetTable(Of VRP_MYRECORD)
		End Get
    End Property
	
	Public ReadOnly Property VRP_OPPORTUNITY() As System.Data.Linq.Table(Of VRP_OPPORTUNITY)
		Get
			Return Me.GetTable(Of VRP_OPPORTUNITY)
		End Get
    End Property
	
	Public ReadOnly Property VRP_OPPORTUNITY_HISTORY() As System.Data.Linq.Table(Of VRP_OPPORTUNITY_HISTORY)
		Get
			Return Me.GetTable(Of VRP_OPPORTUNITY_HISTORY)
		End Get
    End Property
	
	Public ReadOnly Property VRP_OPPORTUNITY_NOTE() As System.Data.Linq.Table(Of VRP_OPPORTUNITY_NOTE)
		Get
			Return Me.GetTable(Of VRP_OPPORTUNITY_NOTE)
		End Get
    End Property
	
	Public ReadOnly Property VRP_OPPORTUNITY_PRODUCTSERVICE() As System.Data.Linq.Table(Of VRP_OPPORTUNITY_PRODUCTSERVICE)
		Get
			Return Me.GetTable(Of VRP_OPPORTUNITY_PRODUCTSERVICE)
		End Get
    End Property
	
	Public ReadOnly Property VRP_PICKLIST() As System.Data.Linq.Table(Of VRP_PICKLIST)
		Get
			Return Me.GetTable(Of VRP_PICKLIST)
		End Get
    End Property
	
	Public ReadOnly Property VRP_PRODUCT() As System.Data.Linq.Table(Of VRP_PRODUCT)
		Get
			Return Me.GetTable(Of VRP_PRODUCT)
		End Get
    End Property
	
	Public ReadOnly Property VRP_RESOURCE() As System.Data.Linq.Table(Of VRP_RESOURCE)
		Get
			Return Me.GetTable(Of VRP_RESOURCE)
		End Get
    End Property
	
	Public ReadOnly Property VRP_SECONDARY_CONTACT() As System.Data.Linq.Table(Of VRP_SECONDARY_CONTACT)
		Get
			Return Me.GetTable(Of VRP_SECONDARY_CONTACT)
		End Get
    End Property
	
	Public ReadOnly Property VRP_SYNCDB() As System.Data.Linq.Table(Of VRP_SYNCDB)
		Get
			Return Me.GetTable(Of VRP_SYNCDB)
		End Get
    End Property
	
	Public ReadOnly Property VRP_SYNCDBMAP_SESSION() As System.Data.Linq.Table(Of VRP_SYNCDBMAP_SESSION)
		Get
			Return Me.GetTable(Of VRP_SYNCDBMAP_SESSION)
		End Get
    End Property
	
	Public ReadOnly Property VRP_SYNCDBMAPINFO() As System.Data.Linq.Table(Of VRP_SYNCDBMAPINFO)
		Get
			Return Me.GetTable(Of VRP_SYNCDBMAPINFO)
		End Get
    End Property
	
	Public ReadOnly Property VRP_SYNCDBMAPINFO_HISTORY() As System.Data.Linq.Table(Of VRP_SYNCDBMAPINFO_HISTORY)
		Get
			Return Me.GetTable(Of VRP_SYNCDBMAPINFO_HISTORY)
		End Get
    End Property
	
	Public ReadOnly Property VRP_SYNCROW_ADD() As System.Data.Linq.Table(Of VRP_SYNCROW_ADD)
		Get
			Return Me.GetTable(Of VRP_SYNCROW_ADD)
		End Get
    End Property
	
	Public ReadOnly Property VRP_SYNCROW_DELETE() As System.Data.Linq.Table(Of VRP_SYNCROW_DELETE)
		Get
			Return Me.GetTable(Of VRP_SYNCROW_DELETE)
		End Get
    End Property
	
	Public ReadOnly Property VRP_SYNCROW_EXCEPTION() As System.Data.Linq.Table(Of VRP_SYNCROW_EXCEPTION)
		Get
			Return Me.GetTable(Of VRP_SYNCROW_EXCEPTION)
		End Get
    End Property
	
	Public ReadOnly Property VRP_SYNCROW_FILE() As System.Data.Linq.Table(Of VRP_SYNCROW_FILE)
		Get
			Return Me.GetTable(Of VRP_SYNCROW_FILE)
		End Get
    End Property
	
	Public ReadOnly Property VRP_SYNCROW_UPDATE() As System.Data.Linq.Table(Of VRP_SYNCROW_UPDATE)
		Get
			Return Me.GetTable(Of VRP_SYNCROW_UPDATE)
		End Get
    End Property
	
	Public ReadOnly Property VRP_SYNCSET() As System.Data.Linq.Table(Of VRP_SYNCSET)
		Get
			Return Me.GetTable(Of VRP_SYNCSET)
		End Get
    End Property
	
	Public ReadOnly Property VRP_SYNCSET_ACCESSOR() As System.Data.Linq.Table(Of VRP_SYNCSET_ACCESSOR)
		Get
			Return Me.GetTable(Of VRP_SYNCSET_ACCESSOR)
		End Get
    End Property
	
	Public ReadOnly Property VRP_SYNCSUBSCRIPTION() As System.Data.Linq.Table(Of VRP_SYNCSUBSCRIPTION)
		Get
			Return Me.GetTable(Of VRP_SYNCSUBSCRIPTION)
		End Get
    End Property
	
	Public ReadOnly Property VRP_TABLE() As System.Data.Linq.Table(Of VRP_TABLE)
		Get
			Return Me.GetTable(Of VRP_TABLE)
		End Get
    End Property
	
	Public ReadOnly Property VRP_TEAM() As System.Data.Linq.Table(Of VRP_TEAM)
		Get
			Return Me.GetTable(Of VRP_TEAM)
		End Get
    End Property
	
	Public ReadOnly Property VRP_TEAM_USER() As System.Data.Linq.Table(Of VRP_TEAM_USER)
		Get
			Return Me.GetTable(Of VRP_TEAM_USER)
		End Get
    End Property
	
	Public ReadOnly Property VRP_USER() As System.Data.Linq.Table(Of VRP_USER)
		Get
			Return Me.GetTable(Of VRP_USER)
		End Get
    End Property
	
	Public ReadOnly Property VWT_COMPANY_ACCESS() As System.Data.Linq.Table(Of VWT_COMPANY_ACCESS)
		Get
			Return Me.GetTable(Of VWT_COMPANY_ACCESS)
		End Get
    End Property
	
	Public ReadOnly Property VWT_COMPANY_BUSINESSLINK() As System.Data.Linq.Table(Of VWT_COMPANY_BUSINESSLINK)
		Get
			Return Me.GetTable(Of VWT_COMPANY_BUSINESSLINK)
		End Get
    End Property
	
	Public ReadOnly Property VWT_CONTACT_ACCESS() As System.Data.Linq.Table(Of VWT_CONTACT_ACCESS)
		Get
			Return Me.GetTable(Of VWT_CONTACT_ACCESS)
		End Get
    End Property
	
	Public ReadOnly Property VWT_CONTACT_BUSINESSLINK() As System.Data.Linq.Table(Of VWT_CONTACT_BUSINESSLINK)
		Get
			Return Me.GetTable(Of VWT_CONTACT_BUSINESSLINK)
		End Get
    End Property
	
	Public ReadOnly Property VWT_GROUP_ACCESS() As System.Data.Linq.Table(Of VWT_GROUP_ACCESS)
		Get
			Return Me.GetTable(Of VWT_GROUP_ACCESS)
		End Get
    End Property
	
	Public ReadOnly Property VWT_OPPORTUNITY_ACCESS() As System.Data.Linq.Table(Of VWT_OPPORTUNITY_ACCESS)
		Get
			Return Me.GetTable(Of VWT_OPPORTUNITY_ACCESS)
		End Get
    End Property
	
	Public ReadOnly Property VWT_OPPORTUNITY_ASSOCIATED_DATA() As System.Data.Linq.Table(Of VWT_OPPORTUNITY_ASSOCIATED_DATA)
		Get
			Return Me.GetTable(Of VWT_OPPORTUNITY_ASSOCIATED_DATA)
		End Get
    End Property
End Class
