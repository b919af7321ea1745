Imports System.Reflection

Partial Public Class ACT2012Demo
    Inherits System.Data.Linq.DataContext
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_SYSTABLEDOMAIN", IsComposable:=true)>  _
	Public Function JALTAREX_SYSTABLEDOMAIN() As IQueryable(Of JALTAREX_SYSTABLEDOMAINResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_SYSTABLEDOMAINResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_SYSTABLEKEY", IsComposable:=true)>  _
	Public Function JALTAREX_SYSTABLEKEY() As IQueryable(Of JALTAREX_SYSTABLEKEYResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_SYSTABLEKEYResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_SYSTABLEKEY_SYSCOLUMN", IsComposable:=true)>  _
	Public Function JALTAREX_SYSTABLEKEY_SYSCOLUMN() As IQueryable(Of JALTAREX_SYSTABLEKEY_SYSCOLUMNResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_SYSTABLEKEY_SYSCOLUMNResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_SYSTABLEORDER", IsComposable:=true)>  _
	Public Function JALTAREX_SYSTABLEORDER() As IQueryable(Of JALTAREX_SYSTABLEORDERResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_SYSTABLEORDERResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_SYSTABLERELATION", IsComposable:=true)>  _
	Public Function JALTAREX_SYSTABLERELATION() As IQueryable(Of JALTAREX_SYSTABLERELATIONResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_SYSTABLERELATIONResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_SYSVALUE", IsComposable:=true)>  _
	Public Function JALTAREX_SYSVALUE() As IQueryable(Of JALTAREX_SYSVALUEResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_SYSVALUEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_SYSVALUEUSAGE", IsComposable:=true)>  _
	Public Function JALTAREX_SYSVALUEUSAGE() As IQueryable(Of JALTAREX_SYSVALUEUSAGEResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_SYSVALUEUSAGEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_TEAM", IsComposable:=true)>  _
	Public Function JALTAREX_TEAM() As IQueryable(Of JALTAREX_TEAMResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_TEAMResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_TEAM_USER", IsComposable:=true)>  _
	Public Function JALTAREX_TEAM_USER() As IQueryable(Of JALTAREX_TEAM_USERResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_TEAM_USERResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_USER", IsComposable:=true)>  _
	Public Function JALTAREX_USER() As IQueryable(Of JALTAREX_USERResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_USERResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_USER_ACCESSOR_ENUM", IsComposable:=true)>  _
	Public Function JALTAREX_USER_ACCESSOR_ENUM() As IQueryable(Of JALTAREX_USER_ACCESSOR_ENUMResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_USER_ACCESSOR_ENUMResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_USER_COLUMNACCESS", IsComposable:=true)>  _
	Public Function JALTAREX_USER_COLUMNACCESS() As IQueryable(Of JALTAREX_USER_COLUMNACCESSResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_USER_COLUMNACCESSResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_USER_DEFAULT_ACL", IsComposable:=true)>  _
	Public Function JALTAREX_USER_DEFAULT_ACL() As IQueryable(Of JALTAREX_USER_DEFAULT_ACLResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_USER_DEFAULT_ACLResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_USER_PERMISSION", IsComposable:=true)>  _
	Public Function JALTAREX_USER_PERMISSION() As IQueryable(Of JALTAREX_USER_PERMISSIONResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_USER_PERMISSIONResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_USERPASSWORD_RESET", IsComposable:=true)>  _
	Public Function JALTAREX_USERPASSWORD_RESET() As IQueryable(Of JALTAREX_USERPASSWORD_RESETResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_USERPASSWORD_RESETResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_USERSESSION", IsComposable:=true)>  _
	Public Function JALTAREX_USERSESSION() As IQueryable(Of JALTAREX_USERSESSIONResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_USERSESSIONResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_VIRTUALRECORDTYPE", IsComposable:=true)>  _
	Public Function JALTAREX_VIRTUALRECORDTYPE() As IQueryable(Of JALTAREX_VIRTUALRECORDTYPEResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_VIRTUALRECORDTYPEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_WF_COMPLETEDSCOPE", IsComposable:=true)>  _
	Public Function JALTAREX_WF_COMPLETEDSCOPE() As IQueryable(Of JALTAREX_WF_COMPLETEDSCOPEResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_WF_COMPLETEDSCOPEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_WF_INSTANCESTATE", IsComposable:=true)>  _
	Public Function JALTAREX_WF_INSTANCESTATE() As IQueryable(Of JALTAREX_WF_INSTANCESTATEResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_WF_INSTANCESTATEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_WORKFLOW_ARCHIVE", IsComposable:=true)>  _
	Public Function JALTAREX_WORKFLOW_ARCHIVE() As IQueryable(Of JALTAREX_WORKFLOW_ARCHIVEResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_WORKFLOW_ARCHIVEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_WORKFLOW_QUEUE", IsComposable:=true)>  _
	Public Function JALTAREX_WORKFLOW_QUEUE() As IQueryable(Of JALTAREX_WORKFLOW_QUEUEResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_WORKFLOW_QUEUEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_WORKFLOW_SUBSCRIPTION", IsComposable:=true)>  _
	Public Function JALTAREX_WORKFLOW_SUBSCRIPTION() As IQueryable(Of JALTAREX_WORKFLOW_SUBSCRIPTIONResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_WORKFLOW_SUBSCRIPTIONResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_WORKFLOWDEF", IsComposable:=true)>  _
	Public Function JALTAREX_WORKFLOWDEF() As IQueryable(Of JALTAREX_WORKFLOWDEFResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_WORKFLOWDEFResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_WORKFLOWDEF_ACCESS", IsComposable:=true)>  _
	Public Function JALTAREX_WORKFLOWDEF_ACCESS() As IQueryable(Of JALTAREX_WORKFLOWDEF_ACCESSResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_WORKFLOWDEF_ACCESSResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.JALTAREX_WORKFLOWDEF_ACL", IsComposable:=true)>  _
	Public Function JALTAREX_WORKFLOWDEF_ACL() As IQueryable(Of JALTAREX_WORKFLOWDEF_ACLResult)
		Return Me.CreateMethodCallQuery(Of JALTAREX_WORKFLOWDEF_ACLResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_ABL_TAGOUTBOUNDDATA", IsComposable:=true)>  _
	Public Function FNC_ABL_TAGOUTBOUNDDATA(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(MAX)")> ByVal cDATA As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nTAGVALUE As System.Nullable(Of Integer)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(MAX)")> String
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), cDATA, nTAGVALUE).ReturnValue,String)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_CONVERT_INITIALCAPS", IsComposable:=true)>  _
	Public Function FNC_CONVERT_INITIALCAPS(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(256)")> ByVal instring As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(256)")> ByVal delimchars As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(1024)")> String
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), instring, delimchars).ReturnValue,String)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_CONVERT_TO_CHAR", IsComposable:=true)>  _
	Public Function FNC_CONVERT_TO_CHAR(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(255)")> ByVal str As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(255)")> String
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), str).ReturnValue,String)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GEN_DATETABLE", IsComposable:=true)>  _
	Public Function FNC_GEN_DATETABLE(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="FirstDate", DbType:="Date")> ByVal firstDate As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="LastDate", DbType:="Date")> ByVal lastDate As System.Nullable(Of Date)) As IQueryable(Of FNC_GEN_DATETABLEResult)
		Return Me.CreateMethodCallQuery(Of FNC_GEN_DATETABLEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), firstDate, lastDate)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_ACCESSOR_COLUMN_OLEDB", IsComposable:=true)>  _
	Public Function FNC_GET_ACCESSOR_COLUMN_OLEDB(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uCOLUMNID As System.Nullable(Of Guid)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> System.Nullable(Of Byte)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uCOLUMNID).ReturnValue,System.Nullable(Of Byte))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_ACCESSOR_COLUMNS", IsComposable:=true)>  _
	Public Function FNC_GET_ACCESSOR_COLUMNS(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uACCESSORID As System.Nullable(Of Guid)) As IQueryable(Of FNC_GET_ACCESSOR_COLUMNSResult)
		Return Me.CreateMethodCallQuery(Of FNC_GET_ACCESSOR_COLUMNSResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uACCESSORID)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_ACCESSORNAME", IsComposable:=true)>  _
	Public Function FNC_GET_ACCESSORNAME(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uACCESSORID As System.Nullable(Of Guid)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> String
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uACCESSORID).ReturnValue,String)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_ACCESSORPREFERENCE", IsComposable:=true)>  _
	Public Function FNC_GET_ACCESSORPREFERENCE(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uACCESSORID As System.Nullable(Of Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(256)")> ByVal cPREFNAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal nLEVEL As System.Nullable(Of Byte)) As IQueryable(Of FNC_GET_ACCESSORPREFERENCEResult)
		Return Me.CreateMethodCallQuery(Of FNC_GET_ACCESSORPREFERENCEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uACCESSORID, cPREFNAME, nLEVEL)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_ACCESSORS_AS_DELEGATES", IsComposable:=true)>  _
	Public Function FNC_GET_ACCESSORS_AS_DELEGATES(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uACCESSORID As System.Nullable(Of Guid)) As IQueryable(Of FNC_GET_ACCESSORS_AS_DELEGATESResult)
		Return Me.CreateMethodCallQuery(Of FNC_GET_ACCESSORS_AS_DELEGATESResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uACCESSORID)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_ACTIVITYACCESSOR", IsComposable:=true)>  _
	Public Function FNC_GET_ACTIVITYACCESSOR(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uACTIVITYID As System.Nullable(Of Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uCURRENT_ACCESSORID As System.Nullable(Of Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uORGANIZEUSERID As System.Nullable(Of Guid)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> System.Nullable(Of Guid)
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uACTIVITYID, uCURRENT_ACCESSORID, uORGANIZEUSERID).ReturnValue,System.Nullable(Of Guid))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_ACTIVITYASSOCIATED_WITH_FIELD", IsComposable:=true)>  _
	Public Function FNC_GET_ACTIVITYASSOCIATED_WITH_FIELD(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uACCESSORID As System.Nullable(Of Guid)) As IQueryable(Of FNC_GET_ACTIVITYASSOCIATED_WITH_FIELDResult)
		Return Me.CreateMethodCallQuery(Of FNC_GET_ACTIVITYASSOCIATED_WITH_FIELDResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uACCESSORID)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_ACTIVITYASSOCIATEDWITHFIELD", IsComposable:=true)>  _
	Public Function FNC_GET_ACTIVITYASSOCIATEDWITHFIELD(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uACTIVITYID As System.Nullable(Of Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uACCESSORID As System.Nullable(Of Guid)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(4000)")> String
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uACTIVITYID, uACCESSORID).ReturnValue,String)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_ACTIVITYCONTACTFIELD", IsComposable:=true)>  _
	Public Function FNC_GET_ACTIVITYCONTACTFIELD(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uACTIVITYID As System.Nullable(Of Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uACCESSORID As System.Nullable(Of Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cCOLUMNNAME As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(4000)")> String
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uACTIVITYID, uACCESSORID, cCOLUMNNAME).ReturnValue,String)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_ACTIVITYCONTACTID", IsComposable:=true)>  _
	Public Function FNC_GET_ACTIVITYCONTACTID(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uACCESSORID As System.Nullable(Of Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uACTIVITYID As System.Nullable(Of Guid)) As IQueryable(Of FNC_GET_ACTIVITYCONTACTIDResult)
		Return Me.CreateMethodCallQuery(Of FNC_GET_ACTIVITYCONTACTIDResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uACCESSORID, uACTIVITYID)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_ACTIVITYCONTACTS", IsComposable:=true)>  _
	Public Function FNC_GET_ACTIVITYCONTACTS(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uACTIVITYID As System.Nullable(Of Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uACCESSORID As System.Nullable(Of Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Char(1)")> ByVal cDELIMITER As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal nALL_CONTACTS As System.Nullable(Of Boolean)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(4000)")> String
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uACTIVITYID, uACCESSORID, cDELIMITER, nALL_CONTACTS).ReturnValue,String)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_COLUMN_TEAMACCESSLIST", IsComposable:=true)>  _
	Public Function FNC_GET_COLUMN_TEAMACCESSLIST(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uCOLUMNID As System.Nullable(Of Guid)) As IQueryable(Of FNC_GET_COLUMN_TEAMACCESSLISTResult)
		Return Me.CreateMethodCallQuery(Of FNC_GET_COLUMN_TEAMACCESSLISTResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uCOLUMNID)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_COLUMN_USERACCESSLIST", IsComposable:=true)>  _
	Public Function FNC_GET_COLUMN_USERACCESSLIST(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uCOLUMNID As System.Nullable(Of Guid)) As IQueryable(Of FNC_GET_COLUMN_USERACCESSLISTResult)
		Return Me.CreateMethodCallQuery(Of FNC_GET_COLUMN_USERACCESSLISTResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uCOLUMNID)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_COLUMNACCESSORS", IsComposable:=true)>  _
	Public Function FNC_GET_COLUMNACCESSORS(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uCOLUMNID As System.Nullable(Of Guid)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(4000)")> String
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uCOLUMNID).ReturnValue,String)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_COLUMNLIST", IsComposable:=true)>  _
	Public Function FNC_GET_COLUMNLIST(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(64)")> ByVal cTABLENAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bNOT_NULLS_ONLY As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bREAL_ONLY As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bEXCLUDE_PK As System.Nullable(Of Boolean)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(4000)")> String
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), cTABLENAME, bNOT_NULLS_ONLY, bREAL_ONLY, bEXCLUDE_PK).ReturnValue,String)
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_COMPANYACCESSORS", IsComposable:=true)>  _
	Public Function FNC_GET_COMPANYACCESSORS(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uCOMPANYID As System.Nullable(Of Guid)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(MAX)")> String
		Return CType(Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uCOMPANYID).ReturnValue,String)
	End Function
	
End Class
