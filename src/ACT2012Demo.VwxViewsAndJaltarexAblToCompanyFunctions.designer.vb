Option Strict On
Option Explicit On

Imports System.Reflection

Partial Public Class ACT2012Demo
	Inherits Global.System.Data.Linq.DataContext
	
	Public ReadOnly Property VWT_OPPORTUNITY_STAGE_PROCESS() As Global.System.Data.Linq.Table(Of VWT_OPPORTUNITY_STAGE_PROCESS)
		Get
			Return Me.GetTable(Of VWT_OPPORTUNITY_STAGE_PROCESS)
		End Get
	End Property
	
	Public ReadOnly Property VWT_SECONDARY_CONTACT() As Global.System.Data.Linq.Table(Of VWT_SECONDARY_CONTACT)
		Get
			Return Me.GetTable(Of VWT_SECONDARY_CONTACT)
		End Get
	End Property
	
	Public ReadOnly Property VWT_WORKFLOW_ARCHIVE() As Global.System.Data.Linq.Table(Of VWT_WORKFLOW_ARCHIVE)
		Get
			Return Me.GetTable(Of VWT_WORKFLOW_ARCHIVE)
		End Get
	End Property
	
	Public ReadOnly Property VWT_WORKFLOWDEF_ACCESS() As Global.System.Data.Linq.Table(Of VWT_WORKFLOWDEF_ACCESS)
		Get
			Return Me.GetTable(Of VWT_WORKFLOWDEF_ACCESS)
		End Get
	End Property
	
	Public ReadOnly Property VWX_ACCESSOR() As Global.System.Data.Linq.Table(Of VWX_ACCESSOR)
		Get
			Return Me.GetTable(Of VWX_ACCESSOR)
		End Get
	End Property
	
	Public ReadOnly Property VWX_ADDRESSTYPES() As Global.System.Data.Linq.Table(Of VWX_ADDRESSTYPES)
		Get
			Return Me.GetTable(Of VWX_ADDRESSTYPES)
		End Get
	End Property
	
	Public ReadOnly Property VWX_ATTACHMENT_ASSOCIATIONS() As Global.System.Data.Linq.Table(Of VWX_ATTACHMENT_ASSOCIATIONS)
		Get
			Return Me.GetTable(Of VWX_ATTACHMENT_ASSOCIATIONS)
		End Get
	End Property
	
	Public ReadOnly Property VWX_BACKUPAPPLOCK() As Global.System.Data.Linq.Table(Of VWX_BACKUPAPPLOCK)
		Get
			Return Me.GetTable(Of VWX_BACKUPAPPLOCK)
		End Get
	End Property
	
	Public ReadOnly Property VWX_BI_HistoryView_Full() As Global.System.Data.Linq.Table(Of VWX_BI_HistoryView_Full)
		Get
			Return Me.GetTable(Of VWX_BI_HistoryView_Full)
		End Get
	End Property
	
	Public ReadOnly Property VWX_BI_OpportunityView_Full() As Global.System.Data.Linq.Table(Of VWX_BI_OpportunityView_Full)
		Get
			Return Me.GetTable(Of VWX_BI_OpportunityView_Full)
		End Get
	End Property
	
	Public ReadOnly Property VWX_CALCCOLUMNINFO() As Global.System.Data.Linq.Table(Of VWX_CALCCOLUMNINFO)
		Get
			Return Me.GetTable(Of VWX_CALCCOLUMNINFO)
		End Get
	End Property
	
	Public ReadOnly Property VWX_COLUMNINFO() As Global.System.Data.Linq.Table(Of VWX_COLUMNINFO)
		Get
			Return Me.GetTable(Of VWX_COLUMNINFO)
		End Get
	End Property
	
	Public ReadOnly Property VWX_COMPANY_ALPHAHIERSORT() As Global.System.Data.Linq.Table(Of VWX_COMPANY_ALPHAHIERSORT)
		Get
			Return Me.GetTable(Of VWX_COMPANY_ALPHAHIERSORT)
		End Get
	End Property
	
	Public ReadOnly Property VWX_COMPANY_USER_ENUM() As Global.System.Data.Linq.Table(Of VWX_COMPANY_USER_ENUM)
		Get
			Return Me.GetTable(Of VWX_COMPANY_USER_ENUM)
		End Get
	End Property
	
	Public ReadOnly Property VWX_COMPANYCONTACT_MAP() As Global.System.Data.Linq.Table(Of VWX_COMPANYCONTACT_MAP)
		Get
			Return Me.GetTable(Of VWX_COMPANYCONTACT_MAP)
		End Get
	End Property
	
	Public ReadOnly Property VWX_CONTACT_USER_ENUM() As Global.System.Data.Linq.Table(Of VWX_CONTACT_USER_ENUM)
		Get
			Return Me.GetTable(Of VWX_CONTACT_USER_ENUM)
		End Get
	End Property
	
	Public ReadOnly Property VWX_DBLOCKINFO() As Global.System.Data.Linq.Table(Of VWX_DBLOCKINFO)
		Get
			Return Me.GetTable(Of VWX_DBLOCKINFO)
		End Get
	End Property
	
	Public ReadOnly Property VWX_DELEGATETO() As Global.System.Data.Linq.Table(Of VWX_DELEGATETO)
		Get
			Return Me.GetTable(Of VWX_DELEGATETO)
		End Get
	End Property
	
	Public ReadOnly Property VWX_DOMAINOPERATORS() As Global.System.Data.Linq.Table(Of VWX_DOMAINOPERATORS)
		Get
			Return Me.GetTable(Of VWX_DOMAINOPERATORS)
		End Get
	End Property
	
	Public ReadOnly Property VWX_DOMAINOPERATORVALUES() As Global.System.Data.Linq.Table(Of VWX_DOMAINOPERATORVALUES)
		Get
			Return Me.GetTable(Of VWX_DOMAINOPERATORVALUES)
		End Get
	End Property
	
	Public ReadOnly Property VWX_EMAILTYPES() As Global.System.Data.Linq.Table(Of VWX_EMAILTYPES)
		Get
			Return Me.GetTable(Of VWX_EMAILTYPES)
		End Get
	End Property
	
	Public ReadOnly Property VWX_ENTITY_TABLE_PAGESIZE() As Global.System.Data.Linq.Table(Of VWX_ENTITY_TABLE_PAGESIZE)
		Get
			Return Me.GetTable(Of VWX_ENTITY_TABLE_PAGESIZE)
		End Get
	End Property
	
	Public ReadOnly Property VWX_ENTITYINFO() As Global.System.Data.Linq.Table(Of VWX_ENTITYINFO)
		Get
			Return Me.GetTable(Of VWX_ENTITYINFO)
		End Get
	End Property
	
	Public ReadOnly Property VWX_ENTITYRELATIONINFO() As Global.System.Data.Linq.Table(Of VWX_ENTITYRELATIONINFO)
		Get
			Return Me.GetTable(Of VWX_ENTITYRELATIONINFO)
		End Get
	End Property
	
	Public ReadOnly Property VWX_ENTITYTABLEINFO() As Global.System.Data.Linq.Table(Of VWX_ENTITYTABLEINFO)
		Get
			Return Me.GetTable(Of VWX_ENTITYTABLEINFO)
		End Get
	End Property
	
	Public ReadOnly Property VWX_EVENTLOGINFO() As Global.System.Data.Linq.Table(Of VWX_EVENTLOGINFO)
		Get
			Return Me.GetTable(Of VWX_EVENTLOGINFO)
		End Get
	End Property
	
	Public ReadOnly Property VWX_GROUP_ALPHAHIERSORT() As Global.System.Data.Linq.Table(Of VWX_GROUP_ALPHAHIERSORT)
		Get
			Return Me.GetTable(Of VWX_GROUP_ALPHAHIERSORT)
		End Get
	End Property
	
	Public ReadOnly Property VWX_GROUP_USER_ENUM() As Global.System.Data.Linq.Table(Of VWX_GROUP_USER_ENUM)
		Get
			Return Me.GetTable(Of VWX_GROUP_USER_ENUM)
		End Get
	End Property
	
	Public ReadOnly Property VWX_MYDELEGATES() As Global.System.Data.Linq.Table(Of VWX_MYDELEGATES)
		Get
			Return Me.GetTable(Of VWX_MYDELEGATES)
		End Get
	End Property
	
	Public ReadOnly Property VWX_OLEDBVIEW_COLUMNINFO() As Global.System.Data.Linq.Table(Of VWX_OLEDBVIEW_COLUMNINFO)
		Get
			Return Me.GetTable(Of VWX_OLEDBVIEW_COLUMNINFO)
		End Get
	End Property
	
	Public ReadOnly Property VWX_OPPORTUNITY_USER_ENUM() As Global.System.Data.Linq.Table(Of VWX_OPPORTUNITY_USER_ENUM)
		Get
			Return Me.GetTable(Of VWX_OPPORTUNITY_USER_ENUM)
		End Get
	End Property
	
	Public ReadOnly Property VWX_PERMISSIONINFO() As Global.System.Data.Linq.Table(Of VWX_PERMISSIONINFO)
		Get
			Return Me.GetTable(Of VWX_PERMISSIONINFO)
		End Get
	End Property
	
	Public ReadOnly Property VWX_PHONETYPES() As Global.System.Data.Linq.Table(Of VWX_PHONETYPES)
		Get
			Return Me.GetTable(Of VWX_PHONETYPES)
		End Get
	End Property
	
	Public ReadOnly Property VWX_PICKLISTINFO() As Global.System.Data.Linq.Table(Of VWX_PICKLISTINFO)
		Get
			Return Me.GetTable(Of VWX_PICKLISTINFO)
		End Get
	End Property
	
	Public ReadOnly Property VWX_RESOURCE() As Global.System.Data.Linq.Table(Of VWX_RESOURCE)
		Get
			Return Me.GetTable(Of VWX_RESOURCE)
		End Get
	End Property
	
	Public ReadOnly Property VWX_ROLE_PERMISSION_MATRIX() As Global.System.Data.Linq.Table(Of VWX_ROLE_PERMISSION_MATRIX)
		Get
			Return Me.GetTable(Of VWX_ROLE_PERMISSION_MATRIX)
		End Get
	End Property
	
	Public ReadOnly Property VWX_ROLEINFO() As Global.System.Data.Linq.Table(Of VWX_ROLEINFO)
		Get
			Return Me.GetTable(Of VWX_ROLEINFO)
		End Get
	End Property
	
	Public ReadOnly Property VWX_SYNC_COLUMNS() As Global.System.Data.Linq.Table(Of VWX_SYNC_COLUMNS)
		Get
			Return Me.GetTable(Of VWX_SYNC_COLUMNS)
		End Get
	End Property
	
	Public ReadOnly Property VWX_SYNC_SYNCSETACCESSORS() As Global.System.Data.Linq.Table(Of VWX_SYNC_SYNCSETACCESSORS)
		Get
			Return Me.GetTable(Of VWX_SYNC_SYNCSETACCESSORS)
		End Get
	End Property
	
	Public ReadOnly Property VWX_SYNC_TABLES() As Global.System.Data.Linq.Table(Of VWX_SYNC_TABLES)
		Get
			Return Me.GetTable(Of VWX_SYNC_TABLES)
		End Get
	End Property
	
	Public ReadOnly Property VWX_SYNCAPPLOCK() As Global.System.Data.Linq.Table(Of VWX_SYNCAPPLOCK)
		Get
			Return Me.GetTable(Of VWX_SYNCAPPLOCK)
		End Get
	End Property
	
	Public ReadOnly Property VWX_SYNCDB() As Global.System.Data.Linq.Table(Of VWX_SYNCDB)
		Get
			Return Me.GetTable(Of VWX_SYNCDB)
		End Get
	End Property
	
	Public ReadOnly Property VWX_SYNCDB_DEVICETABLE() As Global.System.Data.Linq.Table(Of VWX_SYNCDB_DEVICETABLE)
		Get
			Return Me.GetTable(Of VWX_SYNCDB_DEVICETABLE)
		End Get
	End Property
	
	Public ReadOnly Property VWX_SYNCDBMAPINFO_ALL() As Global.System.Data.Linq.Table(Of VWX_SYNCDBMAPINFO_ALL)
		Get
			Return Me.GetTable(Of VWX_SYNCDBMAPINFO_ALL)
		End Get
	End Property
	
	Public ReadOnly Property VWX_SYNCROW_ADD() As Global.System.Data.Linq.Table(Of VWX_SYNCROW_ADD)
		Get
			Return Me.GetTable(Of VWX_SYNCROW_ADD)
		End Get
	End Property
	
	Public ReadOnly Property VWX_SYNCROW_DELETE() As Global.System.Data.Linq.Table(Of VWX_SYNCROW_DELETE)
		Get
			Return Me.GetTable(Of VWX_SYNCROW_DELETE)
		End Get
	End Property
	
	Public ReadOnly Property VWX_SYNCROW_EXCEPTION() As Global.System.Data.Linq.Table(Of VWX_SYNCROW_EXCEPTION)
		Get
			Return Me.GetTable(Of VWX_SYNCROW_EXCEPTION)
		End Get
	End Property
	
	Public ReadOnly Property VWX_SYNCROW_FILE() As Global.System.Data.Linq.Table(Of VWX_SYNCROW_FILE)
		Get
			Return Me.GetTable(Of VWX_SYNCROW_FILE)
		End Get
	End Property
	
	Public ReadOnly Property VWX_SYNCROW_UPDATE() As Global.System.Data.Linq.Table(Of VWX_SYNCROW_UPDATE)
		Get
			Return Me.GetTable(Of VWX_SYNCROW_UPDATE)
		End Get
	End Property
	
	Public ReadOnly Property VWX_TABLEKEYINFO() As Global.System.Data.Linq.Table(Of VWX_TABLEKEYINFO)
		Get
			Return Me.GetTable(Of VWX_TABLEKEYINFO)
		End Get
	End Property
	
	Public ReadOnly Property VWX_TABLEPAGESIZE() As Global.System.Data.Linq.Table(Of VWX_TABLEPAGESIZE)
		Get
			Return Me.GetTable(Of VWX_TABLEPAGESIZE)
		End Get
	End Property
	
	Public ReadOnly Property VWX_TEAM() As Global.System.Data.Linq.Table(Of VWX_TEAM)
		Get
			Return Me.GetTable(Of VWX_TEAM)
		End Get
	End Property
	
	Public ReadOnly Property VWX_USER() As Global.System.Data.Linq.Table(Of VWX_USER)
		Get
			Return Me.GetTable(Of VWX_USER)
		End Get
	End Property
	
	Public ReadOnly Property VWX_USERPERMISSION() As Global.System.Data.Linq.Table(Of VWX_USERPERMISSION)
		Get
			Return Me.GetTable(Of VWX_USERPERMISSION)
		End Get
	End Property
	
	Public ReadOnly Property VWX_WORKFLOWDEF_USER_ENUM() As Global.System.Data.Linq.Table(Of VWX_WORKFLOWDEF_USER_ENUM)
		Get
			Return Me.GetTable(Of VWX_WORKFLOWDEF_USER_ENUM)
		End Get
	End Property
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_ABL_ACTIVITY",IsComposable:=true)>  _
	Public Function JALTAREX_ABL_ACTIVITY() As Global.System.Linq.IQueryable(Of JALTAREX_ABL_ACTIVITYResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_ABL_ACTIVITYResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_ABL_CONNECTOR",IsComposable:=true)>  _
	Public Function JALTAREX_ABL_CONNECTOR() As Global.System.Linq.IQueryable(Of JALTAREX_ABL_CONNECTORResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_ABL_CONNECTORResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_ABL_CONNECTOR_ACCESSORCONFIG",IsComposable:=true)>  _
	Public Function JALTAREX_ABL_CONNECTOR_ACCESSORCONFIG() As Global.System.Linq.IQueryable(Of JALTAREX_ABL_CONNECTOR_ACCESSORCONFIGResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_ABL_CONNECTOR_ACCESSORCONFIGResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_ABL_CONNECTOR_ENTITY",IsComposable:=true)>  _
	Public Function JALTAREX_ABL_CONNECTOR_ENTITY() As Global.System.Linq.IQueryable(Of JALTAREX_ABL_CONNECTOR_ENTITYResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_ABL_CONNECTOR_ENTITYResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_ABL_CONNECTOR_ENTITYSCHEMA",IsComposable:=true)>  _
	Public Function JALTAREX_ABL_CONNECTOR_ENTITYSCHEMA() As Global.System.Linq.IQueryable(Of JALTAREX_ABL_CONNECTOR_ENTITYSCHEMAResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_ABL_CONNECTOR_ENTITYSCHEMAResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_ABL_CONNECTORTYPE",IsComposable:=true)>  _
	Public Function JALTAREX_ABL_CONNECTORTYPE() As Global.System.Linq.IQueryable(Of JALTAREX_ABL_CONNECTORTYPEResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_ABL_CONNECTORTYPEResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_ABL_DEPENDENT",IsComposable:=true)>  _
	Public Function JALTAREX_ABL_DEPENDENT() As Global.System.Linq.IQueryable(Of JALTAREX_ABL_DEPENDENTResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_ABL_DEPENDENTResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_ABL_FIELD",IsComposable:=true)>  _
	Public Function JALTAREX_ABL_FIELD() As Global.System.Linq.IQueryable(Of JALTAREX_ABL_FIELDResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_ABL_FIELDResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_ABL_LINK",IsComposable:=true)>  _
	Public Function JALTAREX_ABL_LINK() As Global.System.Linq.IQueryable(Of JALTAREX_ABL_LINKResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_ABL_LINKResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_ABL_LINK_DEPENDENT",IsComposable:=true)>  _
	Public Function JALTAREX_ABL_LINK_DEPENDENT() As Global.System.Linq.IQueryable(Of JALTAREX_ABL_LINK_DEPENDENTResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_ABL_LINK_DEPENDENTResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_ABL_LINKREMAP",IsComposable:=true)>  _
	Public Function JALTAREX_ABL_LINKREMAP() As Global.System.Linq.IQueryable(Of JALTAREX_ABL_LINKREMAPResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_ABL_LINKREMAPResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_ABL_MASTERQUEUE_INPUT",IsComposable:=true)>  _
	Public Function JALTAREX_ABL_MASTERQUEUE_INPUT() As Global.System.Linq.IQueryable(Of JALTAREX_ABL_MASTERQUEUE_INPUTResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_ABL_MASTERQUEUE_INPUTResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_ABL_MASTERQUEUE_OUTPUT",IsComposable:=true)>  _
	Public Function JALTAREX_ABL_MASTERQUEUE_OUTPUT() As Global.System.Linq.IQueryable(Of JALTAREX_ABL_MASTERQUEUE_OUTPUTResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_ABL_MASTERQUEUE_OUTPUTResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_ABL_MASTERQUEUE_PREFILTER",IsComposable:=true)>  _
	Public Function JALTAREX_ABL_MASTERQUEUE_PREFILTER() As Global.System.Linq.IQueryable(Of JALTAREX_ABL_MASTERQUEUE_PREFILTERResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_ABL_MASTERQUEUE_PREFILTERResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_ABL_SCHEDULEDFOR",IsComposable:=true)>  _
	Public Function JALTAREX_ABL_SCHEDULEDFOR() As Global.System.Linq.IQueryable(Of JALTAREX_ABL_SCHEDULEDFORResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_ABL_SCHEDULEDFORResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_ACCESSOR",IsComposable:=true)>  _
	Public Function JALTAREX_ACCESSOR() As Global.System.Linq.IQueryable(Of JALTAREX_ACCESSORResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_ACCESSORResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_ACCESSOR_ACTIVITY",IsComposable:=true)>  _
	Public Function JALTAREX_ACCESSOR_ACTIVITY() As Global.System.Linq.IQueryable(Of JALTAREX_ACCESSOR_ACTIVITYResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_ACCESSOR_ACTIVITYResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_ACCESSOR_ACTIVITY_CLEARED",IsComposable:=true)>  _
	Public Function JALTAREX_ACCESSOR_ACTIVITY_CLEARED() As Global.System.Linq.IQueryable(Of JALTAREX_ACCESSOR_ACTIVITY_CLEAREDResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_ACCESSOR_ACTIVITY_CLEAREDResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_ACCESSOR_DELEGATE",IsComposable:=true)>  _
	Public Function JALTAREX_ACCESSOR_DELEGATE() As Global.System.Linq.IQueryable(Of JALTAREX_ACCESSOR_DELEGATEResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_ACCESSOR_DELEGATEResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_ACCESSOR_PREFERENCE",IsComposable:=true)>  _
	Public Function JALTAREX_ACCESSOR_PREFERENCE() As Global.System.Linq.IQueryable(Of JALTAREX_ACCESSOR_PREFERENCEResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_ACCESSOR_PREFERENCEResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_ACCESSOR_SETTING",IsComposable:=true)>  _
	Public Function JALTAREX_ACCESSOR_SETTING() As Global.System.Linq.IQueryable(Of JALTAREX_ACCESSOR_SETTINGResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_ACCESSOR_SETTINGResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_ACTIVITY",IsComposable:=true)>  _
	Public Function JALTAREX_ACTIVITY() As Global.System.Linq.IQueryable(Of JALTAREX_ACTIVITYResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_ACTIVITYResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_ACTIVITY_ABL_ACTIVITY",IsComposable:=true)>  _
	Public Function JALTAREX_ACTIVITY_ABL_ACTIVITY() As Global.System.Linq.IQueryable(Of JALTAREX_ACTIVITY_ABL_ACTIVITYResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_ACTIVITY_ABL_ACTIVITYResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_ACTIVITYPRIORITY",IsComposable:=true)>  _
	Public Function JALTAREX_ACTIVITYPRIORITY() As Global.System.Linq.IQueryable(Of JALTAREX_ACTIVITYPRIORITYResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_ACTIVITYPRIORITYResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_ACTIVITYSERIES",IsComposable:=true)>  _
	Public Function JALTAREX_ACTIVITYSERIES() As Global.System.Linq.IQueryable(Of JALTAREX_ACTIVITYSERIESResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_ACTIVITYSERIESResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_ACTIVITYSERIESAPPLIED",IsComposable:=true)>  _
	Public Function JALTAREX_ACTIVITYSERIESAPPLIED() As Global.System.Linq.IQueryable(Of JALTAREX_ACTIVITYSERIESAPPLIEDResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_ACTIVITYSERIESAPPLIEDResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_ACTIVITYSERIESITEM",IsComposable:=true)>  _
	Public Function JALTAREX_ACTIVITYSERIESITEM() As Global.System.Linq.IQueryable(Of JALTAREX_ACTIVITYSERIESITEMResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_ACTIVITYSERIESITEMResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_ACTIVITYTYPE",IsComposable:=true)>  _
	Public Function JALTAREX_ACTIVITYTYPE() As Global.System.Linq.IQueryable(Of JALTAREX_ACTIVITYTYPEResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_ACTIVITYTYPEResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_ADDRESS",IsComposable:=true)>  _
	Public Function JALTAREX_ADDRESS() As Global.System.Linq.IQueryable(Of JALTAREX_ADDRESSResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_ADDRESSResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_AL_ACTIVITY",IsComposable:=true)>  _
	Public Function JALTAREX_AL_ACTIVITY() As Global.System.Linq.IQueryable(Of JALTAREX_AL_ACTIVITYResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_AL_ACTIVITYResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_AL_ACTIVITY_EXTERNALID",IsComposable:=true)>  _
	Public Function JALTAREX_AL_ACTIVITY_EXTERNALID() As Global.System.Linq.IQueryable(Of JALTAREX_AL_ACTIVITY_EXTERNALIDResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_AL_ACTIVITY_EXTERNALIDResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_AL_DATAMAPPING",IsComposable:=true)>  _
	Public Function JALTAREX_AL_DATAMAPPING() As Global.System.Linq.IQueryable(Of JALTAREX_AL_DATAMAPPINGResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_AL_DATAMAPPINGResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_AL_DRIVERCONFIG",IsComposable:=true)>  _
	Public Function JALTAREX_AL_DRIVERCONFIG() As Global.System.Linq.IQueryable(Of JALTAREX_AL_DRIVERCONFIGResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_AL_DRIVERCONFIGResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_AL_LINK",IsComposable:=true)>  _
	Public Function JALTAREX_AL_LINK() As Global.System.Linq.IQueryable(Of JALTAREX_AL_LINKResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_AL_LINKResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_AL_SCHEDULEDFOR",IsComposable:=true)>  _
	Public Function JALTAREX_AL_SCHEDULEDFOR() As Global.System.Linq.IQueryable(Of JALTAREX_AL_SCHEDULEDFORResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_AL_SCHEDULEDFORResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_AL_SYNCDATA",IsComposable:=true)>  _
	Public Function JALTAREX_AL_SYNCDATA() As Global.System.Linq.IQueryable(Of JALTAREX_AL_SYNCDATAResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_AL_SYNCDATAResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_AL_USERSETTING",IsComposable:=true)>  _
	Public Function JALTAREX_AL_USERSETTING() As Global.System.Linq.IQueryable(Of JALTAREX_AL_USERSETTINGResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_AL_USERSETTINGResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_ALARMSNOOZE",IsComposable:=true)>  _
	Public Function JALTAREX_ALARMSNOOZE() As Global.System.Linq.IQueryable(Of JALTAREX_ALARMSNOOZEResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_ALARMSNOOZEResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_ATTACHMENT",IsComposable:=true)>  _
	Public Function JALTAREX_ATTACHMENT() As Global.System.Linq.IQueryable(Of JALTAREX_ATTACHMENTResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_ATTACHMENTResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_COMPANY",IsComposable:=true)>  _
	Public Function JALTAREX_COMPANY() As Global.System.Linq.IQueryable(Of JALTAREX_COMPANYResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_COMPANYResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_COMPANY_ACCESS",IsComposable:=true)>  _
	Public Function JALTAREX_COMPANY_ACCESS() As Global.System.Linq.IQueryable(Of JALTAREX_COMPANY_ACCESSResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_COMPANY_ACCESSResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_COMPANY_ACL",IsComposable:=true)>  _
	Public Function JALTAREX_COMPANY_ACL() As Global.System.Linq.IQueryable(Of JALTAREX_COMPANY_ACLResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_COMPANY_ACLResult)(Me, CType(MethodInfo.GetCurrentMethod,Global.System.Reflection.MethodInfo))
	End Function
	
End Class
