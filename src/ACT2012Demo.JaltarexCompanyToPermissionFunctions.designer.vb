Imports System.Reflection

Partial Public Class ACT2012Demo
    Inherits System.Data.Linq.DataContext
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_COMPANY_ACTIVITY",  IsComposable:=true)>  _
	Public Function JALTAREX_COMPANY_ACTIVITY() As System.Linq.IQueryable(Of JALTAREX_COMPANY_ACTIVITYResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_COMPANY_ACTIVITYResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_COMPANY_BUSINESSLINK",  IsComposable:=true)>  _
	Public Function JALTAREX_COMPANY_BUSINESSLINK() As System.Linq.IQueryable(Of JALTAREX_COMPANY_BUSINESSLINKResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_COMPANY_BUSINESSLINKResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_COMPANY_CONTACT",  IsComposable:=true)>  _
	Public Function JALTAREX_COMPANY_CONTACT() As System.Linq.IQueryable(Of JALTAREX_COMPANY_CONTACTResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_COMPANY_CONTACTResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_COMPANY_HISTORY",  IsComposable:=true)>  _
	Public Function JALTAREX_COMPANY_HISTORY() As System.Linq.IQueryable(Of JALTAREX_COMPANY_HISTORYResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_COMPANY_HISTORYResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_COMPANY_NOTE",  IsComposable:=true)>  _
	Public Function JALTAREX_COMPANY_NOTE() As System.Linq.IQueryable(Of JALTAREX_COMPANY_NOTEResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_COMPANY_NOTEResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_COMPANY_OPPORTUNITY",  IsComposable:=true)>  _
	Public Function JALTAREX_COMPANY_OPPORTUNITY() As System.Linq.IQueryable(Of JALTAREX_COMPANY_OPPORTUNITYResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_COMPANY_OPPORTUNITYResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_COMPANYCONTACT_MAP",  IsComposable:=true)>  _
	Public Function JALTAREX_COMPANYCONTACT_MAP() As System.Linq.IQueryable(Of JALTAREX_COMPANYCONTACT_MAPResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_COMPANYCONTACT_MAPResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_COMPANYQUERY",  IsComposable:=true)>  _
	Public Function JALTAREX_COMPANYQUERY() As System.Linq.IQueryable(Of JALTAREX_COMPANYQUERYResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_COMPANYQUERYResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_CONTACT",  IsComposable:=true)>  _
	Public Function JALTAREX_CONTACT() As System.Linq.IQueryable(Of JALTAREX_CONTACTResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_CONTACTResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_CONTACT_ACCESS",  IsComposable:=true)>  _
	Public Function JALTAREX_CONTACT_ACCESS() As System.Linq.IQueryable(Of JALTAREX_CONTACT_ACCESSResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_CONTACT_ACCESSResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_CONTACT_ACL",  IsComposable:=true)>  _
	Public Function JALTAREX_CONTACT_ACL() As System.Linq.IQueryable(Of JALTAREX_CONTACT_ACLResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_CONTACT_ACLResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_CONTACT_ACTIVITY",  IsComposable:=true)>  _
	Public Function JALTAREX_CONTACT_ACTIVITY() As System.Linq.IQueryable(Of JALTAREX_CONTACT_ACTIVITYResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_CONTACT_ACTIVITYResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_CONTACT_BUSINESSLINK",  IsComposable:=true)>  _
	Public Function JALTAREX_CONTACT_BUSINESSLINK() As System.Linq.IQueryable(Of JALTAREX_CONTACT_BUSINESSLINKResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_CONTACT_BUSINESSLINKResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_CONTACT_CONTACT",  IsComposable:=true)>  _
	Public Function JALTAREX_CONTACT_CONTACT() As System.Linq.IQueryable(Of JALTAREX_CONTACT_CONTACTResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_CONTACT_CONTACTResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_CONTACT_HISTORY",  IsComposable:=true)>  _
	Public Function JALTAREX_CONTACT_HISTORY() As System.Linq.IQueryable(Of JALTAREX_CONTACT_HISTORYResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_CONTACT_HISTORYResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_CONTACT_NOTE",  IsComposable:=true)>  _
	Public Function JALTAREX_CONTACT_NOTE() As System.Linq.IQueryable(Of JALTAREX_CONTACT_NOTEResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_CONTACT_NOTEResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_CONTACT_OPPORTUNITY",  IsComposable:=true)>  _
	Public Function JALTAREX_CONTACT_OPPORTUNITY() As System.Linq.IQueryable(Of JALTAREX_CONTACT_OPPORTUNITYResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_CONTACT_OPPORTUNITYResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_CONTACT_SOURCE",  IsComposable:=true)>  _
	Public Function JALTAREX_CONTACT_SOURCE() As System.Linq.IQueryable(Of JALTAREX_CONTACT_SOURCEResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_CONTACT_SOURCEResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_COUNTRY",  IsComposable:=true)>  _
	Public Function JALTAREX_COUNTRY() As System.Linq.IQueryable(Of JALTAREX_COUNTRYResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_COUNTRYResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_DBCONFIG",  IsComposable:=true)>  _
	Public Function JALTAREX_DBCONFIG() As System.Linq.IQueryable(Of JALTAREX_DBCONFIGResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_DBCONFIGResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_EMAIL",  IsComposable:=true)>  _
	Public Function JALTAREX_EMAIL() As System.Linq.IQueryable(Of JALTAREX_EMAILResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_EMAILResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_EVENTLOG",  IsComposable:=true)>  _
	Public Function JALTAREX_EVENTLOG() As System.Linq.IQueryable(Of JALTAREX_EVENTLOGResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_EVENTLOGResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_EVENTLOGDETAIL",  IsComposable:=true)>  _
	Public Function JALTAREX_EVENTLOGDETAIL() As System.Linq.IQueryable(Of JALTAREX_EVENTLOGDETAILResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_EVENTLOGDETAILResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_EVENTLOGTYPE",  IsComposable:=true)>  _
	Public Function JALTAREX_EVENTLOGTYPE() As System.Linq.IQueryable(Of JALTAREX_EVENTLOGTYPEResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_EVENTLOGTYPEResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_EXTERNALMAP_SOURCE",  IsComposable:=true)>  _
	Public Function JALTAREX_EXTERNALMAP_SOURCE() As System.Linq.IQueryable(Of JALTAREX_EXTERNALMAP_SOURCEResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_EXTERNALMAP_SOURCEResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_FEATURESET",  IsComposable:=true)>  _
	Public Function JALTAREX_FEATURESET() As System.Linq.IQueryable(Of JALTAREX_FEATURESETResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_FEATURESETResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_FOLDER",  IsComposable:=true)>  _
	Public Function JALTAREX_FOLDER() As System.Linq.IQueryable(Of JALTAREX_FOLDERResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_FOLDERResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_GROUP",  IsComposable:=true)>  _
	Public Function JALTAREX_GROUP() As System.Linq.IQueryable(Of JALTAREX_GROUPResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_GROUPResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_GROUP_ACCESS",  IsComposable:=true)>  _
	Public Function JALTAREX_GROUP_ACCESS() As System.Linq.IQueryable(Of JALTAREX_GROUP_ACCESSResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_GROUP_ACCESSResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_GROUP_ACL",  IsComposable:=true)>  _
	Public Function JALTAREX_GROUP_ACL() As System.Linq.IQueryable(Of JALTAREX_GROUP_ACLResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_GROUP_ACLResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_GROUP_ACTIVITY",  IsComposable:=true)>  _
	Public Function JALTAREX_GROUP_ACTIVITY() As System.Linq.IQueryable(Of JALTAREX_GROUP_ACTIVITYResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_GROUP_ACTIVITYResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_GROUP_CONTACT",  IsComposable:=true)>  _
	Public Function JALTAREX_GROUP_CONTACT() As System.Linq.IQueryable(Of JALTAREX_GROUP_CONTACTResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_GROUP_CONTACTResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_GROUP_HISTORY",  IsComposable:=true)>  _
	Public Function JALTAREX_GROUP_HISTORY() As System.Linq.IQueryable(Of JALTAREX_GROUP_HISTORYResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_GROUP_HISTORYResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_GROUP_NOTE",  IsComposable:=true)>  _
	Public Function JALTAREX_GROUP_NOTE() As System.Linq.IQueryable(Of JALTAREX_GROUP_NOTEResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_GROUP_NOTEResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_GROUP_OPPORTUNITY",  IsComposable:=true)>  _
	Public Function JALTAREX_GROUP_OPPORTUNITY() As System.Linq.IQueryable(Of JALTAREX_GROUP_OPPORTUNITYResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_GROUP_OPPORTUNITYResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_GROUPQUERY",  IsComposable:=true)>  _
	Public Function JALTAREX_GROUPQUERY() As System.Linq.IQueryable(Of JALTAREX_GROUPQUERYResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_GROUPQUERYResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_HISTORY",  IsComposable:=true)>  _
	Public Function JALTAREX_HISTORY() As System.Linq.IQueryable(Of JALTAREX_HISTORYResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_HISTORYResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_HISTORYTYPE",  IsComposable:=true)>  _
	Public Function JALTAREX_HISTORYTYPE() As System.Linq.IQueryable(Of JALTAREX_HISTORYTYPEResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_HISTORYTYPEResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_HISTORYTYPE_GROUP",  IsComposable:=true)>  _
	Public Function JALTAREX_HISTORYTYPE_GROUP() As System.Linq.IQueryable(Of JALTAREX_HISTORYTYPE_GROUPResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_HISTORYTYPE_GROUPResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_HISTORYTYPE_SUPERGROUP",  IsComposable:=true)>  _
	Public Function JALTAREX_HISTORYTYPE_SUPERGROUP() As System.Linq.IQueryable(Of JALTAREX_HISTORYTYPE_SUPERGROUPResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_HISTORYTYPE_SUPERGROUPResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_IMPORT_HISTORY",  IsComposable:=true)>  _
	Public Function JALTAREX_IMPORT_HISTORY() As System.Linq.IQueryable(Of JALTAREX_IMPORT_HISTORYResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_IMPORT_HISTORYResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_IMPORT_HISTORYITEM",  IsComposable:=true)>  _
	Public Function JALTAREX_IMPORT_HISTORYITEM() As System.Linq.IQueryable(Of JALTAREX_IMPORT_HISTORYITEMResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_IMPORT_HISTORYITEMResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_LOCALSTRING",  IsComposable:=true)>  _
	Public Function JALTAREX_LOCALSTRING() As System.Linq.IQueryable(Of JALTAREX_LOCALSTRINGResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_LOCALSTRINGResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_LOGONHISTORY",  IsComposable:=true)>  _
	Public Function JALTAREX_LOGONHISTORY() As System.Linq.IQueryable(Of JALTAREX_LOGONHISTORYResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_LOGONHISTORYResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_NOTE",  IsComposable:=true)>  _
	Public Function JALTAREX_NOTE() As System.Linq.IQueryable(Of JALTAREX_NOTEResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_NOTEResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_NOTETYPE",  IsComposable:=true)>  _
	Public Function JALTAREX_NOTETYPE() As System.Linq.IQueryable(Of JALTAREX_NOTETYPEResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_NOTETYPEResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_OLEDBFUNCTION",  IsComposable:=true)>  _
	Public Function JALTAREX_OLEDBFUNCTION() As System.Linq.IQueryable(Of JALTAREX_OLEDBFUNCTIONResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_OLEDBFUNCTIONResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_OLEDBFUNCTION_SYSCOLUMN",  IsComposable:=true)>  _
	Public Function JALTAREX_OLEDBFUNCTION_SYSCOLUMN() As System.Linq.IQueryable(Of JALTAREX_OLEDBFUNCTION_SYSCOLUMNResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_OLEDBFUNCTION_SYSCOLUMNResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_OLEDBVIEW",  IsComposable:=true)>  _
	Public Function JALTAREX_OLEDBVIEW() As System.Linq.IQueryable(Of JALTAREX_OLEDBVIEWResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_OLEDBVIEWResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_OLEDBVIEW_DERIVEDCOLUMN",  IsComposable:=true)>  _
	Public Function JALTAREX_OLEDBVIEW_DERIVEDCOLUMN() As System.Linq.IQueryable(Of JALTAREX_OLEDBVIEW_DERIVEDCOLUMNResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_OLEDBVIEW_DERIVEDCOLUMNResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_OLEDBVIEW_JOINDATA",  IsComposable:=true)>  _
	Public Function JALTAREX_OLEDBVIEW_JOINDATA() As System.Linq.IQueryable(Of JALTAREX_OLEDBVIEW_JOINDATAResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_OLEDBVIEW_JOINDATAResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_OLEDBVIEW_KEYINDEX",  IsComposable:=true)>  _
	Public Function JALTAREX_OLEDBVIEW_KEYINDEX() As System.Linq.IQueryable(Of JALTAREX_OLEDBVIEW_KEYINDEXResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_OLEDBVIEW_KEYINDEXResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_OLEDBVIEW_KEYINDEX_SYSCOLUMN",  IsComposable:=true)>  _
	Public Function JALTAREX_OLEDBVIEW_KEYINDEX_SYSCOLUMN() As System.Linq.IQueryable(Of JALTAREX_OLEDBVIEW_KEYINDEX_SYSCOLUMNResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_OLEDBVIEW_KEYINDEX_SYSCOLUMNResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_OLEDBVIEW_OLEDBFUNCTION",  IsComposable:=true)>  _
	Public Function JALTAREX_OLEDBVIEW_OLEDBFUNCTION() As System.Linq.IQueryable(Of JALTAREX_OLEDBVIEW_OLEDBFUNCTIONResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_OLEDBVIEW_OLEDBFUNCTIONResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_OLEDBVIEW_PROVIDERVIEW",  IsComposable:=true)>  _
	Public Function JALTAREX_OLEDBVIEW_PROVIDERVIEW() As System.Linq.IQueryable(Of JALTAREX_OLEDBVIEW_PROVIDERVIEWResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_OLEDBVIEW_PROVIDERVIEWResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_OPPORTUNITY",  IsComposable:=true)>  _
	Public Function JALTAREX_OPPORTUNITY() As System.Linq.IQueryable(Of JALTAREX_OPPORTUNITYResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_OPPORTUNITYResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_OPPORTUNITY_ACCESS",  IsComposable:=true)>  _
	Public Function JALTAREX_OPPORTUNITY_ACCESS() As System.Linq.IQueryable(Of JALTAREX_OPPORTUNITY_ACCESSResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_OPPORTUNITY_ACCESSResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_OPPORTUNITY_ACL",  IsComposable:=true)>  _
	Public Function JALTAREX_OPPORTUNITY_ACL() As System.Linq.IQueryable(Of JALTAREX_OPPORTUNITY_ACLResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_OPPORTUNITY_ACLResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_OPPORTUNITY_ACTIVITY",  IsComposable:=true)>  _
	Public Function JALTAREX_OPPORTUNITY_ACTIVITY() As System.Linq.IQueryable(Of JALTAREX_OPPORTUNITY_ACTIVITYResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_OPPORTUNITY_ACTIVITYResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_OPPORTUNITY_ASSOCIATED_DATA",  IsComposable:=true)>  _
	Public Function JALTAREX_OPPORTUNITY_ASSOCIATED_DATA() As System.Linq.IQueryable(Of JALTAREX_OPPORTUNITY_ASSOCIATED_DATAResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_OPPORTUNITY_ASSOCIATED_DATAResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_OPPORTUNITY_HISTORY",  IsComposable:=true)>  _
	Public Function JALTAREX_OPPORTUNITY_HISTORY() As System.Linq.IQueryable(Of JALTAREX_OPPORTUNITY_HISTORYResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_OPPORTUNITY_HISTORYResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_OPPORTUNITY_NOTE",  IsComposable:=true)>  _
	Public Function JALTAREX_OPPORTUNITY_NOTE() As System.Linq.IQueryable(Of JALTAREX_OPPORTUNITY_NOTEResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_OPPORTUNITY_NOTEResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_OPPORTUNITY_PRODUCTSERVICE",  IsComposable:=true)>  _
	Public Function JALTAREX_OPPORTUNITY_PRODUCTSERVICE() As System.Linq.IQueryable(Of JALTAREX_OPPORTUNITY_PRODUCTSERVICEResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_OPPORTUNITY_PRODUCTSERVICEResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_OPPORTUNITY_STAGE_PROCESS",  IsComposable:=true)>  _
	Public Function JALTAREX_OPPORTUNITY_STAGE_PROCESS() As System.Linq.IQueryable(Of JALTAREX_OPPORTUNITY_STAGE_PROCESSResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_OPPORTUNITY_STAGE_PROCESSResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_PASSWORDHISTORY",  IsComposable:=true)>  _
	Public Function JALTAREX_PASSWORDHISTORY() As System.Linq.IQueryable(Of JALTAREX_PASSWORDHISTORYResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_PASSWORDHISTORYResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_PERMISSION",  IsComposable:=true)>  _
	Public Function JALTAREX_PERMISSION() As System.Linq.IQueryable(Of JALTAREX_PERMISSIONResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_PERMISSIONResult)(Me,CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
End Class
