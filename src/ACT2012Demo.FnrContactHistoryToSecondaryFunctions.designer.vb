Imports System.Reflection

Partial Public Class ACT2012Demo
    Inherits Global.System.Data.Linq.DataContext
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_CONTACT_HISTORY", IsComposable:=true)>  _
    Public Function FNR_CONTACT_HISTORY() As IQueryable(Of FNR_CONTACT_HISTORYResult)
        Return Me.CreateMethodCallQuery(Of FNR_CONTACT_HISTORYResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_CONTACT_NOTE", IsComposable:=true)>  _
    Public Function FNR_CONTACT_NOTE() As IQueryable(Of FNR_CONTACT_NOTEResult)
        Return Me.CreateMethodCallQuery(Of FNR_CONTACT_NOTEResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_CONTACT_OPPORTUNITY", IsComposable:=true)>  _
    Public Function FNR_CONTACT_OPPORTUNITY() As IQueryable(Of FNR_CONTACT_OPPORTUNITYResult)
        Return Me.CreateMethodCallQuery(Of FNR_CONTACT_OPPORTUNITYResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_CONTACT_SOURCE", IsComposable:=true)>  _
    Public Function FNR_CONTACT_SOURCE() As IQueryable(Of FNR_CONTACT_SOURCEResult)
        Return Me.CreateMethodCallQuery(Of FNR_CONTACT_SOURCEResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_COUNTRY", IsComposable:=true)>  _
    Public Function FNR_COUNTRY() As IQueryable(Of FNR_COUNTRYResult)
        Return Me.CreateMethodCallQuery(Of FNR_COUNTRYResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_DBCONFIG", IsComposable:=true)>  _
    Public Function FNR_DBCONFIG() As IQueryable(Of FNR_DBCONFIGResult)
        Return Me.CreateMethodCallQuery(Of FNR_DBCONFIGResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_EMAIL", IsComposable:=true)>  _
    Public Function FNR_EMAIL() As IQueryable(Of FNR_EMAILResult)
        Return Me.CreateMethodCallQuery(Of FNR_EMAILResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_EVENTLOG", IsComposable:=true)>  _
    Public Function FNR_EVENTLOG() As IQueryable(Of FNR_EVENTLOGResult)
        Return Me.CreateMethodCallQuery(Of FNR_EVENTLOGResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_EVENTLOGDETAIL", IsComposable:=true)>  _
    Public Function FNR_EVENTLOGDETAIL() As IQueryable(Of FNR_EVENTLOGDETAILResult)
        Return Me.CreateMethodCallQuery(Of FNR_EVENTLOGDETAILResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_EVENTLOGTYPE", IsComposable:=true)>  _
    Public Function FNR_EVENTLOGTYPE() As IQueryable(Of FNR_EVENTLOGTYPEResult)
        Return Me.CreateMethodCallQuery(Of FNR_EVENTLOGTYPEResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_EXTERNALMAP_SOURCE", IsComposable:=true)>  _
    Public Function FNR_EXTERNALMAP_SOURCE() As IQueryable(Of FNR_EXTERNALMAP_SOURCEResult)
        Return Me.CreateMethodCallQuery(Of FNR_EXTERNALMAP_SOURCEResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_FEATURESET", IsComposable:=true)>  _
    Public Function FNR_FEATURESET() As IQueryable(Of FNR_FEATURESETResult)
        Return Me.CreateMethodCallQuery(Of FNR_FEATURESETResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_FOLDER", IsComposable:=true)>  _
    Public Function FNR_FOLDER() As IQueryable(Of FNR_FOLDERResult)
        Return Me.CreateMethodCallQuery(Of FNR_FOLDERResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_GROUP", IsComposable:=true)>  _
    Public Function FNR_GROUP() As IQueryable(Of FNR_GROUPResult)
        Return Me.CreateMethodCallQuery(Of FNR_GROUPResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_GROUP_ACCESS", IsComposable:=true)>  _
    Public Function FNR_GROUP_ACCESS() As IQueryable(Of FNR_GROUP_ACCESSResult)
        Return Me.CreateMethodCallQuery(Of FNR_GROUP_ACCESSResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_GROUP_ACL", IsComposable:=true)>  _
    Public Function FNR_GROUP_ACL() As IQueryable(Of FNR_GROUP_ACLResult)
        Return Me.CreateMethodCallQuery(Of FNR_GROUP_ACLResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_GROUP_ACTIVITY", IsComposable:=true)>  _
    Public Function FNR_GROUP_ACTIVITY() As IQueryable(Of FNR_GROUP_ACTIVITYResult)
        Return Me.CreateMethodCallQuery(Of FNR_GROUP_ACTIVITYResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_GROUP_CONTACT", IsComposable:=true)>  _
    Public Function FNR_GROUP_CONTACT() As IQueryable(Of FNR_GROUP_CONTACTResult)
        Return Me.CreateMethodCallQuery(Of FNR_GROUP_CONTACTResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_GROUP_HISTORY", IsComposable:=true)>  _
    Public Function FNR_GROUP_HISTORY() As IQueryable(Of FNR_GROUP_HISTORYResult)
        Return Me.CreateMethodCallQuery(Of FNR_GROUP_HISTORYResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_GROUP_NOTE", IsComposable:=true)>  _
    Public Function FNR_GROUP_NOTE() As IQueryable(Of FNR_GROUP_NOTEResult)
        Return Me.CreateMethodCallQuery(Of FNR_GROUP_NOTEResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_GROUP_OPPORTUNITY", IsComposable:=true)>  _
    Public Function FNR_GROUP_OPPORTUNITY() As IQueryable(Of FNR_GROUP_OPPORTUNITYResult)
        Return Me.CreateMethodCallQuery(Of FNR_GROUP_OPPORTUNITYResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_GROUPQUERY", IsComposable:=true)>  _
    Public Function FNR_GROUPQUERY() As IQueryable(Of FNR_GROUPQUERYResult)
        Return Me.CreateMethodCallQuery(Of FNR_GROUPQUERYResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_HISTORY", IsComposable:=true)>  _
    Public Function FNR_HISTORY() As IQueryable(Of FNR_HISTORYResult)
        Return Me.CreateMethodCallQuery(Of FNR_HISTORYResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_HISTORYTYPE", IsComposable:=true)>  _
    Public Function FNR_HISTORYTYPE() As IQueryable(Of FNR_HISTORYTYPEResult)
        Return Me.CreateMethodCallQuery(Of FNR_HISTORYTYPEResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_HISTORYTYPE_GROUP", IsComposable:=true)>  _
    Public Function FNR_HISTORYTYPE_GROUP() As IQueryable(Of FNR_HISTORYTYPE_GROUPResult)
        Return Me.CreateMethodCallQuery(Of FNR_HISTORYTYPE_GROUPResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_HISTORYTYPE_SUPERGROUP", IsComposable:=true)>  _
    Public Function FNR_HISTORYTYPE_SUPERGROUP() As IQueryable(Of FNR_HISTORYTYPE_SUPERGROUPResult)
        Return Me.CreateMethodCallQuery(Of FNR_HISTORYTYPE_SUPERGROUPResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_IMPORT_HISTORY", IsComposable:=true)>  _
    Public Function FNR_IMPORT_HISTORY() As IQueryable(Of FNR_IMPORT_HISTORYResult)
        Return Me.CreateMethodCallQuery(Of FNR_IMPORT_HISTORYResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_IMPORT_HISTORYITEM", IsComposable:=true)>  _
    Public Function FNR_IMPORT_HISTORYITEM() As IQueryable(Of FNR_IMPORT_HISTORYITEMResult)
        Return Me.CreateMethodCallQuery(Of FNR_IMPORT_HISTORYITEMResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_LOCALSTRING", IsComposable:=true)>  _
    Public Function FNR_LOCALSTRING() As IQueryable(Of FNR_LOCALSTRINGResult)
        Return Me.CreateMethodCallQuery(Of FNR_LOCALSTRINGResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_LOGONHISTORY", IsComposable:=true)>  _
    Public Function FNR_LOGONHISTORY() As IQueryable(Of FNR_LOGONHISTORYResult)
        Return Me.CreateMethodCallQuery(Of FNR_LOGONHISTORYResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_NOTE", IsComposable:=true)>  _
    Public Function FNR_NOTE() As IQueryable(Of FNR_NOTEResult)
        Return Me.CreateMethodCallQuery(Of FNR_NOTEResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_NOTETYPE", IsComposable:=true)>  _
    Public Function FNR_NOTETYPE() As IQueryable(Of FNR_NOTETYPEResult)
        Return Me.CreateMethodCallQuery(Of FNR_NOTETYPEResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_OLEDBFUNCTION", IsComposable:=true)>  _
    Public Function FNR_OLEDBFUNCTION() As IQueryable(Of FNR_OLEDBFUNCTIONResult)
        Return Me.CreateMethodCallQuery(Of FNR_OLEDBFUNCTIONResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_OLEDBFUNCTION_SYSCOLUMN", IsComposable:=true)>  _
    Public Function FNR_OLEDBFUNCTION_SYSCOLUMN() As IQueryable(Of FNR_OLEDBFUNCTION_SYSCOLUMNResult)
        Return Me.CreateMethodCallQuery(Of FNR_OLEDBFUNCTION_SYSCOLUMNResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_OLEDBVIEW", IsComposable:=true)>  _
    Public Function FNR_OLEDBVIEW() As IQueryable(Of FNR_OLEDBVIEWResult)
        Return Me.CreateMethodCallQuery(Of FNR_OLEDBVIEWResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_OLEDBVIEW_DERIVEDCOLUMN", IsComposable:=true)>  _
    Public Function FNR_OLEDBVIEW_DERIVEDCOLUMN() As IQueryable(Of FNR_OLEDBVIEW_DERIVEDCOLUMNResult)
        Return Me.CreateMethodCallQuery(Of FNR_OLEDBVIEW_DERIVEDCOLUMNResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_OLEDBVIEW_JOINDATA", IsComposable:=true)>  _
    Public Function FNR_OLEDBVIEW_JOINDATA() As IQueryable(Of FNR_OLEDBVIEW_JOINDATAResult)
        Return Me.CreateMethodCallQuery(Of FNR_OLEDBVIEW_JOINDATAResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_OLEDBVIEW_KEYINDEX", IsComposable:=true)>  _
    Public Function FNR_OLEDBVIEW_KEYINDEX() As IQueryable(Of FNR_OLEDBVIEW_KEYINDEXResult)
        Return Me.CreateMethodCallQuery(Of FNR_OLEDBVIEW_KEYINDEXResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_OLEDBVIEW_KEYINDEX_SYSCOLUMN", IsComposable:=true)>  _
    Public Function FNR_OLEDBVIEW_KEYINDEX_SYSCOLUMN() As IQueryable(Of FNR_OLEDBVIEW_KEYINDEX_SYSCOLUMNResult)
        Return Me.CreateMethodCallQuery(Of FNR_OLEDBVIEW_KEYINDEX_SYSCOLUMNResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_OLEDBVIEW_OLEDBFUNCTION", IsComposable:=true)>  _
    Public Function FNR_OLEDBVIEW_OLEDBFUNCTION() As IQueryable(Of FNR_OLEDBVIEW_OLEDBFUNCTIONResult)
        Return Me.CreateMethodCallQuery(Of FNR_OLEDBVIEW_OLEDBFUNCTIONResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_OLEDBVIEW_PROVIDERVIEW", IsComposable:=true)>  _
    Public Function FNR_OLEDBVIEW_PROVIDERVIEW() As IQueryable(Of FNR_OLEDBVIEW_PROVIDERVIEWResult)
        Return Me.CreateMethodCallQuery(Of FNR_OLEDBVIEW_PROVIDERVIEWResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_OPPORTUNITY", IsComposable:=true)>  _
    Public Function FNR_OPPORTUNITY() As IQueryable(Of FNR_OPPORTUNITYResult)
        Return Me.CreateMethodCallQuery(Of FNR_OPPORTUNITYResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_OPPORTUNITY_ACCESS", IsComposable:=true)>  _
    Public Function FNR_OPPORTUNITY_ACCESS() As IQueryable(Of FNR_OPPORTUNITY_ACCESSResult)
        Return Me.CreateMethodCallQuery(Of FNR_OPPORTUNITY_ACCESSResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_OPPORTUNITY_ACL", IsComposable:=true)>  _
    Public Function FNR_OPPORTUNITY_ACL() As IQueryable(Of FNR_OPPORTUNITY_ACLResult)
        Return Me.CreateMethodCallQuery(Of FNR_OPPORTUNITY_ACLResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_OPPORTUNITY_ACTIVITY", IsComposable:=true)>  _
    Public Function FNR_OPPORTUNITY_ACTIVITY() As IQueryable(Of FNR_OPPORTUNITY_ACTIVITYResult)
        Return Me.CreateMethodCallQuery(Of FNR_OPPORTUNITY_ACTIVITYResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_OPPORTUNITY_ASSOCIATED_DATA", IsComposable:=true)>  _
    Public Function FNR_OPPORTUNITY_ASSOCIATED_DATA() As IQueryable(Of FNR_OPPORTUNITY_ASSOCIATED_DATAResult)
        Return Me.CreateMethodCallQuery(Of FNR_OPPORTUNITY_ASSOCIATED_DATAResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_OPPORTUNITY_HISTORY", IsComposable:=true)>  _
    Public Function FNR_OPPORTUNITY_HISTORY() As IQueryable(Of FNR_OPPORTUNITY_HISTORYResult)
        Return Me.CreateMethodCallQuery(Of FNR_OPPORTUNITY_HISTORYResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_OPPORTUNITY_NOTE", IsComposable:=true)>  _
    Public Function FNR_OPPORTUNITY_NOTE() As IQueryable(Of FNR_OPPORTUNITY_NOTEResult)
        Return Me.CreateMethodCallQuery(Of FNR_OPPORTUNITY_NOTEResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_OPPORTUNITY_PRODUCTSERVICE", IsComposable:=true)>  _
    Public Function FNR_OPPORTUNITY_PRODUCTSERVICE() As IQueryable(Of FNR_OPPORTUNITY_PRODUCTSERVICEResult)
        Return Me.CreateMethodCallQuery(Of FNR_OPPORTUNITY_PRODUCTSERVICEResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_OPPORTUNITY_STAGE_PROCESS", IsComposable:=true)>  _
    Public Function FNR_OPPORTUNITY_STAGE_PROCESS() As IQueryable(Of FNR_OPPORTUNITY_STAGE_PROCESSResult)
        Return Me.CreateMethodCallQuery(Of FNR_OPPORTUNITY_STAGE_PROCESSResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_PASSWORDHISTORY", IsComposable:=true)>  _
    Public Function FNR_PASSWORDHISTORY() As IQueryable(Of FNR_PASSWORDHISTORYResult)
        Return Me.CreateMethodCallQuery(Of FNR_PASSWORDHISTORYResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_PERMISSION", IsComposable:=true)>  _
    Public Function FNR_PERMISSION() As IQueryable(Of FNR_PERMISSIONResult)
        Return Me.CreateMethodCallQuery(Of FNR_PERMISSIONResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_PERMISSION_DEPEND", IsComposable:=true)>  _
    Public Function FNR_PERMISSION_DEPEND() As IQueryable(Of FNR_PERMISSION_DEPENDResult)
        Return Me.CreateMethodCallQuery(Of FNR_PERMISSION_DEPENDResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_PHONE", IsComposable:=true)>  _
    Public Function FNR_PHONE() As IQueryable(Of FNR_PHONEResult)
        Return Me.CreateMethodCallQuery(Of FNR_PHONEResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_PHONEMASK", IsComposable:=true)>  _
    Public Function FNR_PHONEMASK() As IQueryable(Of FNR_PHONEMASKResult)
        Return Me.CreateMethodCallQuery(Of FNR_PHONEMASKResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_PICKLIST", IsComposable:=true)>  _
    Public Function FNR_PICKLIST() As IQueryable(Of FNR_PICKLISTResult)
        Return Me.CreateMethodCallQuery(Of FNR_PICKLISTResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_PICKLIST_SYSCOLUMN", IsComposable:=true)>  _
    Public Function FNR_PICKLIST_SYSCOLUMN() As IQueryable(Of FNR_PICKLIST_SYSCOLUMNResult)
        Return Me.CreateMethodCallQuery(Of FNR_PICKLIST_SYSCOLUMNResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_PICKLISTITEM", IsComposable:=true)>  _
    Public Function FNR_PICKLISTITEM() As IQueryable(Of FNR_PICKLISTITEMResult)
        Return Me.CreateMethodCallQuery(Of FNR_PICKLISTITEMResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_PREFERENCE", IsComposable:=true)>  _
    Public Function FNR_PREFERENCE() As IQueryable(Of FNR_PREFERENCEResult)
        Return Me.CreateMethodCallQuery(Of FNR_PREFERENCEResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_PROCESS", IsComposable:=true)>  _
    Public Function FNR_PROCESS() As IQueryable(Of FNR_PROCESSResult)
        Return Me.CreateMethodCallQuery(Of FNR_PROCESSResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_PRODUCT", IsComposable:=true)>  _
    Public Function FNR_PRODUCT() As IQueryable(Of FNR_PRODUCTResult)
        Return Me.CreateMethodCallQuery(Of FNR_PRODUCTResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_PRODUCTSERVICE", IsComposable:=true)>  _
    Public Function FNR_PRODUCTSERVICE() As IQueryable(Of FNR_PRODUCTSERVICEResult)
        Return Me.CreateMethodCallQuery(Of FNR_PRODUCTSERVICEResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_PROVIDERVIEW", IsComposable:=true)>  _
    Public Function FNR_PROVIDERVIEW() As IQueryable(Of FNR_PROVIDERVIEWResult)
        Return Me.CreateMethodCallQuery(Of FNR_PROVIDERVIEWResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_RESOURCE", IsComposable:=true)>  _
    Public Function FNR_RESOURCE() As IQueryable(Of FNR_RESOURCEResult)
        Return Me.CreateMethodCallQuery(Of FNR_RESOURCEResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ROLE", IsComposable:=true)>  _
    Public Function FNR_ROLE() As IQueryable(Of FNR_ROLEResult)
        Return Me.CreateMethodCallQuery(Of FNR_ROLEResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ROLE_PERMISSION", IsComposable:=true)>  _
    Public Function FNR_ROLE_PERMISSION() As IQueryable(Of FNR_ROLE_PERMISSIONResult)
        Return Me.CreateMethodCallQuery(Of FNR_ROLE_PERMISSIONResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_SECONDARY", IsComposable:=true)>  _
    Public Function FNR_SECONDARY() As IQueryable(Of FNR_SECONDARYResult)
        Return Me.CreateMethodCallQuery(Of FNR_SECONDARYResult)(Me, CType(MethodBase.GetCurrentMethod,MethodInfo))
    End Function
End Class
