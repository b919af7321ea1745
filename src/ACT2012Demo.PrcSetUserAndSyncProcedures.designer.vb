Imports System.Data.Linq

Partial Public Class ACT2012Demo
    Inherits System.Data.Linq.DataContext
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_SET_USERLOGONHISTORY")>  _
    Public Function PRC_SET_USERLOGONHISTORY(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal nSTATUSNUM As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uUSERID As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(12)")> ByVal cACTION As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(64)")> ByVal cAPPLICATIONNAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(64)")> ByVal cAPPLICATIONVERSION As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(64)")> ByVal cMACHINENAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(64)")> ByVal cMACHINEIPADDRESS As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(64)")> ByVal cMACHINEUSERNAME As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), nSTATUSNUM, uUSERID, cACTION, cAPPLICATIONNAME, cAPPLICATIONVERSION, cMACHINENAME, cMACHINEIPADDRESS, cMACHINEUSERNAME)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_SET_USERSESSION")>  _
    Public Function PRC_SET_USERSESSION(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> ByVal cAPPLICATION As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uACCESSORID As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(12)")> ByVal cACTION As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uUSERSESSIONID As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(64)")> ByVal cHOSTNAME As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), cAPPLICATION, uACCESSORID, cACTION, uUSERSESSIONID, cHOSTNAME)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_SYNC_ADDCHILDDB")>  _
    Public Function PRC_SYNC_ADDCHILDDB(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uSYNCSETID As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> ByVal cCHILDDB As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByRef uSYNCDBGUID As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uACCESSORID As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bISSUPPFILESYNC As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bISATTACHSYNC As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bISINCLUDEATTACH As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nMAXATTACHBYTES As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallInt")> ByVal nEXPIREDAYS As System.Nullable(Of Short), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal nEXPIREACTION As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal nTYPENUM As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(64)")> ByVal cDEVICE_SERIALNUM As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(64)")> ByVal cSYNC_SERVER_MACHINE_NAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nSYNC_SERVER_PORT As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(256)")> ByVal cWEB_SERVER_ADDRESS As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), uSYNCSETID, cCHILDDB, uSYNCDBGUID, uACCESSORID, bISSUPPFILESYNC, bISATTACHSYNC, bISINCLUDEATTACH, nMAXATTACHBYTES, nEXPIREDAYS, nEXPIREACTION, nTYPENUM, cDEVICE_SERIALNUM, cSYNC_SERVER_MACHINE_NAME, nSYNC_SERVER_PORT, cWEB_SERVER_ADDRESS)
        uSYNCDBGUID = CType(result.GetParameterValue(2),System.Nullable(Of System.Guid))
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_SYNC_CHECK4CHANGE")>  _
    <Global.System.Data.Linq.Mapping.ResultTypeAttribute(GetType(PRC_SYNC_CHECK4CHANGEResult1))>  _
    <Global.System.Data.Linq.Mapping.ResultTypeAttribute(GetType(PRC_SYNC_CHECK4CHANGEResult2))>  _
    <Global.System.Data.Linq.Mapping.ResultTypeAttribute(GetType(PRC_SYNC_CHECK4CHANGEResult3))>  _
    <Global.System.Data.Linq.Mapping.ResultTypeAttribute(GetType(PRC_SYNC_CHECK4CHANGEResult4))>  _
    Public Function PRC_SYNC_CHECK4CHANGE(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uSYNCDBGUID As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByRef bHAS_DATA_CHANGED As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal nTABLE_LEVEL As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bDEBUG As System.Nullable(Of Boolean)) As System.Data.Linq.IMultipleResults
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), uSYNCDBGUID, bHAS_DATA_CHANGED, nTABLE_LEVEL, bDEBUG)
        bHAS_DATA_CHANGED = CType(result.GetParameterValue(1),System.Nullable(Of Boolean))
        Return CType(result.ReturnValue,System.Data.Linq.IMultipleResults)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_SYNC_CTLADD")>  _
    Public Function PRC_SYNC_CTLADD(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(64)")> ByVal cSYNCHDR_TABLENAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal dSYNCHDR_ACTIONDATE As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Char(2)")> ByVal cSYNCHDR_ACTION As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallInt")> ByVal nSYNCHDR_ORIGDBID As System.Nullable(Of Short), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uROWID1 As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uROWID2 As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uROWID3 As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByRef nRETURN As System.Nullable(Of Integer)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), cSYNCHDR_TABLENAME, dSYNCHDR_ACTIONDATE, cSYNCHDR_ACTION, nSYNCHDR_ORIGDBID, uROWID1, uROWID2, uROWID3, nRETURN)
        nRETURN = CType(result.GetParameterValue(7),System.Nullable(Of Integer))
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_SYNC_CTLDELETE")>  _
    Public Function PRC_SYNC_CTLDELETE(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(64)")> ByVal cSYNCHDR_TABLENAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal dSYNCHDR_ACTIONDATE As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Char(2)")> ByVal cSYNCHDR_ACTION As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallInt")> ByVal nSYNCHDR_ORIGDBID As System.Nullable(Of Short), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uROWID1 As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uROWID2 As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uROWID3 As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uCONTACTID As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uGROUPID As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uCOMPANYID As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uTYPEID As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uACTIVITYID As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uNOTEID As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uHISTORYID As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uOPPORTUNITYID As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(512)")> ByVal cROWINFO As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByRef nRETURN As System.Nullable(Of Integer)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), cSYNCHDR_TABLENAME, dSYNCHDR_ACTIONDATE, cSYNCHDR_ACTION, nSYNCHDR_ORIGDBID, uROWID1, uROWID2, uROWID3, uCONTACTID, uGROUPID, uCOMPANYID, uTYPEID, uACTIVITYID, uNOTEID, uHISTORYID, uOPPORTUNITYID, cROWINFO, nRETURN)
        nRETURN = CType(result.GetParameterValue(16),System.Nullable(Of Integer))
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_SYNC_DEL_SYNCDB")>  _
    Public Function PRC_SYNC_DEL_SYNCDB(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uSYNCDBGUID As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallInt")> ByVal nSYNCDBID As System.Nullable(Of Short), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(392)")> ByVal cSYNCDBNAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal nSTATUSNUM As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uEDITUSERID As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal dEDITDATE As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bDEBUG As System.Nullable(Of Boolean)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), uSYNCDBGUID, nSYNCDBID, cSYNCDBNAME, nSTATUSNUM, uEDITUSERID, dEDITDATE, bDEBUG)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_SYNC_DISABLE_LITE")>  _
    Public Function PRC_SYNC_DISABLE_LITE(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uACCESSORID As System.Nullable(Of System.Guid)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), uACCESSORID)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_SYNC_ENABLE_LITE")>  _
    Public Function PRC_SYNC_ENABLE_LITE(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uACCESSORID As System.Nullable(Of System.Guid)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), uACCESSORID)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_SYNC_ENABLETRIGGERS")>  _
    Public Function PRC_SYNC_ENABLETRIGGERS(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(64)")> ByVal cPARM_TABLENAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(24)")> ByVal cENABLE_TRIGGER As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bDEBUG As System.Nullable(Of Boolean)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), cPARM_TABLENAME, cENABLE_TRIGGER, bDEBUG)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_SYNC_EXPIREDATABASE")>  _
    <Global.System.Data.Linq.Mapping.ResultTypeAttribute(GetType(PRC_SYNC_EXPIREDATABASEResult))>  _
    Public Function PRC_SYNC_EXPIREDATABASE(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uEDITUSERID As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal dEDITDATE As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uSYNCDBGUID As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bDEBUG As System.Nullable(Of Boolean)) As System.Data.Linq.IMultipleResults
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), uEDITUSERID, dEDITDATE, uSYNCDBGUID, bDEBUG)
        Return CType(result.ReturnValue,System.Data.Linq.IMultipleResults)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_SYNC_LOOKUPLASTSYNC")>  _
    <Global.System.Data.Linq.Mapping.ResultTypeAttribute(GetType(PRC_SYNC_LOOKUPLASTSYNCResult1))>  _
    <Global.System.Data.Linq.Mapping.ResultTypeAttribute(GetType(PRC_SYNC_LOOKUPLASTSYNCResult2))>  _
    Public Function PRC_SYNC_LOOKUPLASTSYNC(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cLOOKUP_TYPE As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(64)")> ByVal cSEARCH_ENTITY As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallInt")> ByVal nREMOTEDBID As System.Nullable(Of Short), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal dSEARCH_FROMDATE As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal dSEARCH_TODATE As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bSEARCH_OPPS As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bSEARCH_HIST As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bSEARCH_NOTES As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bSEARCH_ACTIVITIES As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uACCESSORID As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bDEBUG As System.Nullable(Of Boolean)) As System.Data.Linq.IMultipleResults
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), cLOOKUP_TYPE, cSEARCH_ENTITY, nREMOTEDBID, dSEARCH_FROMDATE, dSEARCH_TODATE, bSEARCH_OPPS, bSEARCH_HIST, bSEARCH_NOTES, bSEARCH_ACTIVITIES, uACCESSORID, bDEBUG)
        Return CType(result.ReturnValue,System.Data.Linq.IMultipleResults)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_SYNC_PROCESS_CHK4LUIDS")>  _
    Public Function PRC_SYNC_PROCESS_CHK4LUIDS(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallInt")> ByVal nSYNCDBMAPID As System.Nullable(Of Short)) As System.Data.Linq.ISingleResult(Of PRC_SYNC_PROCESS_CHK4LUIDSResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), nSYNCDBMAPID)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of PRC_SYNC_PROCESS_CHK4LUIDSResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_SYNC_PROCESS_COMPLETE")>  _
    Public Function PRC_SYNC_PROCESS_COMPLETE(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallInt")> ByVal nSYNCDBMAPID As System.Nullable(Of Short), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bDEBUG As System.Nullable(Of Boolean)) As System.Data.Linq.ISingleResult(Of PRC_SYNC_PROCESS_COMPLETEResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), nSYNCDBMAPID, bDEBUG)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of PRC_SYNC_PROCESS_COMPLETEResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_SYNC_PROCESS_FILE")>  _
    Public Function PRC_SYNC_PROCESS_FILE(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallInt")> ByVal nSYNCDBMAPID As System.Nullable(Of Short), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallInt")> ByVal nSYNCDBID As System.Nullable(Of Short), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nSTART_ORDINAL As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nEND_ORDINAL As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bDEBUG As System.Nullable(Of Boolean)) As System.Data.Linq.ISingleResult(Of PRC_SYNC_PROCESS_FILEResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), nSYNCDBMAPID, nSYNCDBID, nSTART_ORDINAL, nEND_ORDINAL, bDEBUG)
        Return CType(result.ReturnValue,System.Data.Linq.ISingleResult(Of PRC_SYNC_PROCESS_FILEResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_SYNC_PROCESS_INITDELETE")>  _
    Public Function PRC_SYNC_PROCESS_INITDELETE(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallInt")> ByVal nSYNCDBMAPID As System.Nullable(Of Short), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallInt")> ByVal nREMOTEDBID As System.Nullable(Of Short), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallInt")> ByVal nLOCALDBID As System.Nullable(Of Short), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(12)")> ByVal cDIRECTION As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uSYNCDBGUID As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nLAST_DELSYNCROWID As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nNEXT_DELSYNCROWID As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal dLAST_SUCCESSDATE As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal dNEXT_SESSIONDATE As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nLAST_SESSIONID As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nNEXT_SESSIONID As System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal nSYNCDB_TYPENUM As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bDEBUG As System.Nullable(Of Boolean)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), nSYNCDBMAPID, nREMOTEDBID, nLOCALDBID, cDIRECTION, uSYNCDBGUID, nLAST_DELSYNCROWID, nNEXT_DELSYNCROWID, dLAST_SUCCESSDATE, dNEXT_SESSIONDATE, nLAST_SESSIONID, nNEXT_SESSIONID, nSYNCDB_TYPENUM, bDEBUG)
        Return CType(result.ReturnValue,Integer)
    End Function
    
End Class
