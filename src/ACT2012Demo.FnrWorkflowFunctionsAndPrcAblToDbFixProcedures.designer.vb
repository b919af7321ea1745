Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq
Imports System.Linq.Expressions
Imports System.Reflection


Partial Public Class ACT2012Demo
    Inherits System.Data.Linq.DataContext
	
	<[Function](Name:="dbo.FNR_USERPASSWORD_RESET", IsComposable:=true)>  _
	Public Function FNR_USERPASSWORD_RESET() As IQueryable(Of FNR_USERPASSWORD_RESETResult)
		Return Me.CreateMethodCallQuery(Of FNR_USERPASSWORD_RESETResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<[Function](Name:="dbo.FNR_USERSESSION", IsComposable:=true)>  _
	Public Function FNR_USERSESSION() As IQueryable(Of FNR_USERSESSIONResult)
		Return Me.CreateMethodCallQuery(Of FNR_USERSESSIONResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<[Function](Name:="dbo.FNR_VIRTUALRECORDTYPE", IsComposable:=true)>  _
	Public Function FNR_VIRTUALRECORDTYPE() As IQueryable(Of FNR_VIRTUALRECORDTYPEResult)
		Return Me.CreateMethodCallQuery(Of FNR_VIRTUALRECORDTYPEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<[Function](Name:="dbo.FNR_WF_COMPLETEDSCOPE", IsComposable:=true)>  _
	Public Function FNR_WF_COMPLETEDSCOPE() As IQueryable(Of FNR_WF_COMPLETEDSCOPEResult)
		Return Me.CreateMethodCallQuery(Of FNR_WF_COMPLETEDSCOPEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<[Function](Name:="dbo.FNR_WF_INSTANCESTATE", IsComposable:=true)>  _
	Public Function FNR_WF_INSTANCESTATE() As IQueryable(Of FNR_WF_INSTANCESTATEResult)
		Return Me.CreateMethodCallQuery(Of FNR_WF_INSTANCESTATEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<[Function](Name:="dbo.FNR_WORKFLOW_ARCHIVE", IsComposable:=true)>  _
	Public Function FNR_WORKFLOW_ARCHIVE() As IQueryable(Of FNR_WORKFLOW_ARCHIVEResult)
		Return Me.CreateMethodCallQuery(Of FNR_WORKFLOW_ARCHIVEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<[Function](Name:="dbo.FNR_WORKFLOW_QUEUE", IsComposable:=true)>  _
	Public Function FNR_WORKFLOW_QUEUE() As IQueryable(Of FNR_WORKFLOW_QUEUEResult)
		Return Me.CreateMethodCallQuery(Of FNR_WORKFLOW_QUEUEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<[Function](Name:="dbo.FNR_WORKFLOW_SUBSCRIPTION", IsComposable:=true)>  _
	Public Function FNR_WORKFLOW_SUBSCRIPTION() As IQueryable(Of FNR_WORKFLOW_SUBSCRIPTIONResult)
		Return Me.CreateMethodCallQuery(Of FNR_WORKFLOW_SUBSCRIPTIONResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<[Function](Name:="dbo.FNR_WORKFLOWDEF", IsComposable:=true)>  _
	Public Function FNR_WORKFLOWDEF() As IQueryable(Of FNR_WORKFLOWDEFResult)
		Return Me.CreateMethodCallQuery(Of FNR_WORKFLOWDEFResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<[Function](Name:="dbo.FNR_WORKFLOWDEF_ACCESS", IsComposable:=true)>  _
	Public Function FNR_WORKFLOWDEF_ACCESS() As IQueryable(Of FNR_WORKFLOWDEF_ACCESSResult)
		Return Me.CreateMethodCallQuery(Of FNR_WORKFLOWDEF_ACCESSResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<[Function](Name:="dbo.FNR_WORKFLOWDEF_ACL", IsComposable:=true)>  _
	Public Function FNR_WORKFLOWDEF_ACL() As IQueryable(Of FNR_WORKFLOWDEF_ACLResult)
		Return Me.CreateMethodCallQuery(Of FNR_WORKFLOWDEF_ACLResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
	End Function
	
	<[Function](Name:="dbo.PRC_ABL_BUILDPICKLISTS")>  _
	Public Function PRC_ABL_BUILDPICKLISTS(<Parameter(DbType:="UniqueIdentifier")> ByVal uCONNECTOR_ENTITYID As System.Nullable(Of System.Guid), <Parameter(DbType:="Bit")> ByVal bDEBUG As System.Nullable(Of Boolean)) As <Parameter(DbType:="Int")> Integer
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uCONNECTOR_ENTITYID, bDEBUG)
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<[Function](Name:="dbo.PRC_ABL_CHECKFORCONFLICTS")>  _
	<ResultType(GetType(PRC_ABL_CHECKFORCONFLICTSResult2))>  _
	<ResultType(GetType(PRC_ABL_CHECKFORCONFLICTSResult1))>  _
	Public Function PRC_ABL_CHECKFORCONFLICTS(<Parameter(Name:="DBID", DbType:="UniqueIdentifier")> ByVal dBID As System.Nullable(Of System.Guid), <Parameter(Name:="RowStatus", DbType:="Char(1)")> ByVal rowStatus As String, <Parameter(DbType:="Bit")> ByVal bDEBUG As System.Nullable(Of Boolean)) As IMultipleResults
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), dBID, rowStatus, bDEBUG)
		Return CType(result.ReturnValue,IMultipleResults)
	End Function
	
	<[Function](Name:="dbo.PRC_ABL_CONVERT_ACCOUNTINGLINKS")>  _
	<ResultType(GetType(PRC_ABL_CONVERT_ACCOUNTINGLINKSResult1))>  _
	<ResultType(GetType(PRC_ABL_CONVERT_ACCOUNTINGLINKSResult2))>  _
	Public Function PRC_ABL_CONVERT_ACCOUNTINGLINKS(<Parameter(Name:="CONNECTORID", DbType:="UniqueIdentifier")> ByVal cONNECTORID As System.Nullable(Of System.Guid), <Parameter(DbType:="Bit")> ByVal bDEBUG As System.Nullable(Of Boolean)) As IMultipleResults
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), cONNECTORID, bDEBUG)
		Return CType(result.ReturnValue,IMultipleResults)
	End Function
	
	<[Function](Name:="dbo.PRC_ABL_CREATEEXPLODEDPREFILTERVIEW")>  _
	<ResultType(GetType(PRC_ABL_CREATEEXPLODEDPREFILTERVIEWResult2))>  _
	<ResultType(GetType(PRC_ABL_CREATEEXPLODEDPREFILTERVIEWResult1))>  _
	<ResultType(GetType(PRC_ABL_CREATEEXPLODEDPREFILTERVIEWResult3))>  _
	Public Function PRC_ABL_CREATEEXPLODEDPREFILTERVIEW(<Parameter(Name:="DBID", DbType:="UniqueIdentifier")> ByVal dBID As System.Nullable(Of System.Guid), <Parameter(Name:="RecordType", DbType:="NVarChar(50)")> ByVal recordType As String, <Parameter(Name:="XMLCols", DbType:="NVarChar(MAX)")> ByVal xMLCols As String, <Parameter(DbType:="Bit")> ByVal bDEBUG As System.Nullable(Of Boolean)) As IMultipleResults
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), dBID, recordType, xMLCols, bDEBUG)
		Return CType(result.ReturnValue,IMultipleResults)
	End Function
	
	<[Function](Name:="dbo.PRC_ABL_DELETE_LINK_AND_DEPENDENT")>  _
	<ResultType(GetType(PRC_ABL_DELETE_LINK_AND_DEPENDENTResult1))>  _
	<ResultType(GetType(PRC_ABL_DELETE_LINK_AND_DEPENDENTResult3))>  _
	<ResultType(GetType(PRC_ABL_DELETE_LINK_AND_DEPENDENTResult2))>  _
	Public Function PRC_ABL_DELETE_LINK_AND_DEPENDENT(<Parameter(Name:="CONNECTOR_ENTITYID", DbType:="UniqueIdentifier")> ByVal cONNECTOR_ENTITYID As System.Nullable(Of System.Guid), <Parameter(Name:="BORECORDID", DbType:="NVarChar(64)")> ByVal bORECORDID As String, <Parameter(Name:="ACTRECORDID", DbType:="UniqueIdentifier")> ByVal aCTRECORDID As System.Nullable(Of System.Guid), <Parameter(DbType:="Bit")> ByVal bDEBUG As System.Nullable(Of Boolean)) As IMultipleResults
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), cONNECTOR_ENTITYID, bORECORDID, aCTRECORDID, bDEBUG)
		Return CType(result.ReturnValue,IMultipleResults)
	End Function
	
	<[Function](Name:="dbo.PRC_ABL_INSERT_LINK_DEPENDENT")>  _
	<ResultType(GetType(PRC_ABL_INSERT_LINK_DEPENDENTResult))>  _
	Public Function PRC_ABL_INSERT_LINK_DEPENDENT(<Parameter(Name:="PARENT_LINK_ROWID", DbType:="Int")> ByVal pARENT_LINK_ROWID As System.Nullable(Of Integer), <Parameter(Name:="BACKOFFICE_RECORDID", DbType:="NVarChar(64)")> ByVal bACKOFFICE_RECORDID As String, <Parameter(Name:="ACTRECORDID", DbType:="UniqueIdentifier")> ByVal aCTRECORDID As System.Nullable(Of System.Guid), <Parameter(Name:="ACTTABLEID", DbType:="UniqueIdentifier")> ByVal aCTTABLEID As System.Nullable(Of System.Guid), <Parameter(Name:="ACTENTITYID", DbType:="UniqueIdentifier")> ByVal aCTENTITYID As System.Nullable(Of System.Guid), <Parameter(DbType:="Bit")> ByVal bDEBUG As System.Nullable(Of Boolean)) As IMultipleResults
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), pARENT_LINK_ROWID, bACKOFFICE_RECORDID, aCTRECORDID, aCTTABLEID, aCTENTITYID, bDEBUG)
		Return CType(result.ReturnValue,IMultipleResults)
	End Function
	
	<[Function](Name:="dbo.PRC_ABL_REMOVE_CONNECTORENTITY")>  _
	Public Function PRC_ABL_REMOVE_CONNECTORENTITY(<Parameter(Name:="CONNECTOR_ENTITYID", DbType:="UniqueIdentifier")> ByVal cONNECTOR_ENTITYID As System.Nullable(Of System.Guid), <Parameter(DbType:="Bit")> ByVal bDEBUG As System.Nullable(Of Boolean)) As <Parameter(DbType:="Int")> Integer
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), cONNECTOR_ENTITYID, bDEBUG)
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<[Function](Name:="dbo.PRC_ABL_REQUIRESCONVERSION")>  _
	<ResultType(GetType(PRC_ABL_REQUIRESCONVERSIONResult))>  _
	Public Function PRC_ABL_REQUIRESCONVERSION(<Parameter(Name:="CONNECTION_STRING", DbType:="NVarChar(512)")> ByVal cONNECTION_STRING As String) As IMultipleResults
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), cONNECTION_STRING)
		Return CType(result.ReturnValue,IMultipleResults)
	End Function
	
	<[Function](Name:="dbo.PRC_ADD_EVENTLOG")>  _
	Public Function PRC_ADD_EVENTLOG(<Parameter(DbType:="TinyInt")> ByVal nEVENTLOGTYPEID As System.Nullable(Of Byte), <Parameter(DbType:="Int")> ByRef nEVENTLOGID As System.Nullable(Of Integer), <Parameter(DbType:="NVarChar(64)")> ByVal cEVENTSOURCE As String, <Parameter(DbType:="UniqueIdentifier")> ByVal uEVENTUSERID As System.Nullable(Of System.Guid)) As <Parameter(DbType:="Int")> Integer
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), nEVENTLOGTYPEID, nEVENTLOGID, cEVENTSOURCE, uEVENTUSERID)
		nEVENTLOGID = CType(result.GetParameterValue(1),System.Nullable(Of Integer))
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<[Function](Name:="dbo.PRC_ADD_EVENTLOGDETAIL")>  _
	Public Function PRC_ADD_EVENTLOGDETAIL(<Parameter(DbType:="Int")> ByVal nEVENTLOGID As System.Nullable(Of Integer), <Parameter(DbType:="TinyInt")> ByVal nSTATUSNUM As System.Nullable(Of Byte), <Parameter(DbType:="NVarChar(2000)")> ByVal cDETAILS As String, <Parameter(DbType:="NVarChar(500)")> ByVal cOLDVALUE As String, <Parameter(DbType:="NVarChar(500)")> ByVal cNEWVALUE As String) As <Parameter(DbType:="Int")> Integer
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), nEVENTLOGID, nSTATUSNUM, cDETAILS, cOLDVALUE, cNEWVALUE)
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<[Function](Name:="dbo.PRC_BI_Refresh_DIMs")>  _
	Public Function PRC_BI_Refresh_DIMs() As <Parameter(DbType:="Int")> Integer
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<[Function](Name:="dbo.PRC_BI_Refresh_History_FACT")>  _
	Public Function PRC_BI_Refresh_History_FACT() As <Parameter(DbType:="Int")> Integer
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<[Function](Name:="dbo.PRC_BI_Refresh_Opportunity_FACT")>  _
	Public Function PRC_BI_Refresh_Opportunity_FACT() As <Parameter(DbType:="Int")> Integer
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<[Function](Name:="dbo.PRC_CHANGE_TRACKING_INITIALIZE")>  _
	Public Function PRC_CHANGE_TRACKING_INITIALIZE(<Parameter(Name:="Mode", DbType:="Int")> ByVal mode As System.Nullable(Of Integer), <Parameter(Name:="DaysRetain", DbType:="Int")> ByVal daysRetain As System.Nullable(Of Integer)) As <Parameter(DbType:="Int")> Integer
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), mode, daysRetain)
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<[Function](Name:="dbo.PRC_CHK_COMPANYHIERARCHY")>  _
	Public Function PRC_CHK_COMPANYHIERARCHY(<Parameter(DbType:="UniqueIdentifier")> ByVal uCOMPANYID As System.Nullable(Of System.Guid), <Parameter(DbType:="UniqueIdentifier")> ByVal uMANAGEUSERID As System.Nullable(Of System.Guid), <Parameter(DbType:="UniqueIdentifier")> ByVal uPARENTCOMPANYID As System.Nullable(Of System.Guid), <Parameter(DbType:="Bit")> ByVal bISPRIVATE As System.Nullable(Of Boolean)) As ISingleResult(Of PRC_CHK_COMPANYHIERARCHYResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uCOMPANYID, uMANAGEUSERID, uPARENTCOMPANYID, bISPRIVATE)
		Return CType(result.ReturnValue,ISingleResult(Of PRC_CHK_COMPANYHIERARCHYResult))
	End Function
	
	<[Function](Name:="dbo.PRC_CHK_GROUPHIERARCHY")>  _
	Public Function PRC_CHK_GROUPHIERARCHY(<Parameter(DbType:="UniqueIdentifier")> ByVal uGROUPID As System.Nullable(Of System.Guid), <Parameter(DbType:="Bit")> ByVal bISPRIVATE As System.Nullable(Of Boolean), <Parameter(DbType:="UniqueIdentifier")> ByVal uMANAGEUSERID As System.Nullable(Of System.Guid), <Parameter(DbType:="UniqueIdentifier")> ByVal uPARENTGROUPID As System.Nullable(Of System.Guid)) As ISingleResult(Of PRC_CHK_GROUPHIERARCHYResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uGROUPID, bISPRIVATE, uMANAGEUSERID, uPARENTGROUPID)
		Return CType(result.ReturnValue,ISingleResult(Of PRC_CHK_GROUPHIERARCHYResult))
	End Function
	
	<[Function](Name:="dbo.PRC_CLR_GET_ACTIVITIES")>  _
	Public Function PRC_CLR_GET_ACTIVITIES(<Parameter(DbType:="NVarChar(MAX)")> ByVal cSTMT As String, <Parameter(DbType:="Int")> ByVal nTZOFFSET As System.Nullable(Of Integer), <Parameter(DbType:="Int")> ByVal nFLAGS As System.Nullable(Of Integer)) As <Parameter(DbType:="Int")> Integer
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), cSTMT, nTZOFFSET, nFLAGS)
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<[Function](Name:="dbo.PRC_CONVERT_GROUP_TO_COMPANY")>  _
	Public Function PRC_CONVERT_GROUP_TO_COMPANY(<Parameter(DbType:="UniqueIdentifier")> ByVal uGROUPID As System.Nullable(Of System.Guid), <Parameter(DbType:="UniqueIdentifier")> ByVal uCOMPANYID As System.Nullable(Of System.Guid)) As <Parameter(DbType:="Int")> Integer
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uGROUPID, uCOMPANYID)
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<[Function](Name:="dbo.PRC_CREATE_NEWUSER")>  _
	Public Function PRC_CREATE_NEWUSER(<Parameter(DbType:="NVarChar(32)")> ByVal cDBNAME As String, <Parameter(DbType:="NVarChar(128)")> ByVal cFULLNAME As String, <Parameter(DbType:="NVarChar(64)")> ByVal cLASTNAME As String, <Parameter(DbType:="NVarChar(64)")> ByVal cFIRSTNAME As String, <Parameter(DbType:="NVarChar(32)")> ByVal cNAMEPREFIX As String, <Parameter(DbType:="NVarChar(32)")> ByVal cNAMESUFFIX As String, <Parameter(DbType:="UniqueIdentifier")> ByVal uROLEID As System.Nullable(Of System.Guid), <Parameter(DbType:="NVarChar(128)")> ByVal cUSERLOGIN As String, <Parameter(DbType:="NVarChar(50)")> ByVal cPASSWORD As String, <Parameter(DbType:="Bit")> ByVal bUSEPERSONALFILES As System.Nullable(Of Boolean), <Parameter(DbType:="Bit")> ByVal bDEBUG As System.Nullable(Of Boolean)) As <Parameter(DbType:="Int")> Integer
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), cDBNAME, cFULLNAME, cLASTNAME, cFIRSTNAME, cNAMEPREFIX, cNAMESUFFIX, uROLEID, cUSERLOGIN, cPASSWORD, bUSEPERSONALFILES, bDEBUG)
		Return CType(result.ReturnValue,Integer)
	End Function
	
	<[Function](Name:="dbo.PRC_DBFIX_RECOVER_GROUP")>  _
	Public Function PRC_DBFIX_RECOVER_GROUP(<Parameter(DbType:="Bit")> ByVal bDEBUG As System.Nullable(Of Boolean)) As <Parameter(DbType:="Int")> Integer
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), bDEBUG)
		Return CType(result.ReturnValue,Integer)
	End Function
	
End Class
