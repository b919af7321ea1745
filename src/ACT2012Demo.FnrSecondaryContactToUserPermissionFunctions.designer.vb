Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq
Imports System.Linq.Expressions
Imports System.Reflection



Partial Public Class ACT2012Demo
    Inherits System.Data.Linq.DataContext
    
    <[Function](Name:="dbo.FNR_SECONDARY_CONTACT", IsComposable:=true)>  _
    Public Function FNR_SECONDARY_CONTACT() As IQueryable(Of FNR_SECONDARY_CONTACTResult)
        Return Me.CreateMethodCallQuery(Of FNR_SECONDARY_CONTACTResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SECURED_MY_RECORD", IsComposable:=true)>  _
    Public Function FNR_SECURED_MY_RECORD() As IQueryable(Of FNR_SECURED_MY_RECORDResult)
        Return Me.CreateMethodCallQuery(Of FNR_SECURED_MY_RECORDResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SERIALNUMBER", IsComposable:=true)>  _
    Public Function FNR_SERIALNUMBER() As IQueryable(Of FNR_SERIALNUMBERResult)
        Return Me.CreateMethodCallQuery(Of FNR_SERIALNUMBERResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SETTING", IsComposable:=true)>  _
    Public Function FNR_SETTING() As IQueryable(Of FNR_SETTINGResult)
        Return Me.CreateMethodCallQuery(Of FNR_SETTINGResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SQLTRACE", IsComposable:=true)>  _
    Public Function FNR_SQLTRACE() As IQueryable(Of FNR_SQLTRACEResult)
        Return Me.CreateMethodCallQuery(Of FNR_SQLTRACEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_STAGE", IsComposable:=true)>  _
    Public Function FNR_STAGE() As IQueryable(Of FNR_STAGEResult)
        Return Me.CreateMethodCallQuery(Of FNR_STAGEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_STAGE_COLOR", IsComposable:=true)>  _
    Public Function FNR_STAGE_COLOR() As IQueryable(Of FNR_STAGE_COLORResult)
        Return Me.CreateMethodCallQuery(Of FNR_STAGE_COLORResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYNC_DEVICETABLE", IsComposable:=true)>  _
    Public Function FNR_SYNC_DEVICETABLE() As IQueryable(Of FNR_SYNC_DEVICETABLEResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYNC_DEVICETABLEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYNC_INITIALIZE_ROWDATA", IsComposable:=true)>  _
    Public Function FNR_SYNC_INITIALIZE_ROWDATA() As IQueryable(Of FNR_SYNC_INITIALIZE_ROWDATAResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYNC_INITIALIZE_ROWDATAResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYNC_INITIALIZE_ROWSCHEMA", IsComposable:=true)>  _
    Public Function FNR_SYNC_INITIALIZE_ROWSCHEMA() As IQueryable(Of FNR_SYNC_INITIALIZE_ROWSCHEMAResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYNC_INITIALIZE_ROWSCHEMAResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYNCACCESSOR", IsComposable:=true)>  _
    Public Function FNR_SYNCACCESSOR() As IQueryable(Of FNR_SYNCACCESSORResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYNCACCESSORResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYNCCOLUMN", IsComposable:=true)>  _
    Public Function FNR_SYNCCOLUMN() As IQueryable(Of FNR_SYNCCOLUMNResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYNCCOLUMNResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYNCCONTACT", IsComposable:=true)>  _
    Public Function FNR_SYNCCONTACT() As IQueryable(Of FNR_SYNCCONTACTResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYNCCONTACTResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYNCCONTACT_ACL", IsComposable:=true)>  _
    Public Function FNR_SYNCCONTACT_ACL() As IQueryable(Of FNR_SYNCCONTACT_ACLResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYNCCONTACT_ACLResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYNCDB", IsComposable:=true)>  _
    Public Function FNR_SYNCDB() As IQueryable(Of FNR_SYNCDBResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYNCDBResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYNCDBMAP", IsComposable:=true)>  _
    Public Function FNR_SYNCDBMAP() As IQueryable(Of FNR_SYNCDBMAPResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYNCDBMAPResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYNCDBMAP_ROWDATA", IsComposable:=true)>  _
    Public Function FNR_SYNCDBMAP_ROWDATA() As IQueryable(Of FNR_SYNCDBMAP_ROWDATAResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYNCDBMAP_ROWDATAResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYNCDBMAP_ROWEXCEPTION", IsComposable:=true)>  _
    Public Function FNR_SYNCDBMAP_ROWEXCEPTION() As IQueryable(Of FNR_SYNCDBMAP_ROWEXCEPTIONResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYNCDBMAP_ROWEXCEPTIONResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYNCDBMAP_ROWFILE", IsComposable:=true)>  _
    Public Function FNR_SYNCDBMAP_ROWFILE() As IQueryable(Of FNR_SYNCDBMAP_ROWFILEResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYNCDBMAP_ROWFILEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYNCDBMAP_ROWSCHEMA", IsComposable:=true)>  _
    Public Function FNR_SYNCDBMAP_ROWSCHEMA() As IQueryable(Of FNR_SYNCDBMAP_ROWSCHEMAResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYNCDBMAP_ROWSCHEMAResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYNCDBMAP_SESSION", IsComposable:=true)>  _
    Public Function FNR_SYNCDBMAP_SESSION() As IQueryable(Of FNR_SYNCDBMAP_SESSIONResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYNCDBMAP_SESSIONResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYNCDBMAP_SESSIONROW", IsComposable:=true)>  _
    Public Function FNR_SYNCDBMAP_SESSIONROW() As IQueryable(Of FNR_SYNCDBMAP_SESSIONROWResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYNCDBMAP_SESSIONROWResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYNCDBMAPINFO", IsComposable:=true)>  _
    Public Function FNR_SYNCDBMAPINFO() As IQueryable(Of FNR_SYNCDBMAPINFOResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYNCDBMAPINFOResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYNCDBMAPINFO_HISTORY", IsComposable:=true)>  _
    Public Function FNR_SYNCDBMAPINFO_HISTORY() As IQueryable(Of FNR_SYNCDBMAPINFO_HISTORYResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYNCDBMAPINFO_HISTORYResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYNCDBTYPE", IsComposable:=true)>  _
    Public Function FNR_SYNCDBTYPE() As IQueryable(Of FNR_SYNCDBTYPEResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYNCDBTYPEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYNCEXTENDEDDATA", IsComposable:=true)>  _
    Public Function FNR_SYNCEXTENDEDDATA() As IQueryable(Of FNR_SYNCEXTENDEDDATAResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYNCEXTENDEDDATAResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYNCEXTENDEDDATA_TYPE", IsComposable:=true)>  _
    Public Function FNR_SYNCEXTENDEDDATA_TYPE() As IQueryable(Of FNR_SYNCEXTENDEDDATA_TYPEResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYNCEXTENDEDDATA_TYPEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYNCROW_ADD", IsComposable:=true)>  _
    Public Function FNR_SYNCROW_ADD() As IQueryable(Of FNR_SYNCROW_ADDResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYNCROW_ADDResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYNCROW_DELETE", IsComposable:=true)>  _
    Public Function FNR_SYNCROW_DELETE() As IQueryable(Of FNR_SYNCROW_DELETEResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYNCROW_DELETEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYNCROW_EXCEPTION", IsComposable:=true)>  _
    Public Function FNR_SYNCROW_EXCEPTION() As IQueryable(Of FNR_SYNCROW_EXCEPTIONResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYNCROW_EXCEPTIONResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYNCROW_FILE", IsComposable:=true)>  _
    Public Function FNR_SYNCROW_FILE() As IQueryable(Of FNR_SYNCROW_FILEResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYNCROW_FILEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYNCROW_UPDATE", IsComposable:=true)>  _
    Public Function FNR_SYNCROW_UPDATE() As IQueryable(Of FNR_SYNCROW_UPDATEResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYNCROW_UPDATEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYNCROW_UPDATECOLUMN", IsComposable:=true)>  _
    Public Function FNR_SYNCROW_UPDATECOLUMN() As IQueryable(Of FNR_SYNCROW_UPDATECOLUMNResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYNCROW_UPDATECOLUMNResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYNCSET", IsComposable:=true)>  _
    Public Function FNR_SYNCSET() As IQueryable(Of FNR_SYNCSETResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYNCSETResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYNCSET_ACCESSOR", IsComposable:=true)>  _
    Public Function FNR_SYNCSET_ACCESSOR() As IQueryable(Of FNR_SYNCSET_ACCESSORResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYNCSET_ACCESSORResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYNCSETQUERY", IsComposable:=true)>  _
    Public Function FNR_SYNCSETQUERY() As IQueryable(Of FNR_SYNCSETQUERYResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYNCSETQUERYResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYNCSETTYPE", IsComposable:=true)>  _
    Public Function FNR_SYNCSETTYPE() As IQueryable(Of FNR_SYNCSETTYPEResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYNCSETTYPEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYNCSUBSCRIPTION", IsComposable:=true)>  _
    Public Function FNR_SYNCSUBSCRIPTION() As IQueryable(Of FNR_SYNCSUBSCRIPTIONResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYNCSUBSCRIPTIONResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYNCTABLE", IsComposable:=true)>  _
    Public Function FNR_SYNCTABLE() As IQueryable(Of FNR_SYNCTABLEResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYNCTABLEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYSCALCCOLUMN", IsComposable:=true)>  _
    Public Function FNR_SYSCALCCOLUMN() As IQueryable(Of FNR_SYSCALCCOLUMNResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYSCALCCOLUMNResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYSCOLUMN", IsComposable:=true)>  _
    Public Function FNR_SYSCOLUMN() As IQueryable(Of FNR_SYSCOLUMNResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYSCOLUMNResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYSCOLUMN_ACL", IsComposable:=true)>  _
    Public Function FNR_SYSCOLUMN_ACL() As IQueryable(Of FNR_SYSCOLUMN_ACLResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYSCOLUMN_ACLResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYSCONSTANT", IsComposable:=true)>  _
    Public Function FNR_SYSCONSTANT() As IQueryable(Of FNR_SYSCONSTANTResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYSCONSTANTResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYSDATATYPE", IsComposable:=true)>  _
    Public Function FNR_SYSDATATYPE() As IQueryable(Of FNR_SYSDATATYPEResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYSDATATYPEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYSDOMAIN", IsComposable:=true)>  _
    Public Function FNR_SYSDOMAIN() As IQueryable(Of FNR_SYSDOMAINResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYSDOMAINResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYSDOMAIN_SYSOPERATOR", IsComposable:=true)>  _
    Public Function FNR_SYSDOMAIN_SYSOPERATOR() As IQueryable(Of FNR_SYSDOMAIN_SYSOPERATORResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYSDOMAIN_SYSOPERATORResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYSENTITY", IsComposable:=true)>  _
    Public Function FNR_SYSENTITY() As IQueryable(Of FNR_SYSENTITYResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYSENTITYResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYSENTITY_SYSTABLE", IsComposable:=true)>  _
    Public Function FNR_SYSENTITY_SYSTABLE() As IQueryable(Of FNR_SYSENTITY_SYSTABLEResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYSENTITY_SYSTABLEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYSENTITYRELATION", IsComposable:=true)>  _
    Public Function FNR_SYSENTITYRELATION() As IQueryable(Of FNR_SYSENTITYRELATIONResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYSENTITYRELATIONResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYSLOCALCOLUMN", IsComposable:=true)>  _
    Public Function FNR_SYSLOCALCOLUMN() As IQueryable(Of FNR_SYSLOCALCOLUMNResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYSLOCALCOLUMNResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYSLOCALMESSAGE", IsComposable:=true)>  _
    Public Function FNR_SYSLOCALMESSAGE() As IQueryable(Of FNR_SYSLOCALMESSAGEResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYSLOCALMESSAGEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYSOPERATOR", IsComposable:=true)>  _
    Public Function FNR_SYSOPERATOR() As IQueryable(Of FNR_SYSOPERATORResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYSOPERATORResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYSTABLE", IsComposable:=true)>  _
    Public Function FNR_SYSTABLE() As IQueryable(Of FNR_SYSTABLEResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYSTABLEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYSTABLEDOMAIN", IsComposable:=true)>  _
    Public Function FNR_SYSTABLEDOMAIN() As IQueryable(Of FNR_SYSTABLEDOMAINResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYSTABLEDOMAINResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYSTABLEKEY", IsComposable:=true)>  _
    Public Function FNR_SYSTABLEKEY() As IQueryable(Of FNR_SYSTABLEKEYResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYSTABLEKEYResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYSTABLEKEY_SYSCOLUMN", IsComposable:=true)>  _
    Public Function FNR_SYSTABLEKEY_SYSCOLUMN() As IQueryable(Of FNR_SYSTABLEKEY_SYSCOLUMNResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYSTABLEKEY_SYSCOLUMNResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYSTABLEORDER", IsComposable:=true)>  _
    Public Function FNR_SYSTABLEORDER() As IQueryable(Of FNR_SYSTABLEORDERResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYSTABLEORDERResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYSTABLERELATION", IsComposable:=true)>  _
    Public Function FNR_SYSTABLERELATION() As IQueryable(Of FNR_SYSTABLERELATIONResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYSTABLERELATIONResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYSVALUE", IsComposable:=true)>  _
    Public Function FNR_SYSVALUE() As IQueryable(Of FNR_SYSVALUEResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYSVALUEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_SYSVALUEUSAGE", IsComposable:=true)>  _
    Public Function FNR_SYSVALUEUSAGE() As IQueryable(Of FNR_SYSVALUEUSAGEResult)
        Return Me.CreateMethodCallQuery(Of FNR_SYSVALUEUSAGEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_TEAM", IsComposable:=true)>  _
    Public Function FNR_TEAM() As IQueryable(Of FNR_TEAMResult)
        Return Me.CreateMethodCallQuery(Of FNR_TEAMResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_TEAM_USER", IsComposable:=true)>  _
    Public Function FNR_TEAM_USER() As IQueryable(Of FNR_TEAM_USERResult)
        Return Me.CreateMethodCallQuery(Of FNR_TEAM_USERResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_USER", IsComposable:=true)>  _
    Public Function FNR_USER() As IQueryable(Of FNR_USERResult)
        Return Me.CreateMethodCallQuery(Of FNR_USERResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_USER_ACCESSOR_ENUM", IsComposable:=true)>  _
    Public Function FNR_USER_ACCESSOR_ENUM() As IQueryable(Of FNR_USER_ACCESSOR_ENUMResult)
        Return Me.CreateMethodCallQuery(Of FNR_USER_ACCESSOR_ENUMResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_USER_COLUMNACCESS", IsComposable:=true)>  _
    Public Function FNR_USER_COLUMNACCESS() As IQueryable(Of FNR_USER_COLUMNACCESSResult)
        Return Me.CreateMethodCallQuery(Of FNR_USER_COLUMNACCESSResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_USER_DEFAULT_ACL", IsComposable:=true)>  _
    Public Function FNR_USER_DEFAULT_ACL() As IQueryable(Of FNR_USER_DEFAULT_ACLResult)
        Return Me.CreateMethodCallQuery(Of FNR_USER_DEFAULT_ACLResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <[Function](Name:="dbo.FNR_USER_PERMISSION", IsComposable:=true)>  _
    Public Function FNR_USER_PERMISSION() As IQueryable(Of FNR_USER_PERMISSIONResult)
        Return Me.CreateMethodCallQuery(Of FNR_USER_PERMISSIONResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
End Class
