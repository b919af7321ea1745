Option Strict Off
Option Explicit On

Partial Public Class ACT2012Demo
    Inherits Global.System.Data.Linq.DataContext
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_SYNC_PROCESS_INITDEVICE_MEMBERS")>  _
    Public Function PRC_SYNC_PROCESS_INITDEVICE_MEMBERS(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallInt")> ByVal nSYNCDBMAPID As Global.System.Nullable(Of Short), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallInt")> ByVal nSYNCDB_TYPENUM As Global.System.Nullable(Of Short), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uSYNCSETID As Global.System.Nullable(Of Global.System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nLAST_ADDSYNCROWID As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nNEXT_ADDSYNCROWID As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nLAST_DELSYNCROWID As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nNEXT_DELSYNCROWID As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nNEXT_SESSIONID As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bDEBUG As Global.System.Nullable(Of Boolean)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), nSYNCDBMAPID, nSYNCDB_TYPENUM, uSYNCSETID, nLAST_ADDSYNCROWID, nNEXT_ADDSYNCROWID, nLAST_DELSYNCROWID, nNEXT_DELSYNCROWID, nNEXT_SESSIONID, bDEBUG)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_SYNC_PROCESS_INITUPDATE")>  _
    Public Function PRC_SYNC_PROCESS_INITUPDATE(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallInt")> ByVal nSYNCDBMAPID As Global.System.Nullable(Of Short), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallInt")> ByVal nREMOTEDBID As Global.System.Nullable(Of Short), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallInt")> ByVal nLOCALDBID As Global.System.Nullable(Of Short), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(12)")> ByVal cDIRECTION As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uSYNCDBGUID As Global.System.Nullable(Of Global.System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal dLAST_UPDSENDDATE As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal dNEXT_UPDSENDDATE As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal dLAST_SUCCESSDATE As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal dNEXT_SESSIONDATE As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nLAST_SESSIONID As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nNEXT_SESSIONID As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal nSYNCDB_TYPENUM As Global.System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bDEBUG As Global.System.Nullable(Of Boolean)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), nSYNCDBMAPID, nREMOTEDBID, nLOCALDBID, cDIRECTION, uSYNCDBGUID, dLAST_UPDSENDDATE, dNEXT_UPDSENDDATE, dLAST_SUCCESSDATE, dNEXT_SESSIONDATE, nLAST_SESSIONID, nNEXT_SESSIONID, nSYNCDB_TYPENUM, bDEBUG)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_SYNC_PRUNE_DATA")>  _
    Public Function PRC_SYNC_PRUNE_DATA(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uSYNCSETID As Global.System.Nullable(Of Global.System.Guid)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), uSYNCSETID)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_SYNC_PURGELOGS")>  _
    <Global.System.Data.Linq.Mapping.ResultTypeAttribute(GetType(PRC_SYNC_PURGELOGSResult7))>  _
    <Global.System.Data.Linq.Mapping.ResultTypeAttribute(GetType(PRC_SYNC_PURGELOGSResult6))>  _
    <Global.System.Data.Linq.Mapping.ResultTypeAttribute(GetType(PRC_SYNC_PURGELOGSResult5))>  _
    <Global.System.Data.Linq.Mapping.ResultTypeAttribute(GetType(PRC_SYNC_PURGELOGSResult4))>  _
    <Global.System.Data.Linq.Mapping.ResultTypeAttribute(GetType(PRC_SYNC_PURGELOGSResult3))>  _
    <Global.System.Data.Linq.Mapping.ResultTypeAttribute(GetType(PRC_SYNC_PURGELOGSResult2))>  _
    <Global.System.Data.Linq.Mapping.ResultTypeAttribute(GetType(PRC_SYNC_PURGELOGSResult1))>  _
    Public Function PRC_SYNC_PURGELOGS(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uEDITUSERID As Global.System.Nullable(Of Global.System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal dEDITDATE As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bDEBUG As Global.System.Nullable(Of Boolean)) As Global.System.Data.Linq.IMultipleResults
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), uEDITUSERID, dEDITDATE, bDEBUG)
        Return CType(result.ReturnValue,Global.System.Data.Linq.IMultipleResults)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_SYNC_RENAME_FILE")>  _
    Public Function PRC_SYNC_RENAME_FILE(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(512)")> ByVal cOLD_FILENAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(512)")> ByVal cNEW_FILENAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nORDINAL As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal nFOLDERID As Global.System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bDEBUG As Global.System.Nullable(Of Boolean)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), cOLD_FILENAME, cNEW_FILENAME, nORDINAL, nFOLDERID, bDEBUG)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_SYNC_SET_LOCALSYNCDBID")>  _
    Public Function PRC_SYNC_SET_LOCALSYNCDBID(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByRef uGLOBAL_DBID As Global.System.Nullable(Of Global.System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByRef nSYNCDBID As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bISSUPPFILESYNC As Global.System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bISATTACHSYNC As Global.System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nMAXATTACHBYTES As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallInt")> ByVal nEXPIREDAYS As Global.System.Nullable(Of Short), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal nTYPENUM As Global.System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(64)")> ByVal cDEVICE_SERIALNUM As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), uGLOBAL_DBID, nSYNCDBID, bISSUPPFILESYNC, bISATTACHSYNC, nMAXATTACHBYTES, nEXPIREDAYS, nTYPENUM, cDEVICE_SERIALNUM)
        uGLOBAL_DBID = CType(result.GetParameterValue(0),Global.System.Nullable(Of Global.System.Guid))
        nSYNCDBID = CType(result.GetParameterValue(1),Global.System.Nullable(Of Integer))
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_SYNC_SNAPSHOT")>  _
    Public Function PRC_SYNC_SNAPSHOT(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uSYNCDBGUID As Global.System.Nullable(Of Global.System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal dSNAPSHOTDT As Global.System.Nullable(Of Date)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), uSYNCDBGUID, dSNAPSHOTDT)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_SYNC_UPD_DEVICETABLE")>  _
    Public Function PRC_SYNC_UPD_DEVICETABLE() As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_SYNC_UPDLUIDS")>  _
    Public Function PRC_SYNC_UPDLUIDS(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal nPOPULATE As Global.System.Nullable(Of Byte)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), nPOPULATE)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_SYS_ADDSYSTEMTEAMS")>  _
    Public Function PRC_SYS_ADDSYSTEMTEAMS() As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_UPD_ACCESSORACL_LITE")>  _
    Public Function PRC_UPD_ACCESSORACL_LITE(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bDEBUG As Global.System.Nullable(Of Boolean)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), bDEBUG)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_UPD_ACCESSORVIRTUALS_LITE")>  _
    Public Function PRC_UPD_ACCESSORVIRTUALS_LITE(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cTABLENAME As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), cTABLENAME)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_UPD_CALCCOLUMN_LITE")>  _
    Public Function PRC_UPD_CALCCOLUMN_LITE() As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_UPD_CALCCOLUMN_LOCALIZE")>  _
    Public Function PRC_UPD_CALCCOLUMN_LOCALIZE(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bDEBUG As Global.System.Nullable(Of Boolean)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), bDEBUG)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_UPD_DBCONFIG")>  _
    Public Function PRC_UPD_DBCONFIG() As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_UPD_DROPADD_COLUMNKEYS")>  _
    Public Function PRC_UPD_DROPADD_COLUMNKEYS(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(64)")> ByVal cTABLENAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(64)")> ByVal cCOLUMNNAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(12)")> ByVal cACTION As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bDEBUG As Global.System.Nullable(Of Boolean)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), cTABLENAME, cCOLUMNNAME, cACTION, bDEBUG)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_UPD_LINKED_CONTACTFIELDS")>  _
    Public Function PRC_UPD_LINKED_CONTACTFIELDS(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uCOMPANYID As Global.System.Nullable(Of Global.System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uEDITUSERID As Global.System.Nullable(Of Global.System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal dEDITDATE As Global.System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uCONTACTID As Global.System.Nullable(Of Global.System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bDEBUG As Global.System.Nullable(Of Boolean)) As Global.System.Data.Linq.ISingleResult(Of PRC_UPD_LINKED_CONTACTFIELDSResult)
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), uCOMPANYID, uEDITUSERID, dEDITDATE, uCONTACTID, bDEBUG)
        Return CType(result.ReturnValue,Global.System.Data.Linq.ISingleResult(Of PRC_UPD_LINKED_CONTACTFIELDSResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_UPD_ROLE_PERMISSION")>  _
    Public Function PRC_UPD_ROLE_PERMISSION() As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_UPD_SYSCOLUMN_ACL")>  _
    <Global.System.Data.Linq.Mapping.ResultTypeAttribute(GetType(PRC_UPD_SYSCOLUMN_ACLResult))>  _
    Public Function PRC_UPD_SYSCOLUMN_ACL(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uCOLUMNID As Global.System.Nullable(Of Global.System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bISRESET As Global.System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bDEBUG As Global.System.Nullable(Of Boolean)) As Global.System.Data.Linq.IMultipleResults
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), uCOLUMNID, bISRESET, bDEBUG)
        Return CType(result.ReturnValue,Global.System.Data.Linq.IMultipleResults)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_UPD_TABLECOLUMN_LITE")>  _
    Public Function PRC_UPD_TABLECOLUMN_LITE(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bDEBUG As Global.System.Nullable(Of Boolean)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), bDEBUG)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_UPD_TABLEDOMAIN")>  _
    Public Function PRC_UPD_TABLEDOMAIN() As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_UPD_TABLEKEY")>  _
    Public Function PRC_UPD_TABLEKEY() As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_UPD_TABLERELATION")>  _
    Public Function PRC_UPD_TABLERELATION(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cTABLENAME As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), cTABLENAME)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_UPD_VIEWTABLE_LOCALIZE")>  _
    Public Function PRC_UPD_VIEWTABLE_LOCALIZE(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bDEBUG As Global.System.Nullable(Of Boolean)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), bDEBUG)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_UPD_VIEWTABLE_METADATA")>  _
    Public Function PRC_UPD_VIEWTABLE_METADATA() As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo))
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_UPD_VIRTUALCOLUMN_LITE")>  _
    <Global.System.Data.Linq.Mapping.ResultTypeAttribute(GetType(PRC_UPD_VIRTUALCOLUMN_LITEResult3))>  _
    <Global.System.Data.Linq.Mapping.ResultTypeAttribute(GetType(PRC_UPD_VIRTUALCOLUMN_LITEResult2))>  _
    <Global.System.Data.Linq.Mapping.ResultTypeAttribute(GetType(PRC_UPD_VIRTUALCOLUMN_LITEResult1))>  _
    Public Function PRC_UPD_VIRTUALCOLUMN_LITE(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cTABLENAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bDEBUG As Global.System.Nullable(Of Boolean)) As Global.System.Data.Linq.IMultipleResults
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), cTABLENAME, bDEBUG)
        Return CType(result.ReturnValue,Global.System.Data.Linq.IMultipleResults)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_UPD_VIRTUALCOLUMN_LOCALE")>  _
    Public Function PRC_UPD_VIRTUALCOLUMN_LOCALE(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cTABLENAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bDEBUG As Global.System.Nullable(Of Boolean)) As Global.System.Data.Linq.ISingleResult(Of PRC_UPD_VIRTUALCOLUMN_LOCALEResult)
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), cTABLENAME, bDEBUG)
        Return CType(result.ReturnValue,Global.System.Data.Linq.ISingleResult(Of PRC_UPD_VIRTUALCOLUMN_LOCALEResult))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.PRC_UTIL_COPYDATA_SCHEMA")>  _
    Public Function PRC_UTIL_COPYDATA_SCHEMA(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(64)")> ByVal cNEWDBNAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal nSYNCDB_TYPENUM As Global.System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bDEBUG As Global.System.Nullable(Of Boolean)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> Integer
        Dim result As Global.System.Data.Linq.IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), cNEWDBNAME, nSYNCDB_TYPENUM, bDEBUG)
        Return CType(result.ReturnValue,Integer)
    End Function
End Class
