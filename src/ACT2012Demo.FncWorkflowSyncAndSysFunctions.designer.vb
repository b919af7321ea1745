Partial Public Class ACT2012Demo
    Inherits System.Data.Linq.DataContext
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_WORKFLOW_RUNCOUNT", IsComposable:=true)>  _
    Public Function FNC_GET_WORKFLOW_RUNCOUNT(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uWORKFLOWDEFID As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uUSERID As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uENTITYID As System.Nullable(Of System.Guid)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> System.Nullable(Of Byte)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), uWORKFLOWDEFID, uUSERID, uENTITYID).ReturnValue,System.Nullable(Of Byte))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_WORKFLOWDEFACCESSORS", IsComposable:=true)>  _
    Public Function FNC_GET_WORKFLOWDEFACCESSORS(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uWORKFLOWDEFID As System.Nullable(Of System.Guid)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(MAX)")> String
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), uWORKFLOWDEFID).ReturnValue,String)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_SYNC_CONCATENATE_USERDEVICE", IsComposable:=true)>  _
    Public Function FNC_SYNC_CONCATENATE_USERDEVICE(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(255)")> ByVal cUSER_NAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(255)")> ByVal cDEVICE_NAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="USER_LOGIN", DbType:="NVarChar(255)")> ByVal uSER_LOGIN As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(255)")> String
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), cUSER_NAME, cDEVICE_NAME, uSER_LOGIN).ReturnValue,String)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_SYNC_DIRECTION", IsComposable:=true)>  _
    Public Function FNC_SYNC_DIRECTION(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallInt")> ByVal nLOCALDBID As System.Nullable(Of Short), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallInt")> ByVal nREMOTEDBID As System.Nullable(Of Short)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(12)")> String
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), nLOCALDBID, nREMOTEDBID).ReturnValue,String)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_SYNC_GET_USERS", IsComposable:=true)>  _
        Public Function FNC_SYNC_GET_USERS(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uSYNCDBGUID As System.Nullable(Of System.Guid)) As IQueryable(Of FNC_SYNC_GET_USERSResult)
        Return CreateMethodCallQuery(Of FNC_SYNC_GET_USERSResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod, System.Reflection.MethodInfo), uSYNCDBGUID)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_SYNC_GETSYNCSETID", IsComposable:=true)>  _
    Public Function FNC_SYNC_GETSYNCSETID(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallInt")> ByVal nREMOTEDBID As System.Nullable(Of Short)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> System.Nullable(Of System.Guid)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), nREMOTEDBID).ReturnValue,System.Nullable(Of System.Guid))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_SYNC_ISPUBLISHERDB", IsComposable:=true)>  _
    Public Function FNC_SYNC_ISPUBLISHERDB() As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> System.Nullable(Of Boolean)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo)).ReturnValue,System.Nullable(Of Boolean))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_SYNC_ISSUBSCRIBERDB", IsComposable:=true)>  _
    Public Function FNC_SYNC_ISSUBSCRIBERDB() As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> System.Nullable(Of Boolean)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo)).ReturnValue,System.Nullable(Of Boolean))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_SYS_ALIASNAME", IsComposable:=true)>  _
        Public Function FNC_SYS_ALIASNAME(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cTABLENAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(64)")> ByVal cCOLUMNNAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bISCUSTOM As System.Nullable(Of Boolean)) As IQueryable(Of FNC_SYS_ALIASNAMEResult)
        Return CreateMethodCallQuery(Of FNC_SYS_ALIASNAMEResult)(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod, System.Reflection.MethodInfo), cTABLENAME, cCOLUMNNAME, bISCUSTOM)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_SYS_ALLOWDATATYPECHANGE", IsComposable:=true)>  _
    Public Function FNC_SYS_ALLOWDATATYPECHANGE(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal nTYPENUM As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cTABLENAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cCOLUMNNAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cDATATYPE As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bISCUSTOM As System.Nullable(Of Boolean)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> System.Nullable(Of Boolean)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), nTYPENUM, cTABLENAME, cCOLUMNNAME, cDATATYPE, bISCUSTOM).ReturnValue,System.Nullable(Of Boolean))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_SYS_CALENDARLEVEL", IsComposable:=true)>  _
    Public Function FNC_SYS_CALENDARLEVEL(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(64)")> ByVal cLEVEL As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> System.Nullable(Of Byte)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), cLEVEL).ReturnValue,System.Nullable(Of Byte))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_SYS_DATATYPEID", IsComposable:=true)>  _
    Public Function FNC_SYS_DATATYPEID(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal nTYPENUM As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cTABLENAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cCOLUMNNAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cDATATYPE As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bISCUSTOM As System.Nullable(Of Boolean)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> System.Nullable(Of Byte)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), nTYPENUM, cTABLENAME, cCOLUMNNAME, cDATATYPE, bISCUSTOM).ReturnValue,System.Nullable(Of Byte))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_SYS_HIERPART", IsComposable:=true)>  _
    Public Function FNC_SYS_HIERPART(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uKEYID As System.Nullable(Of System.Guid)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Char(37)")> String
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), uKEYID).ReturnValue,String)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_SYS_ISDEFINEFIELD", IsComposable:=true)>  _
    Public Function FNC_SYS_ISDEFINEFIELD(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal nTYPENUM As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cTABLENAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(64)")> ByVal cCOLUMNNAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cDATATYPE As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bISCUSTOM As System.Nullable(Of Boolean)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> System.Nullable(Of Boolean)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), nTYPENUM, cTABLENAME, cCOLUMNNAME, cDATATYPE, bISCUSTOM).ReturnValue,System.Nullable(Of Boolean))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_SYS_ISDISPLAYED", IsComposable:=true)>  _
    Public Function FNC_SYS_ISDISPLAYED(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal nTYPENUM As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cTABLENAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cCOLUMNNAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cDATATYPE As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bISCUSTOM As System.Nullable(Of Boolean)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> System.Nullable(Of Boolean)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), nTYPENUM, cTABLENAME, cCOLUMNNAME, cDATATYPE, bISCUSTOM).ReturnValue,System.Nullable(Of Boolean))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_SYS_ISPROTECTED", IsComposable:=true)>  _
    Public Function FNC_SYS_ISPROTECTED(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal nTYPENUM As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cTABLENAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cCOLUMNNAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cDATATYPE As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bISCUSTOM As System.Nullable(Of Boolean)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> System.Nullable(Of Boolean)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), nTYPENUM, cTABLENAME, cCOLUMNNAME, cDATATYPE, bISCUSTOM).ReturnValue,System.Nullable(Of Boolean))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_SYS_ISREMOVEABLE", IsComposable:=true)>  _
    Public Function FNC_SYS_ISREMOVEABLE(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal nTYPENUM As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cTABLENAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cCOLUMNNAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cDATATYPE As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bISCUSTOM As System.Nullable(Of Boolean)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> System.Nullable(Of Boolean)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), nTYPENUM, cTABLENAME, cCOLUMNNAME, cDATATYPE, bISCUSTOM).ReturnValue,System.Nullable(Of Boolean))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_SYS_ISRESIZEABLE", IsComposable:=true)>  _
    Public Function FNC_SYS_ISRESIZEABLE(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal nTYPENUM As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cTABLENAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cCOLUMNNAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cDATATYPE As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bISCUSTOM As System.Nullable(Of Boolean)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> System.Nullable(Of Boolean)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), nTYPENUM, cTABLENAME, cCOLUMNNAME, cDATATYPE, bISCUSTOM).ReturnValue,System.Nullable(Of Boolean))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_SYS_MIN_COLUMNLENGTH", IsComposable:=true)>  _
    Public Function FNC_SYS_MIN_COLUMNLENGTH(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal nTYPENUM As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cTABLENAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(64)")> ByVal cCOLUMNNAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cDATATYPE As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bISCUSTOM As System.Nullable(Of Boolean)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallInt")> System.Nullable(Of Short)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), nTYPENUM, cTABLENAME, cCOLUMNNAME, cDATATYPE, bISCUSTOM).ReturnValue,System.Nullable(Of Short))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_SYS_OLEDBTYPENUM", IsComposable:=true)>  _
    Public Function FNC_SYS_OLEDBTYPENUM(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal nTYPENUM As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cTABLENAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bTABLE_ISDISPLAYED As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(64)")> ByVal cCOLUMNNAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cDATATYPE As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bCOLUMN_ISCUSTOM As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bCOLUMN_ISDISPLAYED As System.Nullable(Of Boolean)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> System.Nullable(Of Byte)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), nTYPENUM, cTABLENAME, bTABLE_ISDISPLAYED, cCOLUMNNAME, cDATATYPE, bCOLUMN_ISCUSTOM, bCOLUMN_ISDISPLAYED).ReturnValue,System.Nullable(Of Byte))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_SYS_RECORDIDENTIFIER", IsComposable:=true)>  _
    Public Function FNC_SYS_RECORDIDENTIFIER(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal nTYPENUM As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cTABLENAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cCOLUMNNAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cDATATYPE As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bISRESET As System.Nullable(Of Boolean)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> System.Nullable(Of Byte)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), nTYPENUM, cTABLENAME, cCOLUMNNAME, cDATATYPE, bISRESET).ReturnValue,System.Nullable(Of Byte))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_SYS_SQLREGEX", IsComposable:=true)>  _
    Public Function FNC_SYS_SQLREGEX(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="INPUTSTRING", DbType:="NVarChar(2000)")> ByVal iNPUTSTRING As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="STRIPCHARS", DbType:="NVarChar(2000)")> ByVal sTRIPCHARS As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(1024)")> String
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), iNPUTSTRING, sTRIPCHARS).ReturnValue,String)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_SYS_STRIP_OLEDBNAME", IsComposable:=true)>  _
    Public Function FNC_SYS_STRIP_OLEDBNAME(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="INPUTSTRING", DbType:="NVarChar(1024)")> ByVal iNPUTSTRING As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(1024)")> String
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), iNPUTSTRING).ReturnValue,String)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_SYS_SYNCTYPENUM", IsComposable:=true)>  _
    Public Function FNC_SYS_SYNCTYPENUM(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal nTYPENUM As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cTABLENAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(64)")> ByVal cCOLUMNNAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cDATATYPE As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bISCUSTOM As System.Nullable(Of Boolean)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> System.Nullable(Of Byte)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), nTYPENUM, cTABLENAME, cCOLUMNNAME, cDATATYPE, bISCUSTOM).ReturnValue,System.Nullable(Of Byte))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_SYS_TABLE_ISDEFINEFIELD", IsComposable:=true)>  _
    Public Function FNC_SYS_TABLE_ISDEFINEFIELD(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cTABLENAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> ByVal nTYPENUM As System.Nullable(Of Byte), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal bISCUSTOM As System.Nullable(Of Boolean), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cACTION As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> System.Nullable(Of Boolean)
        Return CType(Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), cTABLENAME, nTYPENUM, bISCUSTOM, cACTION).ReturnValue,System.Nullable(Of Boolean))
    End Function
    
End Class
