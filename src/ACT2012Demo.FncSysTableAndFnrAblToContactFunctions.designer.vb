Option Strict On
Option Explicit On


Partial Public Class ACT2012Demo
	Inherits System.Data.Linq.DataContext
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_SYS_TABLE_ISDISPLAYED", IsComposable:=true)>  _
	Public Function FNC_SYS_TABLE_ISDISPLAYED(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cTABLENAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal nTYPENUM As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bISCUSTOM As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cACTION As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> System.Nullable(Of Boolean)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), cTABLENAME, nTYPENUM, bISCUSTOM, cACTION).ReturnValue,System.Nullable(Of Boolean))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_SYS_TABLETYPENUM", IsComposable:=true)>  _
	Public Function FNC_SYS_TABLETYPENUM(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal nTABLETYPENUM As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cTABLENAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal nTABLEDOMAINID As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bISCUSTOM As System.Nullable(Of Boolean)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> System.Nullable(Of Byte)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), nTABLETYPENUM, cTABLENAME, nTABLEDOMAINID, bISCUSTOM).ReturnValue,System.Nullable(Of Byte))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_SYS_VALIDACCESSLEVELS", IsComposable:=true)>  _
	Public Function FNC_SYS_VALIDACCESSLEVELS(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal nTYPENUM As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cTABLENAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cCOLUMNNAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cDATATYPE As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bISCUSTOM As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bISPROTECTED As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal nCURRENTLEVEL As System.Nullable(Of Byte)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> System.Nullable(Of Byte)
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), nTYPENUM, cTABLENAME, cCOLUMNNAME, cDATATYPE, bISCUSTOM, bISPROTECTED, nCURRENTLEVEL).ReturnValue,System.Nullable(Of Byte))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_SYS_VIRTUALCOLUMNNAME", IsComposable:=true)>  _
	Public Function FNC_SYS_VIRTUALCOLUMNNAME(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal dDATETIME As System.Nullable(Of Date)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(16)")> String
		Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), dDATETIME).ReturnValue,String)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ABL_ACTIVITY", IsComposable:=true)>  _
	Public Function FNR_ABL_ACTIVITY() As IQueryable(Of FNR_ABL_ACTIVITYResult)
		Return Me.CreateMethodCallQuery(Of FNR_ABL_ACTIVITYResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ABL_CONNECTOR", IsComposable:=true)>  _
	Public Function FNR_ABL_CONNECTOR() As IQueryable(Of FNR_ABL_CONNECTORResult)
		Return Me.CreateMethodCallQuery(Of FNR_ABL_CONNECTORResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ABL_CONNECTOR_ACCESSORCONFIG", IsComposable:=true)>  _
	Public Function FNR_ABL_CONNECTOR_ACCESSORCONFIG() As IQueryable(Of FNR_ABL_CONNECTOR_ACCESSORCONFIGResult)
		Return Me.CreateMethodCallQuery(Of FNR_ABL_CONNECTOR_ACCESSORCONFIGResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ABL_CONNECTOR_ENTITY", IsComposable:=true)>  _
	Public Function FNR_ABL_CONNECTOR_ENTITY() As IQueryable(Of FNR_ABL_CONNECTOR_ENTITYResult)
		Return Me.CreateMethodCallQuery(Of FNR_ABL_CONNECTOR_ENTITYResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ABL_CONNECTOR_ENTITYSCHEMA", IsComposable:=true)>  _
	Public Function FNR_ABL_CONNECTOR_ENTITYSCHEMA() As IQueryable(Of FNR_ABL_CONNECTOR_ENTITYSCHEMAResult)
		Return Me.CreateMethodCallQuery(Of FNR_ABL_CONNECTOR_ENTITYSCHEMAResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ABL_CONNECTORTYPE", IsComposable:=true)>  _
	Public Function FNR_ABL_CONNECTORTYPE() As IQueryable(Of FNR_ABL_CONNECTORTYPEResult)
		Return Me.CreateMethodCallQuery(Of FNR_ABL_CONNECTORTYPEResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ABL_DEPENDENT", IsComposable:=true)>  _
	Public Function FNR_ABL_DEPENDENT() As IQueryable(Of FNR_ABL_DEPENDENTResult)
		Return Me.CreateMethodCallQuery(Of FNR_ABL_DEPENDENTResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ABL_FIELD", IsComposable:=true)>  _
	Public Function FNR_ABL_FIELD() As IQueryable(Of FNR_ABL_FIELDResult)
		Return Me.CreateMethodCallQuery(Of FNR_ABL_FIELDResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ABL_LINK", IsComposable:=true)>  _
	Public Function FNR_ABL_LINK() As IQueryable(Of FNR_ABL_LINKResult)
		Return Me.CreateMethodCallQuery(Of FNR_ABL_LINKResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ABL_LINK_DEPENDENT", IsComposable:=true)>  _
	Public Function FNR_ABL_LINK_DEPENDENT() As IQueryable(Of FNR_ABL_LINK_DEPENDENTResult)
		Return Me.CreateMethodCallQuery(Of FNR_ABL_LINK_DEPENDENTResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ABL_LINKREMAP", IsComposable:=true)>  _
	Public Function FNR_ABL_LINKREMAP() As IQueryable(Of FNR_ABL_LINKREMAPResult)
		Return Me.CreateMethodCallQuery(Of FNR_ABL_LINKREMAPResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ABL_MASTERQUEUE_INPUT", IsComposable:=true)>  _
	Public Function FNR_ABL_MASTERQUEUE_INPUT() As IQueryable(Of FNR_ABL_MASTERQUEUE_INPUTResult)
		Return Me.CreateMethodCallQuery(Of FNR_ABL_MASTERQUEUE_INPUTResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ABL_MASTERQUEUE_OUTPUT", IsComposable:=true)>  _
	Public Function FNR_ABL_MASTERQUEUE_OUTPUT() As IQueryable(Of FNR_ABL_MASTERQUEUE_OUTPUTResult)
		Return Me.CreateMethodCallQuery(Of FNR_ABL_MASTERQUEUE_OUTPUTResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ABL_MASTERQUEUE_PREFILTER", IsComposable:=true)>  _
	Public Function FNR_ABL_MASTERQUEUE_PREFILTER() As IQueryable(Of FNR_ABL_MASTERQUEUE_PREFILTERResult)
		Return Me.CreateMethodCallQuery(Of FNR_ABL_MASTERQUEUE_PREFILTERResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ABL_SCHEDULEDFOR", IsComposable:=true)>  _
	Public Function FNR_ABL_SCHEDULEDFOR() As IQueryable(Of FNR_ABL_SCHEDULEDFORResult)
		Return Me.CreateMethodCallQuery(Of FNR_ABL_SCHEDULEDFORResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ACCESSOR", IsComposable:=true)>  _
	Public Function FNR_ACCESSOR() As IQueryable(Of FNR_ACCESSORResult)
		Return Me.CreateMethodCallQuery(Of FNR_ACCESSORResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ACCESSOR_ACTIVITY", IsComposable:=true)>  _
	Public Function FNR_ACCESSOR_ACTIVITY() As IQueryable(Of FNR_ACCESSOR_ACTIVITYResult)
		Return Me.CreateMethodCallQuery(Of FNR_ACCESSOR_ACTIVITYResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ACCESSOR_ACTIVITY_CLEARED", IsComposable:=true)>  _
	Public Function FNR_ACCESSOR_ACTIVITY_CLEARED() As IQueryable(Of FNR_ACCESSOR_ACTIVITY_CLEAREDResult)
		Return Me.CreateMethodCallQuery(Of FNR_ACCESSOR_ACTIVITY_CLEAREDResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ACCESSOR_DELEGATE", IsComposable:=true)>  _
	Public Function FNR_ACCESSOR_DELEGATE() As IQueryable(Of FNR_ACCESSOR_DELEGATEResult)
		Return Me.CreateMethodCallQuery(Of FNR_ACCESSOR_DELEGATEResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ACCESSOR_PREFERENCE", IsComposable:=true)>  _
	Public Function FNR_ACCESSOR_PREFERENCE() As IQueryable(Of FNR_ACCESSOR_PREFERENCEResult)
		Return Me.CreateMethodCallQuery(Of FNR_ACCESSOR_PREFERENCEResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ACCESSOR_SETTING", IsComposable:=true)>  _
	Public Function FNR_ACCESSOR_SETTING() As IQueryable(Of FNR_ACCESSOR_SETTINGResult)
		Return Me.CreateMethodCallQuery(Of FNR_ACCESSOR_SETTINGResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ACTIVITY", IsComposable:=true)>  _
	Public Function FNR_ACTIVITY() As IQueryable(Of FNR_ACTIVITYResult)
		Return Me.CreateMethodCallQuery(Of FNR_ACTIVITYResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ACTIVITY_ABL_ACTIVITY", IsComposable:=true)>  _
	Public Function FNR_ACTIVITY_ABL_ACTIVITY() As IQueryable(Of FNR_ACTIVITY_ABL_ACTIVITYResult)
		Return Me.CreateMethodCallQuery(Of FNR_ACTIVITY_ABL_ACTIVITYResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ACTIVITYPRIORITY", IsComposable:=true)>  _
	Public Function FNR_ACTIVITYPRIORITY() As IQueryable(Of FNR_ACTIVITYPRIORITYResult)
		Return Me.CreateMethodCallQuery(Of FNR_ACTIVITYPRIORITYResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ACTIVITYSERIES", IsComposable:=true)>  _
	Public Function FNR_ACTIVITYSERIES() As IQueryable(Of FNR_ACTIVITYSERIESResult)
		Return Me.CreateMethodCallQuery(Of FNR_ACTIVITYSERIESResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ACTIVITYSERIESAPPLIED", IsComposable:=true)>  _
	Public Function FNR_ACTIVITYSERIESAPPLIED() As IQueryable(Of FNR_ACTIVITYSERIESAPPLIEDResult)
		Return Me.CreateMethodCallQuery(Of FNR_ACTIVITYSERIESAPPLIEDResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ACTIVITYSERIESITEM", IsComposable:=true)>  _
	Public Function FNR_ACTIVITYSERIESITEM() As IQueryable(Of FNR_ACTIVITYSERIESITEMResult)
		Return Me.CreateMethodCallQuery(Of FNR_ACTIVITYSERIESITEMResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ACTIVITYTYPE", IsComposable:=true)>  _
	Public Function FNR_ACTIVITYTYPE() As IQueryable(Of FNR_ACTIVITYTYPEResult)
		Return Me.CreateMethodCallQuery(Of FNR_ACTIVITYTYPEResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ADDRESS", IsComposable:=true)>  _
	Public Function FNR_ADDRESS() As IQueryable(Of FNR_ADDRESSResult)
		Return Me.CreateMethodCallQuery(Of FNR_ADDRESSResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_AL_ACTIVITY", IsComposable:=true)>  _
	Public Function FNR_AL_ACTIVITY() As IQueryable(Of FNR_AL_ACTIVITYResult)
		Return Me.CreateMethodCallQuery(Of FNR_AL_ACTIVITYResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_AL_ACTIVITY_EXTERNALID", IsComposable:=true)>  _
	Public Function FNR_AL_ACTIVITY_EXTERNALID() As IQueryable(Of FNR_AL_ACTIVITY_EXTERNALIDResult)
		Return Me.CreateMethodCallQuery(Of FNR_AL_ACTIVITY_EXTERNALIDResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_AL_DATAMAPPING", IsComposable:=true)>  _
	Public Function FNR_AL_DATAMAPPING() As IQueryable(Of FNR_AL_DATAMAPPINGResult)
		Return Me.CreateMethodCallQuery(Of FNR_AL_DATAMAPPINGResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_AL_DRIVERCONFIG", IsComposable:=true)>  _
	Public Function FNR_AL_DRIVERCONFIG() As IQueryable(Of FNR_AL_DRIVERCONFIGResult)
		Return Me.CreateMethodCallQuery(Of FNR_AL_DRIVERCONFIGResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_AL_LINK", IsComposable:=true)>  _
	Public Function FNR_AL_LINK() As IQueryable(Of FNR_AL_LINKResult)
		Return Me.CreateMethodCallQuery(Of FNR_AL_LINKResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_AL_SCHEDULEDFOR", IsComposable:=true)>  _
	Public Function FNR_AL_SCHEDULEDFOR() As IQueryable(Of FNR_AL_SCHEDULEDFORResult)
		Return Me.CreateMethodCallQuery(Of FNR_AL_SCHEDULEDFORResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_AL_SYNCDATA", IsComposable:=true)>  _
	Public Function FNR_AL_SYNCDATA() As IQueryable(Of FNR_AL_SYNCDATAResult)
		Return Me.CreateMethodCallQuery(Of FNR_AL_SYNCDATAResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_AL_USERSETTING", IsComposable:=true)>  _
	Public Function FNR_AL_USERSETTING() As IQueryable(Of FNR_AL_USERSETTINGResult)
		Return Me.CreateMethodCallQuery(Of FNR_AL_USERSETTINGResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ALARMSNOOZE", IsComposable:=true)>  _
	Public Function FNR_ALARMSNOOZE() As IQueryable(Of FNR_ALARMSNOOZEResult)
		Return Me.CreateMethodCallQuery(Of FNR_ALARMSNOOZEResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_ATTACHMENT", IsComposable:=true)>  _
	Public Function FNR_ATTACHMENT() As IQueryable(Of FNR_ATTACHMENTResult)
		Return Me.CreateMethodCallQuery(Of FNR_ATTACHMENTResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_COMPANY", IsComposable:=true)>  _
	Public Function FNR_COMPANY() As IQueryable(Of FNR_COMPANYResult)
		Return Me.CreateMethodCallQuery(Of FNR_COMPANYResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_COMPANY_ACCESS", IsComposable:=true)>  _
	Public Function FNR_COMPANY_ACCESS() As IQueryable(Of FNR_COMPANY_ACCESSResult)
		Return Me.CreateMethodCallQuery(Of FNR_COMPANY_ACCESSResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_COMPANY_ACL", IsComposable:=true)>  _
	Public Function FNR_COMPANY_ACL() As IQueryable(Of FNR_COMPANY_ACLResult)
		Return Me.CreateMethodCallQuery(Of FNR_COMPANY_ACLResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_COMPANY_ACTIVITY", IsComposable:=true)>  _
	Public Function FNR_COMPANY_ACTIVITY() As IQueryable(Of FNR_COMPANY_ACTIVITYResult)
		Return Me.CreateMethodCallQuery(Of FNR_COMPANY_ACTIVITYResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_COMPANY_CONTACT", IsComposable:=true)>  _
	Public Function FNR_COMPANY_CONTACT() As IQueryable(Of FNR_COMPANY_CONTACTResult)
		Return Me.CreateMethodCallQuery(Of FNR_COMPANY_CONTACTResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_COMPANY_HISTORY", IsComposable:=true)>  _
	Public Function FNR_COMPANY_HISTORY() As IQueryable(Of FNR_COMPANY_HISTORYResult)
		Return Me.CreateMethodCallQuery(Of FNR_COMPANY_HISTORYResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_COMPANY_NOTE", IsComposable:=true)>  _
	Public Function FNR_COMPANY_NOTE() As IQueryable(Of FNR_COMPANY_NOTEResult)
		Return Me.CreateMethodCallQuery(Of FNR_COMPANY_NOTEResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_COMPANY_OPPORTUNITY", IsComposable:=true)>  _
	Public Function FNR_COMPANY_OPPORTUNITY() As IQueryable(Of FNR_COMPANY_OPPORTUNITYResult)
		Return Me.CreateMethodCallQuery(Of FNR_COMPANY_OPPORTUNITYResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_COMPANYCONTACT_MAP", IsComposable:=true)>  _
	Public Function FNR_COMPANYCONTACT_MAP() As IQueryable(Of FNR_COMPANYCONTACT_MAPResult)
		Return Me.CreateMethodCallQuery(Of FNR_COMPANYCONTACT_MAPResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_COMPANYQUERY", IsComposable:=true)>  _
	Public Function FNR_COMPANYQUERY() As IQueryable(Of FNR_COMPANYQUERYResult)
		Return Me.CreateMethodCallQuery(Of FNR_COMPANYQUERYResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_CONTACT", IsComposable:=true)>  _
	Public Function FNR_CONTACT() As IQueryable(Of FNR_CONTACTResult)
		Return Me.CreateMethodCallQuery(Of FNR_CONTACTResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_CONTACT_ACCESS", IsComposable:=true)>  _
	Public Function FNR_CONTACT_ACCESS() As IQueryable(Of FNR_CONTACT_ACCESSResult)
		Return Me.CreateMethodCallQuery(Of FNR_CONTACT_ACCESSResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_CONTACT_ACL", IsComposable:=true)>  _
	Public Function FNR_CONTACT_ACL() As IQueryable(Of FNR_CONTACT_ACLResult)
		Return Me.CreateMethodCallQuery(Of FNR_CONTACT_ACLResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_CONTACT_ACTIVITY", IsComposable:=true)>  _
	Public Function FNR_CONTACT_ACTIVITY() As IQueryable(Of FNR_CONTACT_ACTIVITYResult)
		Return Me.CreateMethodCallQuery(Of FNR_CONTACT_ACTIVITYResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNR_CONTACT_CONTACT", IsComposable:=true)>  _
	Public Function FNR_CONTACT_CONTACT() As IQueryable(Of FNR_CONTACT_CONTACTResult)
		Return Me.CreateMethodCallQuery(Of FNR_CONTACT_CONTACTResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
	End Function
	
End Class
