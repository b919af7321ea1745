Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions
Imports System.Reflection
Imports System.Xml.Linq

Partial Public Class ACT2012Demo
    Inherits System.Data.Linq.DataContext
    
    <[Function](Name:="dbo.PRC_DEL_ACCESSOR")>  _
    Public Function PRC_DEL_ACCESSOR(<Parameter(DbType:="UniqueIdentifier")> uACCESSORID As System.Nullable(Of System.Guid), <Parameter(DbType:="Bit")> bRETAIN_CONTACT As System.Nullable(Of Boolean), <Parameter(DbType:="UniqueIdentifier")> uEDITUSERID As System.Nullable(Of System.Guid), <Parameter(DbType:="DateTime")> dEDITDATE As System.Nullable(Of System.DateTime), <Parameter(DbType:="Bit")> bDEBUG As System.Nullable(Of Boolean)) As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uACCESSORID, bRETAIN_CONTACT, uEDITUSERID, dEDITDATE, bDEBUG)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.PRC_DEL_SYSCOLUMN")>  _
    <ResultType(GetType(PRC_DEL_SYSCOLUMNResult))>  _
    Public Function PRC_DEL_SYSCOLUMN(<Parameter(DbType:="UniqueIdentifier")> uCOLUMNID As System.Nullable(Of System.Guid), <Parameter(DbType:="Char(1)")> cACTION As String, <Parameter(DbType:="Char(10)")> ByRef cDELETE_STATUS As String, <Parameter(DbType:="Char(10)")> ByRef cDELETE_POSSIBLE As String, <Parameter(DbType:="Bit")> bDEBUG As System.Nullable(Of Boolean)) As IMultipleResults
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uCOLUMNID, cACTION, cDELETE_STATUS, cDELETE_POSSIBLE, bDEBUG)
        cDELETE_STATUS = CType(result.GetParameterValue(2),String)
        cDELETE_POSSIBLE = CType(result.GetParameterValue(3),String)
        Return CType(result.ReturnValue,IMultipleResults)
    End Function
    
    <[Function](Name:="dbo.PRC_DEL_SYSTABLE")>  _
    <ResultType(GetType(PRC_DEL_SYSTABLEResult))>  _
    Public Function PRC_DEL_SYSTABLE(<Parameter(DbType:="UniqueIdentifier")> uTABLEID As System.Nullable(Of System.Guid), <Parameter(DbType:="Char(1)")> cACTION As String, <Parameter(DbType:="Char(4)")> ByRef cDELETE_STATUS As String, <Parameter(DbType:="Char(4)")> ByRef cDELETE_POSSIBLE As String) As IMultipleResults
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uTABLEID, cACTION, cDELETE_STATUS, cDELETE_POSSIBLE)
        cDELETE_STATUS = CType(result.GetParameterValue(2),String)
        cDELETE_POSSIBLE = CType(result.GetParameterValue(3),String)
        Return CType(result.ReturnValue,IMultipleResults)
    End Function
    
    <[Function](Name:="dbo.PRC_DEL_USERSESSION")>  _
    Public Function PRC_DEL_USERSESSION(<Parameter(DbType:="UniqueIdentifier")> uACCESSORID As System.Nullable(Of System.Guid), <Parameter(DbType:="UniqueIdentifier")> uUSERSESSIONID As System.Nullable(Of System.Guid), <Parameter(DbType:="NVarChar(64)")> cHOSTNAME As String, <Parameter(DbType:="NVarChar(128)")> cAPPLICATION As String) As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uACCESSORID, uUSERSESSIONID, cHOSTNAME, cAPPLICATION)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.PRC_DELETE_SAMPLEGROUPS")>  _
    Public Function PRC_DELETE_SAMPLEGROUPS() As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.PRC_dtSearch_FILTER_HITS")>  _
    <ResultType(GetType(PRC_dtSearch_FILTER_HITSResult2))>  _
    <ResultType(GetType(PRC_dtSearch_FILTER_HITSResult4))>  _
    <ResultType(GetType(PRC_dtSearch_FILTER_HITSResult1))>  _
    <ResultType(GetType(PRC_dtSearch_FILTER_HITSResult3))>  _
    Public Function PRC_dtSearch_FILTER_HITS(<Parameter(Name:="XML", DbType:="Xml")> xML As System.Xml.Linq.XElement, <Parameter(Name:="UserID", DbType:="UniqueIdentifier")> userID As System.Nullable(Of System.Guid), <Parameter(DbType:="TinyInt")> debug As System.Nullable(Of Byte)) As IMultipleResults
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), xML, userID, debug)
        Return CType(result.ReturnValue,IMultipleResults)
    End Function
    
    <[Function](Name:="dbo.PRC_GET_DBLOCKINFO")>  _
    Public Function PRC_GET_DBLOCKINFO(<Parameter(DbType:="UniqueIdentifier")> uUSERSESSIONID As System.Nullable(Of System.Guid)) As ISingleResult(Of PRC_GET_DBLOCKINFOResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uUSERSESSIONID)
        Return CType(result.ReturnValue,ISingleResult(Of PRC_GET_DBLOCKINFOResult))
    End Function
    
    <[Function](Name:="dbo.PRC_GET_SERVER_GMTDELTA")>  _
    Public Function PRC_GET_SERVER_GMTDELTA(<Parameter(DbType:="Int")> ByRef nGMTDELTA As System.Nullable(Of Integer)) As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), nGMTDELTA)
        nGMTDELTA = CType(result.GetParameterValue(0),System.Nullable(Of Integer))
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.PRC_GET_USERSESSION")>  _
    Public Function PRC_GET_USERSESSION(<Parameter(DbType:="NVarChar(128)")> cAPPLICATION As String, <Parameter(DbType:="Bit")> bDEBUG As System.Nullable(Of Boolean)) As ISingleResult(Of PRC_GET_USERSESSIONResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), cAPPLICATION, bDEBUG)
        Return CType(result.ReturnValue,ISingleResult(Of PRC_GET_USERSESSIONResult))
    End Function
    
    <[Function](Name:="dbo.PRC_INSERT_SAMPLEGROUPS")>  _
    Public Function PRC_INSERT_SAMPLEGROUPS() As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.PRC_INSERT_UNTITLEDCOMPANY")>  _
    Public Function PRC_INSERT_UNTITLEDCOMPANY() As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.PRC_INSERT_UNTITLEDGROUP")>  _
    Public Function PRC_INSERT_UNTITLEDGROUP() As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.PRC_MAINT_DBLOCK")>  _
    Public Function PRC_MAINT_DBLOCK(<Parameter(DbType:="TinyInt")> nLOCKTYPE As System.Nullable(Of Byte), <Parameter(DbType:="UniqueIdentifier")> uACCESSORID As System.Nullable(Of System.Guid), <Parameter(DbType:="Int")> nPENDING_MINUTES As System.Nullable(Of Integer), <Parameter(DbType:="Int")> nREASONCODE As System.Nullable(Of Integer), <Parameter(DbType:="NVarChar(256)")> cCOMMENTS As String) As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), nLOCKTYPE, uACCESSORID, nPENDING_MINUTES, nREASONCODE, cCOMMENTS)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.PRC_MAINT_DBSIZE")>  _
    <ResultType(GetType(PRC_MAINT_DBSIZEResult3))>  _
    <ResultType(GetType(PRC_MAINT_DBSIZEResult2))>  _
    <ResultType(GetType(PRC_MAINT_DBSIZEResult1))>  _
    Public Function PRC_MAINT_DBSIZE(<Parameter(Name:="cTYPE", DbType:="NVarChar(24)")> [cTYPE] As String, <Parameter(DbType:="Bit")> bDEBUG As System.Nullable(Of Boolean)) As IMultipleResults
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), [cTYPE], bDEBUG)
        Return CType(result.ReturnValue,IMultipleResults)
    End Function
    
    <[Function](Name:="dbo.PRC_MAINT_DROP_VIEW_FUNCTION")>  _
    Public Function PRC_MAINT_DROP_VIEW_FUNCTION(<Parameter(DbType:="NVarChar(64)")> cPARM_TABLENAME As String, <Parameter(DbType:="Bit")> bDEBUG As System.Nullable(Of Boolean)) As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), cPARM_TABLENAME, bDEBUG)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.PRC_MAINT_DROPCOLUMNCONSTRAINTS")>  _
    Public Function PRC_MAINT_DROPCOLUMNCONSTRAINTS(<Parameter(DbType:="NVarChar(32)")> cTABLENAME As String, <Parameter(DbType:="NVarChar(64)")> cCOLUMNNAME As String, <Parameter(DbType:="Bit")> bDEBUG As System.Nullable(Of Boolean)) As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), cTABLENAME, cCOLUMNNAME, bDEBUG)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.PRC_MAINT_DROPTABLECONSTRAINTS")>  _
    Public Function PRC_MAINT_DROPTABLECONSTRAINTS(<Parameter(DbType:="NVarChar(32)")> cTABLENAME As String, <Parameter(DbType:="Int")> nCHILD_PARENT As System.Nullable(Of Integer), <Parameter(DbType:="Bit")> bPRINT_DEBUG As System.Nullable(Of Boolean)) As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), cTABLENAME, nCHILD_PARENT, bPRINT_DEBUG)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.PRC_MAINT_PURGE_EVENTLOGS")>  _
    Public Function PRC_MAINT_PURGE_EVENTLOGS(<Parameter(DbType:="Bit")> bDEBUG As System.Nullable(Of Boolean)) As ISingleResult(Of PRC_MAINT_PURGE_EVENTLOGSResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), bDEBUG)
        Return CType(result.ReturnValue,ISingleResult(Of PRC_MAINT_PURGE_EVENTLOGSResult))
    End Function
    
    <[Function](Name:="dbo.PRC_MAINT_REINDEX")>  _
    Public Function PRC_MAINT_REINDEX(<Parameter(DbType:="NVarChar(64)")> cTABLENAME As String, <Parameter(DbType:="Bit")> bISONLINE_REINDEX As System.Nullable(Of Boolean), <Parameter(DbType:="Bit")> bISVERBOSE As System.Nullable(Of Boolean), <Parameter(DbType:="Bit")> bDEBUG As System.Nullable(Of Boolean)) As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), cTABLENAME, bISONLINE_REINDEX, bISVERBOSE, bDEBUG)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.PRC_MAINT_REINDEXCHECK")>  _
    Public Function PRC_MAINT_REINDEXCHECK(<Parameter(DbType:="NVarChar(64)")> cTABLENAME As String, <Parameter(DbType:="TinyInt")> ByRef nRECOMMENDATION As System.Nullable(Of Byte), <Parameter(DbType:="Bit")> bISVERBOSE As System.Nullable(Of Boolean), <Parameter(DbType:="Bit")> bDEBUG As System.Nullable(Of Boolean)) As ISingleResult(Of PRC_MAINT_REINDEXCHECKResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), cTABLENAME, nRECOMMENDATION, bISVERBOSE, bDEBUG)
        nRECOMMENDATION = CType(result.GetParameterValue(1),System.Nullable(Of Byte))
        Return CType(result.ReturnValue,ISingleResult(Of PRC_MAINT_REINDEXCHECKResult))
    End Function
    
    <[Function](Name:="dbo.PRC_MAINT_UPDATESTATISTICS")>  _
    Public Function PRC_MAINT_UPDATESTATISTICS(<Parameter(DbType:="NVarChar(32)")> cTABLENAME As String, <Parameter(DbType:="NVarChar(16)")> cUPDATE_TYPE As String, <Parameter(DbType:="Bit")> bDEBUG As System.Nullable(Of Boolean)) As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), cTABLENAME, cUPDATE_TYPE, bDEBUG)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.PRC_MAINT_WHOLOCK")>  _
    <ResultType(GetType(PRC_MAINT_WHOLOCKResult2))>  _
    <ResultType(GetType(PRC_MAINT_WHOLOCKResult1))>  _
    Public Function PRC_MAINT_WHOLOCK() As IMultipleResults
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
        Return CType(result.ReturnValue,IMultipleResults)
    End Function
    
    <[Function](Name:="dbo.PRC_MAKE_ASSOC_INSTRIGGER")>  _
    Public Function PRC_MAKE_ASSOC_INSTRIGGER(<Parameter(DbType:="NVarChar(64)")> cPARM_TABLENAME As String, <Parameter(DbType:="Bit")> bDEBUG As System.Nullable(Of Boolean)) As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), cPARM_TABLENAME, bDEBUG)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.PRC_MAKE_ENTITYACCESSORS_FUNCTION")>  _
    Public Function PRC_MAKE_ENTITYACCESSORS_FUNCTION(<Parameter(DbType:="NVarChar(64)")> cPARM_TABLENAME As String, <Parameter(DbType:="Bit")> bDEBUG As System.Nullable(Of Boolean)) As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), cPARM_TABLENAME, bDEBUG)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.PRC_SET_ACTIVEDATABASE")>  _
    Public Function PRC_SET_ACTIVEDATABASE(<Parameter(DbType:="NVarChar(64)")> cDATABASENAME As String, <Parameter(DbType:="DateTime")> dLOGONDATE As System.Nullable(Of System.DateTime), <Parameter(DbType:="NVarChar(64)")> cHOSTNAME As String, <Parameter(DbType:="NVarChar(128)")> cACTUSER As String, <Parameter(DbType:="NVarChar(128)")> cAPPNAME As String, <Parameter(DbType:="NVarChar(32)")> cAPPVERSION As String, <Parameter(DbType:="NVarChar(256)")> cLOGONCOMMENT As String) As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), cDATABASENAME, dLOGONDATE, cHOSTNAME, cACTUSER, cAPPNAME, cAPPVERSION, cLOGONCOMMENT)
        Return CType(result.ReturnValue,Integer)
    End Function
    
    <[Function](Name:="dbo.PRC_SET_SQLTRACE")>  _
    Public Function PRC_SET_SQLTRACE(<Parameter(DbType:="VarChar(64)")> cOBJECTNAME As String, <Parameter(DbType:="VarChar(128)")> cMISC_INFO As String, <Parameter(DbType:="NVarChar(MAX)")> cSQLSTMT As String) As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), cOBJECTNAME, cMISC_INFO, cSQLSTMT)
        Return CType(result.ReturnValue,Integer)
    End Function
End Class
