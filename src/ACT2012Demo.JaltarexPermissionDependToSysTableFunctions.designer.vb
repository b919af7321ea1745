Imports System.Reflection
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions

Partial Public Class ACT2012Demo
    Inherits System.Data.Linq.DataContext
	
	<[Function](Name:="dbo.JALTAREX_PERMISSION_DEPEND", IsComposable:=true)>  _
    Public Function JALTAREX_PERMISSION_DEPEND() As IQueryable(Of JALTAREX_PERMISSION_DEPENDResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_PERMISSION_DEPENDResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_PHONE", IsComposable:=true)>  _
    Public Function JALTAREX_PHONE() As IQueryable(Of JALTAREX_PHONEResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_PHONEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_PHONEMASK", IsComposable:=true)>  _
    Public Function JALTAREX_PHONEMASK() As IQueryable(Of JALTAREX_PHONEMASKResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_PHONEMASKResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_PICKLIST", IsComposable:=true)>  _
    Public Function JALTAREX_PICKLIST() As IQueryable(Of JALTAREX_PICKLISTResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_PICKLISTResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_PICKLIST_SYSCOLUMN", IsComposable:=true)>  _
    Public Function JALTAREX_PICKLIST_SYSCOLUMN() As IQueryable(Of JALTAREX_PICKLIST_SYSCOLUMNResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_PICKLIST_SYSCOLUMNResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_PICKLISTITEM", IsComposable:=true)>  _
    Public Function JALTAREX_PICKLISTITEM() As IQueryable(Of JALTAREX_PICKLISTITEMResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_PICKLISTITEMResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_PREFERENCE", IsComposable:=true)>  _
    Public Function JALTAREX_PREFERENCE() As IQueryable(Of JALTAREX_PREFERENCEResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_PREFERENCEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_PROCESS", IsComposable:=true)>  _
    Public Function JALTAREX_PROCESS() As IQueryable(Of JALTAREX_PROCESSResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_PROCESSResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_PRODUCT", IsComposable:=true)>  _
    Public Function JALTAREX_PRODUCT() As IQueryable(Of JALTAREX_PRODUCTResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_PRODUCTResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_PRODUCTSERVICE", IsComposable:=true)>  _
    Public Function JALTAREX_PRODUCTSERVICE() As IQueryable(Of JALTAREX_PRODUCTSERVICEResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_PRODUCTSERVICEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_PROVIDERVIEW", IsComposable:=true)>  _
    Public Function JALTAREX_PROVIDERVIEW() As IQueryable(Of JALTAREX_PROVIDERVIEWResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_PROVIDERVIEWResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_RESOURCE", IsComposable:=true)>  _
    Public Function JALTAREX_RESOURCE() As IQueryable(Of JALTAREX_RESOURCEResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_RESOURCEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_ROLE", IsComposable:=true)>  _
    Public Function JALTAREX_ROLE() As IQueryable(Of JALTAREX_ROLEResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_ROLEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_ROLE_PERMISSION", IsComposable:=true)>  _
    Public Function JALTAREX_ROLE_PERMISSION() As IQueryable(Of JALTAREX_ROLE_PERMISSIONResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_ROLE_PERMISSIONResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SECONDARY", IsComposable:=true)>  _
    Public Function JALTAREX_SECONDARY() As IQueryable(Of JALTAREX_SECONDARYResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SECONDARYResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SECONDARY_CONTACT", IsComposable:=true)>  _
    Public Function JALTAREX_SECONDARY_CONTACT() As IQueryable(Of JALTAREX_SECONDARY_CONTACTResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SECONDARY_CONTACTResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SERIALNUMBER", IsComposable:=true)>  _
    Public Function JALTAREX_SERIALNUMBER() As IQueryable(Of JALTAREX_SERIALNUMBERResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SERIALNUMBERResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SETTING", IsComposable:=true)>  _
    Public Function JALTAREX_SETTING() As IQueryable(Of JALTAREX_SETTINGResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SETTINGResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SQLTRACE", IsComposable:=true)>  _
    Public Function JALTAREX_SQLTRACE() As IQueryable(Of JALTAREX_SQLTRACEResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SQLTRACEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_STAGE", IsComposable:=true)>  _
    Public Function JALTAREX_STAGE() As IQueryable(Of JALTAREX_STAGEResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_STAGEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_STAGE_COLOR", IsComposable:=true)>  _
    Public Function JALTAREX_STAGE_COLOR() As IQueryable(Of JALTAREX_STAGE_COLORResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_STAGE_COLORResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYNC_DEVICETABLE", IsComposable:=true)>  _
    Public Function JALTAREX_SYNC_DEVICETABLE() As IQueryable(Of JALTAREX_SYNC_DEVICETABLEResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYNC_DEVICETABLEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYNC_INITIALIZE_ROWDATA", IsComposable:=true)>  _
    Public Function JALTAREX_SYNC_INITIALIZE_ROWDATA() As IQueryable(Of JALTAREX_SYNC_INITIALIZE_ROWDATAResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYNC_INITIALIZE_ROWDATAResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYNC_INITIALIZE_ROWSCHEMA", IsComposable:=true)>  _
    Public Function JALTAREX_SYNC_INITIALIZE_ROWSCHEMA() As IQueryable(Of JALTAREX_SYNC_INITIALIZE_ROWSCHEMAResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYNC_INITIALIZE_ROWSCHEMAResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYNCACCESSOR", IsComposable:=true)>  _
    Public Function JALTAREX_SYNCACCESSOR() As IQueryable(Of JALTAREX_SYNCACCESSORResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYNCACCESSORResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYNCCOLUMN", IsComposable:=true)>  _
    Public Function JALTAREX_SYNCCOLUMN() As IQueryable(Of JALTAREX_SYNCCOLUMNResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYNCCOLUMNResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYNCCONTACT", IsComposable:=true)>  _
    Public Function JALTAREX_SYNCCONTACT() As IQueryable(Of JALTAREX_SYNCCONTACTResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYNCCONTACTResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYNCCONTACT_ACL", IsComposable:=true)>  _
    Public Function JALTAREX_SYNCCONTACT_ACL() As IQueryable(Of JALTAREX_SYNCCONTACT_ACLResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYNCCONTACT_ACLResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYNCDB", IsComposable:=true)>  _
    Public Function JALTAREX_SYNCDB() As IQueryable(Of JALTAREX_SYNCDBResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYNCDBResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYNCDBMAP", IsComposable:=true)>  _
    Public Function JALTAREX_SYNCDBMAP() As IQueryable(Of JALTAREX_SYNCDBMAPResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYNCDBMAPResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYNCDBMAP_ROWDATA", IsComposable:=true)>  _
    Public Function JALTAREX_SYNCDBMAP_ROWDATA() As IQueryable(Of JALTAREX_SYNCDBMAP_ROWDATAResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYNCDBMAP_ROWDATAResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYNCDBMAP_ROWEXCEPTION", IsComposable:=true)>  _
    Public Function JALTAREX_SYNCDBMAP_ROWEXCEPTION() As IQueryable(Of JALTAREX_SYNCDBMAP_ROWEXCEPTIONResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYNCDBMAP_ROWEXCEPTIONResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYNCDBMAP_ROWFILE", IsComposable:=true)>  _
    Public Function JALTAREX_SYNCDBMAP_ROWFILE() As IQueryable(Of JALTAREX_SYNCDBMAP_ROWFILEResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYNCDBMAP_ROWFILEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYNCDBMAP_ROWSCHEMA", IsComposable:=true)>  _
    Public Function JALTAREX_SYNCDBMAP_ROWSCHEMA() As IQueryable(Of JALTAREX_SYNCDBMAP_ROWSCHEMAResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYNCDBMAP_ROWSCHEMAResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYNCDBMAP_SESSION", IsComposable:=true)>  _
    Public Function JALTAREX_SYNCDBMAP_SESSION() As IQueryable(Of JALTAREX_SYNCDBMAP_SESSIONResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYNCDBMAP_SESSIONResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYNCDBMAP_SESSIONROW", IsComposable:=true)>  _
    Public Function JALTAREX_SYNCDBMAP_SESSIONROW() As IQueryable(Of JALTAREX_SYNCDBMAP_SESSIONROWResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYNCDBMAP_SESSIONROWResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYNCDBMAPINFO", IsComposable:=true)>  _
    Public Function JALTAREX_SYNCDBMAPINFO() As IQueryable(Of JALTAREX_SYNCDBMAPINFOResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYNCDBMAPINFOResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYNCDBMAPINFO_HISTORY", IsComposable:=true)>  _
    Public Function JALTAREX_SYNCDBMAPINFO_HISTORY() As IQueryable(Of JALTAREX_SYNCDBMAPINFO_HISTORYResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYNCDBMAPINFO_HISTORYResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYNCDBTYPE", IsComposable:=true)>  _
    Public Function JALTAREX_SYNCDBTYPE() As IQueryable(Of JALTAREX_SYNCDBTYPEResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYNCDBTYPEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYNCEXTENDEDDATA", IsComposable:=true)>  _
    Public Function JALTAREX_SYNCEXTENDEDDATA() As IQueryable(Of JALTAREX_SYNCEXTENDEDDATAResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYNCEXTENDEDDATAResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYNCEXTENDEDDATA_TYPE", IsComposable:=true)>  _
    Public Function JALTAREX_SYNCEXTENDEDDATA_TYPE() As IQueryable(Of JALTAREX_SYNCEXTENDEDDATA_TYPEResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYNCEXTENDEDDATA_TYPEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYNCROW_ADD", IsComposable:=true)>  _
    Public Function JALTAREX_SYNCROW_ADD() As IQueryable(Of JALTAREX_SYNCROW_ADDResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYNCROW_ADDResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYNCROW_DELETE", IsComposable:=true)>  _
    Public Function JALTAREX_SYNCROW_DELETE() As IQueryable(Of JALTAREX_SYNCROW_DELETEResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYNCROW_DELETEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYNCROW_EXCEPTION", IsComposable:=true)>  _
    Public Function JALTAREX_SYNCROW_EXCEPTION() As IQueryable(Of JALTAREX_SYNCROW_EXCEPTIONResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYNCROW_EXCEPTIONResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYNCROW_FILE", IsComposable:=true)>  _
    Public Function JALTAREX_SYNCROW_FILE() As IQueryable(Of JALTAREX_SYNCROW_FILEResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYNCROW_FILEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYNCROW_UPDATE", IsComposable:=true)>  _
    Public Function JALTAREX_SYNCROW_UPDATE() As IQueryable(Of JALTAREX_SYNCROW_UPDATEResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYNCROW_UPDATEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYNCROW_UPDATECOLUMN", IsComposable:=true)>  _
    Public Function JALTAREX_SYNCROW_UPDATECOLUMN() As IQueryable(Of JALTAREX_SYNCROW_UPDATECOLUMNResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYNCROW_UPDATECOLUMNResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYNCSET", IsComposable:=true)>  _
    Public Function JALTAREX_SYNCSET() As IQueryable(Of JALTAREX_SYNCSETResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYNCSETResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYNCSET_ACCESSOR", IsComposable:=true)>  _
    Public Function JALTAREX_SYNCSET_ACCESSOR() As IQueryable(Of JALTAREX_SYNCSET_ACCESSORResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYNCSET_ACCESSORResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYNCSETQUERY", IsComposable:=true)>  _
    Public Function JALTAREX_SYNCSETQUERY() As IQueryable(Of JALTAREX_SYNCSETQUERYResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYNCSETQUERYResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYNCSETTYPE", IsComposable:=true)>  _
    Public Function JALTAREX_SYNCSETTYPE() As IQueryable(Of JALTAREX_SYNCSETTYPEResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYNCSETTYPEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYNCSUBSCRIPTION", IsComposable:=true)>  _
    Public Function JALTAREX_SYNCSUBSCRIPTION() As IQueryable(Of JALTAREX_SYNCSUBSCRIPTIONResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYNCSUBSCRIPTIONResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYNCTABLE", IsComposable:=true)>  _
    Public Function JALTAREX_SYNCTABLE() As IQueryable(Of JALTAREX_SYNCTABLEResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYNCTABLEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYSCALCCOLUMN", IsComposable:=true)>  _
    Public Function JALTAREX_SYSCALCCOLUMN() As IQueryable(Of JALTAREX_SYSCALCCOLUMNResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYSCALCCOLUMNResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYSCOLUMN", IsComposable:=true)>  _
    Public Function JALTAREX_SYSCOLUMN() As IQueryable(Of JALTAREX_SYSCOLUMNResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYSCOLUMNResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYSCOLUMN_ACL", IsComposable:=true)>  _
    Public Function JALTAREX_SYSCOLUMN_ACL() As IQueryable(Of JALTAREX_SYSCOLUMN_ACLResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYSCOLUMN_ACLResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYSCONSTANT", IsComposable:=true)>  _
    Public Function JALTAREX_SYSCONSTANT() As IQueryable(Of JALTAREX_SYSCONSTANTResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYSCONSTANTResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYSDATATYPE", IsComposable:=true)>  _
    Public Function JALTAREX_SYSDATATYPE() As IQueryable(Of JALTAREX_SYSDATATYPEResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYSDATATYPEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYSDOMAIN", IsComposable:=true)>  _
    Public Function JALTAREX_SYSDOMAIN() As IQueryable(Of JALTAREX_SYSDOMAINResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYSDOMAINResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYSDOMAIN_SYSOPERATOR", IsComposable:=true)>  _
    Public Function JALTAREX_SYSDOMAIN_SYSOPERATOR() As IQueryable(Of JALTAREX_SYSDOMAIN_SYSOPERATORResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYSDOMAIN_SYSOPERATORResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYSENTITY", IsComposable:=true)>  _
    Public Function JALTAREX_SYSENTITY() As IQueryable(Of JALTAREX_SYSENTITYResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYSENTITYResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYSENTITY_SYSTABLE", IsComposable:=true)>  _
    Public Function JALTAREX_SYSENTITY_SYSTABLE() As IQueryable(Of JALTAREX_SYSENTITY_SYSTABLEResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYSENTITY_SYSTABLEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYSENTITYRELATION", IsComposable:=true)>  _
    Public Function JALTAREX_SYSENTITYRELATION() As IQueryable(Of JALTAREX_SYSENTITYRELATIONResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYSENTITYRELATIONResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYSLOCALCOLUMN", IsComposable:=true)>  _
    Public Function JALTAREX_SYSLOCALCOLUMN() As IQueryable(Of JALTAREX_SYSLOCALCOLUMNResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYSLOCALCOLUMNResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYSLOCALMESSAGE", IsComposable:=true)>  _
    Public Function JALTAREX_SYSLOCALMESSAGE() As IQueryable(Of JALTAREX_SYSLOCALMESSAGEResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYSLOCALMESSAGEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYSOPERATOR", IsComposable:=true)>  _
    Public Function JALTAREX_SYSOPERATOR() As IQueryable(Of JALTAREX_SYSOPERATORResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYSOPERATORResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
	
	<[Function](Name:="dbo.JALTAREX_SYSTABLE", IsComposable:=true)>  _
    Public Function JALTAREX_SYSTABLE() As IQueryable(Of JALTAREX_SYSTABLEResult)
        Return Me.CreateMethodCallQuery(Of JALTAREX_SYSTABLEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
End Class
