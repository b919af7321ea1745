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
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_CONTACTACCESSORS", IsComposable:=true)>  _
    Public Function FNC_GET_CONTACTACCESSORS(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uCONTACTID As System.Nullable(Of System.Guid)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(MAX)")> String
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uCONTACTID)
        Return CType(result.ReturnValue,String)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_DATELIST", IsComposable:=true)>  _
    Public Function FNC_GET_DATELIST(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallDateTime")> ByVal dBEGINDATE As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallDateTime")> ByVal dENDDATE As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(10)")> ByVal cINCREMENT_TYPE As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nINCREMENT_VALUE As System.Nullable(Of Integer)) As IQueryable(Of FNC_GET_DATELISTResult)
        Return Me.CreateMethodCallQuery(Of FNC_GET_DATELISTResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), dBEGINDATE, dENDDATE, cINCREMENT_TYPE, nINCREMENT_VALUE)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_DATELIST_LIMITED", IsComposable:=true)>  _
    Public Function FNC_GET_DATELIST_LIMITED(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal dBEGINDATE As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> ByVal dENDDATE As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(10)")> ByVal cINCREMENT_TYPE As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> ByVal nINCREMENT_VALUE As System.Nullable(Of Integer)) As IQueryable(Of FNC_GET_DATELIST_LIMITEDResult)
        Return Me.CreateMethodCallQuery(Of FNC_GET_DATELIST_LIMITEDResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), dBEGINDATE, dENDDATE, cINCREMENT_TYPE, nINCREMENT_VALUE)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_DATESINRANGE", IsComposable:=true)>  _
    Public Function FNC_GET_DATESINRANGE(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="StartDate", DbType:="Date")> ByVal startDate As System.Nullable(Of Date), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="DaysForward", DbType:="Int")> ByVal daysForward As System.Nullable(Of Integer)) As IQueryable(Of FNC_GET_DATESINRANGEResult)
        Return Me.CreateMethodCallQuery(Of FNC_GET_DATESINRANGEResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), startDate, daysForward)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_DBCONFIG", IsComposable:=true)>  _
    Public Function FNC_GET_DBCONFIG(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(64)")> ByVal cSECTION As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(64)")> ByVal cNAME As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(512)")> String
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), cSECTION, cNAME)
        Return CType(result.ReturnValue,String)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_ENTITY_ASSOCIATIONCOUNT", IsComposable:=true)>  _
    Public Function FNC_GET_ENTITY_ASSOCIATIONCOUNT(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cTABLENAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(32)")> ByVal cSPILLOVER_TABLENAME As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallInt")> System.Nullable(Of Short)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), cTABLENAME, cSPILLOVER_TABLENAME)
        Return CType(result.ReturnValue,System.Nullable(Of Short))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_ENTITY_COLUMNS", IsComposable:=true)>  _
    Public Function FNC_GET_ENTITY_COLUMNS() As IQueryable(Of FNC_GET_ENTITY_COLUMNSResult)
        Return Me.CreateMethodCallQuery(Of FNC_GET_ENTITY_COLUMNSResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_ENTITY_COLUMNS_DISALLOWED", IsComposable:=true)>  _
    Public Function FNC_GET_ENTITY_COLUMNS_DISALLOWED(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="USERID", DbType:="UniqueIdentifier")> ByVal uSERID As System.Nullable(Of System.Guid)) As IQueryable(Of FNC_GET_ENTITY_COLUMNS_DISALLOWEDResult)
        Return Me.CreateMethodCallQuery(Of FNC_GET_ENTITY_COLUMNS_DISALLOWEDResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uSERID)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_GROUPACCESSORS", IsComposable:=true)>  _
    Public Function FNC_GET_GROUPACCESSORS(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uGROUPID As System.Nullable(Of System.Guid)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(MAX)")> String
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uGROUPID)
        Return CType(result.ReturnValue,String)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_HISTORY_ASSOCIATEDWITHFIELD", IsComposable:=true)>  _
    Public Function FNC_GET_HISTORY_ASSOCIATEDWITHFIELD(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uHISTORYID As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uACCESSORID As System.Nullable(Of System.Guid)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(4000)")> String
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uHISTORYID, uACCESSORID)
        Return CType(result.ReturnValue,String)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_HISTORYCONTACTS", IsComposable:=true)>  _
    Public Function FNC_GET_HISTORYCONTACTS(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uHISTORYID As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uACCESSORID As System.Nullable(Of System.Guid)) As IQueryable(Of FNC_GET_HISTORYCONTACTSResult)
        Return Me.CreateMethodCallQuery(Of FNC_GET_HISTORYCONTACTSResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uHISTORYID, uACCESSORID)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_LOCALSTRING", IsComposable:=true)>  _
    Public Function FNC_GET_LOCALSTRING(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(50)")> ByVal cSTRINGKEY As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(3000)")> String
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), cSTRINGKEY)
        Return CType(result.ReturnValue,String)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_LOCALSYNCDBGUID", IsComposable:=true)>  _
    Public Function FNC_GET_LOCALSYNCDBGUID() As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> System.Nullable(Of System.Guid)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
        Return CType(result.ReturnValue,System.Nullable(Of System.Guid))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_LOCALSYNCDBID", IsComposable:=true)>  _
    Public Function FNC_GET_LOCALSYNCDBID() As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallInt")> System.Nullable(Of Short)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
        Return CType(result.ReturnValue,System.Nullable(Of Short))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_MAX_SMALLDATETIME", IsComposable:=true)>  _
    Public Function FNC_GET_MAX_SMALLDATETIME() As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallDateTime")> System.Nullable(Of Date)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
        Return CType(result.ReturnValue,System.Nullable(Of Date))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_MAXACTIVITYLEVEL", IsComposable:=true)>  _
    Public Function FNC_GET_MAXACTIVITYLEVEL(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uACTIVITYID As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uCURRENT_ACCESSORID As System.Nullable(Of System.Guid)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> System.Nullable(Of Byte)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uACTIVITYID, uCURRENT_ACCESSORID)
        Return CType(result.ReturnValue,System.Nullable(Of Byte))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_MIN_DATETIME", IsComposable:=true)>  _
    Public Function FNC_GET_MIN_DATETIME() As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="DateTime")> System.Nullable(Of Date)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
        Return CType(result.ReturnValue,System.Nullable(Of Date))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_MYRECORD", IsComposable:=true)>  _
    Public Function FNC_GET_MYRECORD() As IQueryable(Of FNC_GET_MYRECORDResult)
        Return Me.CreateMethodCallQuery(Of FNC_GET_MYRECORDResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_NEXT_ACTIVITYTYPEID", IsComposable:=true)>  _
    Public Function FNC_GET_NEXT_ACTIVITYTYPEID() As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> System.Nullable(Of Integer)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
        Return CType(result.ReturnValue,System.Nullable(Of Integer))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_NEXT_HISTORYTYPEID", IsComposable:=true)>  _
    Public Function FNC_GET_NEXT_HISTORYTYPEID() As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Int")> System.Nullable(Of Integer)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
        Return CType(result.ReturnValue,System.Nullable(Of Integer))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_NOTE_ASSOCIATEDWITHFIELD", IsComposable:=true)>  _
    Public Function FNC_GET_NOTE_ASSOCIATEDWITHFIELD(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uNOTEID As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uACCESSORID As System.Nullable(Of System.Guid)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(4000)")> String
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uNOTEID, uACCESSORID)
        Return CType(result.ReturnValue,String)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_NOTECONTACTS", IsComposable:=true)>  _
    Public Function FNC_GET_NOTECONTACTS(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uNOTEID As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uACCESSORID As System.Nullable(Of System.Guid)) As IQueryable(Of FNC_GET_NOTECONTACTSResult)
        Return Me.CreateMethodCallQuery(Of FNC_GET_NOTECONTACTSResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uNOTEID, uACCESSORID)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_OPP_ASSOCIATED_WITH_FIELD", IsComposable:=true)>  _
    Public Function FNC_GET_OPP_ASSOCIATED_WITH_FIELD(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uACCESSORID As System.Nullable(Of System.Guid)) As IQueryable(Of FNC_GET_OPP_ASSOCIATED_WITH_FIELDResult)
        Return Me.CreateMethodCallQuery(Of FNC_GET_OPP_ASSOCIATED_WITH_FIELDResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uACCESSORID)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_OPP_ASSOCIATEDWITHFIELD", IsComposable:=true)>  _
    Public Function FNC_GET_OPP_ASSOCIATEDWITHFIELD(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uOPPORTUNITYID As System.Nullable(Of System.Guid)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(2000)")> String
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uOPPORTUNITYID)
        Return CType(result.ReturnValue,String)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_OPP_CONTACTS", IsComposable:=true)>  _
    Public Function FNC_GET_OPP_CONTACTS(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uOPPORTUNITYID As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uACCESSORID As System.Nullable(Of System.Guid), <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Char(1)")> ByVal cDELIMITER As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="Bit")> ByVal nALL_CONTACTS As System.Nullable(Of Boolean)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(MAX)")> String
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uOPPORTUNITYID, uACCESSORID, cDELIMITER, nALL_CONTACTS)
        Return CType(result.ReturnValue,String)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_OPP_PRODUCT_FIELD", IsComposable:=true)>  _
    Public Function FNC_GET_OPP_PRODUCT_FIELD() As IQueryable(Of FNC_GET_OPP_PRODUCT_FIELDResult)
        Return Me.CreateMethodCallQuery(Of FNC_GET_OPP_PRODUCT_FIELDResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_OPPORTUNITY_SECURED", IsComposable:=true)>  _
    Public Function FNC_GET_OPPORTUNITY_SECURED(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uACCESSORID As System.Nullable(Of System.Guid)) As IQueryable(Of FNC_GET_OPPORTUNITY_SECUREDResult)
        Return Me.CreateMethodCallQuery(Of FNC_GET_OPPORTUNITY_SECUREDResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uACCESSORID)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_OPPORTUNITYACCESSORS", IsComposable:=true)>  _
    Public Function FNC_GET_OPPORTUNITYACCESSORS(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uOPPORTUNITYID As System.Nullable(Of System.Guid)) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(MAX)")> String
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uOPPORTUNITYID)
        Return CType(result.ReturnValue,String)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_OPPORTUNITYCONTACTID", IsComposable:=true)>  _
    Public Function FNC_GET_OPPORTUNITYCONTACTID(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uOPPORTUNITYID As System.Nullable(Of System.Guid)) As IQueryable(Of FNC_GET_OPPORTUNITYCONTACTIDResult)
        Return Me.CreateMethodCallQuery(Of FNC_GET_OPPORTUNITYCONTACTIDResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uOPPORTUNITYID)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_OPPORTUNITYPRODUCTID", IsComposable:=true)>  _
    Public Function FNC_GET_OPPORTUNITYPRODUCTID(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> ByVal uOPPORTUNITYID As System.Nullable(Of System.Guid)) As IQueryable(Of FNC_GET_OPPORTUNITYPRODUCTIDResult)
        Return Me.CreateMethodCallQuery(Of FNC_GET_OPPORTUNITYPRODUCTIDResult)(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), uOPPORTUNITYID)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_REPORT_VIEW_COLUMNNAME", IsComposable:=true)>  _
    Public Function FNC_GET_REPORT_VIEW_COLUMNNAME(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> ByVal sTABLENAME As String, <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> ByVal sCOLUMNNAME As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(255)")> String
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), sTABLENAME, sCOLUMNNAME)
        Return CType(result.ReturnValue,String)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_REPORT_VIEW_VIEWNAME", IsComposable:=true)>  _
    Public Function FNC_GET_REPORT_VIEW_VIEWNAME(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(128)")> ByVal sTABLENAME As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(255)")> String
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), sTABLENAME)
        Return CType(result.ReturnValue,String)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_SYSCONSTANT", IsComposable:=true)>  _
    Public Function FNC_GET_SYSCONSTANT(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(64)")> ByVal cCONSTANTNAME As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="UniqueIdentifier")> System.Nullable(Of System.Guid)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), cCONSTANTNAME)
        Return CType(result.ReturnValue,System.Nullable(Of System.Guid))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_SYSLOCALMESSAGE", IsComposable:=true)>  _
    Public Function FNC_GET_SYSLOCALMESSAGE(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(64)")> ByVal cMESSAGEKEY As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="NVarChar(2000)")> String
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), cMESSAGEKEY)
        Return CType(result.ReturnValue,String)
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.FNC_GET_TABLE_ENTITYTYPE", IsComposable:=true)>  _
    Public Function FNC_GET_TABLE_ENTITYTYPE(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="VarChar(32)")> ByVal cTABLENAME As String) As <Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="TinyInt")> System.Nullable(Of Byte)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), cTABLENAME)
        Return CType(result.ReturnValue,System.Nullable(Of Byte))
    End Function
End Class
