Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions
Imports System.Reflection


Partial Public Class ACT2012Demo
    Inherits System.Data.Linq.DataContext

    <[Function](Name:="dbo.PRC_UTIL_COPYDATA_USER")>
    Public Function PRC_UTIL_COPYDATA_USER(<Parameter(DbType:="NVarChar(64)")> ByVal cNEWDBNAME As String, <Parameter(DbType:="TinyInt")> ByVal nSYNCDB_TYPENUM As System.Nullable(Of Byte), <Parameter(DbType:="Bit")> ByVal bUNVERIFY_ALLUSERS As System.Nullable(Of Boolean), <Parameter(DbType:="Bit")> ByVal bDEBUG As System.Nullable(Of Boolean)) As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod, MethodInfo), cNEWDBNAME, nSYNCDB_TYPENUM, bUNVERIFY_ALLUSERS, bDEBUG)
        Return CInt(result.ReturnValue)
    End Function

    <[Function](Name:="dbo.PRC_UTIL_DBWARMUP_QUERIES")>
    Public Function PRC_UTIL_DBWARMUP_QUERIES() As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod, MethodInfo))
        Return CInt(result.ReturnValue)
    End Function

    <[Function](Name:="dbo.PRC_WF_DELETE_COMPLETEDSCOPE")>
    Public Function PRC_WF_DELETE_COMPLETEDSCOPE(<Parameter(Name:="COMPLETEDSCOPEID", DbType:="UniqueIdentifier")> ByVal cOMPLETEDSCOPEID As System.Nullable(Of System.Guid)) As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod, MethodInfo), cOMPLETEDSCOPEID)
        Return CInt(result.ReturnValue)
    End Function

    <[Function](Name:="dbo.PRC_WF_INSERT_COMPLETEDSCOPE")>
    Public Function PRC_WF_INSERT_COMPLETEDSCOPE(<Parameter(DbType:="UniqueIdentifier")> ByVal instanceID As System.Nullable(Of System.Guid), <Parameter(Name:="COMPLETEDSCOPEID", DbType:="UniqueIdentifier")> ByVal cOMPLETEDSCOPEID As System.Nullable(Of System.Guid), <Parameter(Name:="STATE", DbType:="VarBinary(MAX)")> ByVal sTATE As System.Data.Linq.Binary) As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod, MethodInfo), instanceID, cOMPLETEDSCOPEID, sTATE)
        Return CInt(result.ReturnValue)
    End Function

    <[Function](Name:="dbo.PRC_WF_INSERT_INSTANCESTATE")>
    Public Function PRC_WF_INSERT_INSTANCESTATE(<Parameter(Name:="INSTANCESTATEID", DbType:="UniqueIdentifier")> ByVal iNSTANCESTATEID As System.Nullable(Of System.Guid), <Parameter(Name:="STATE", DbType:="Image")> ByVal sTATE As System.Data.Linq.Binary, <Parameter(Name:="STATUSNUM", DbType:="Int")> ByVal sTATUSNUM As System.Nullable(Of Integer), <Parameter(Name:="ISUNLOCKED", DbType:="Bit")> ByVal iSUNLOCKED As System.Nullable(Of Boolean), <Parameter(Name:="ISBLOCKED", DbType:="Bit")> ByVal iSBLOCKED As System.Nullable(Of Boolean), <Parameter(Name:="INFO", DbType:="NText")> ByVal iNFO As String, <Parameter(Name:="OWNERID", DbType:="UniqueIdentifier")> ByVal oWNERID As System.Nullable(Of System.Guid), <Parameter(Name:="OWNEDUNTIL", DbType:="DateTime")> ByVal oWNEDUNTIL As System.Nullable(Of Date), <Parameter(Name:="NEXTTIMER", DbType:="DateTime")> ByVal nEXTTIMER As System.Nullable(Of Date), <Parameter(Name:="USERID", DbType:="UniqueIdentifier")> ByVal uSERID As System.Nullable(Of System.Guid), <Parameter(DbType:="Int")> ByRef result As System.Nullable(Of Integer), <Parameter(DbType:="UniqueIdentifier")> ByRef currentOwnerID As System.Nullable(Of System.Guid)) As <Parameter(DbType:="Int")> Integer
        Dim result1 As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod, MethodInfo), iNSTANCESTATEID, sTATE, sTATUSNUM, iSUNLOCKED, iSBLOCKED, iNFO, oWNERID, oWNEDUNTIL, nEXTTIMER, uSERID, result, currentOwnerID)
        result = CType(result1.GetParameterValue(10),System.Nullable(Of Integer))
        currentOwnerID = CType(result1.GetParameterValue(11),System.Nullable(Of System.Guid))
        Return CInt(result1.ReturnValue)
    End Function

    <[Function](Name:="dbo.PRC_WF_RETRIEVE_A_NONBLOCKING_INSTANCESTATEID")>
    Public Function PRC_WF_RETRIEVE_A_NONBLOCKING_INSTANCESTATEID(<Parameter(Name:="USERID", DbType:="UniqueIdentifier")> ByVal uSERID As System.Nullable(Of System.Guid), <Parameter(Name:="OWNERID", DbType:="UniqueIdentifier")> ByVal oWNERID As System.Nullable(Of System.Guid), <Parameter(Name:="OWNEDUNTIL", DbType:="DateTime")> ByVal oWNEDUNTIL As System.Nullable(Of Date), <Parameter(Name:="INSTANCESTATEID", DbType:="UniqueIdentifier")> ByRef iNSTANCESTATEID As System.Nullable(Of System.Guid), <Parameter(DbType:="Bit")> ByRef found As System.Nullable(Of Boolean)) As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod, MethodInfo), uSERID, oWNERID, oWNEDUNTIL, iNSTANCESTATEID, found)
        iNSTANCESTATEID = CType(result.GetParameterValue(3),System.Nullable(Of System.Guid))
        found = CType(result.GetParameterValue(4),System.Nullable(Of Boolean))
        Return CInt(result.ReturnValue)
    End Function

    <[Function](Name:="dbo.PRC_WF_RETRIEVE_ALL_INSTANCEDESCRIPTIONS")>
    Public Function PRC_WF_RETRIEVE_ALL_INSTANCEDESCRIPTIONS(<Parameter(Name:="USERID", DbType:="UniqueIdentifier")> ByVal uSERID As System.Nullable(Of System.Guid)) As ISingleResult(Of PRC_WF_RETRIEVE_ALL_INSTANCEDESCRIPTIONSResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod, MethodInfo), uSERID)
        Return CType(result.ReturnValue,ISingleResult(Of PRC_WF_RETRIEVE_ALL_INSTANCEDESCRIPTIONSResult))
    End Function

    <[Function](Name:="dbo.PRC_WF_RETRIEVE_COMPLETEDSCOPE")>
    Public Function PRC_WF_RETRIEVE_COMPLETEDSCOPE(<Parameter(Name:="COMPLETEDSCOPEID", DbType:="UniqueIdentifier")> ByVal cOMPLETEDSCOPEID As System.Nullable(Of System.Guid), <Parameter(DbType:="Int")> ByRef result As System.Nullable(Of Integer), <Parameter(Name:="STATE", DbType:="VarBinary(MAX)")> ByRef sTATE As System.Data.Linq.Binary) As <Parameter(DbType:="Int")> Integer
        Dim result1 As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod, MethodInfo), cOMPLETEDSCOPEID, result, sTATE)
        result = CType(result1.GetParameterValue(1),System.Nullable(Of Integer))
        sTATE = CType(result1.GetParameterValue(2),System.Data.Linq.Binary)
        Return CInt(result1.ReturnValue)
    End Function

    <[Function](Name:="dbo.PRC_WF_RETRIEVE_EXPIREDTIMERIDS")>
    Public Function PRC_WF_RETRIEVE_EXPIREDTIMERIDS(<Parameter(Name:="USERID", DbType:="UniqueIdentifier")> ByVal uSERID As System.Nullable(Of System.Guid), <Parameter(Name:="OWNERID", DbType:="UniqueIdentifier")> ByVal oWNERID As System.Nullable(Of System.Guid), <Parameter(Name:="OWNEDUNTIL", DbType:="DateTime")> ByVal oWNEDUNTIL As System.Nullable(Of Date), <Parameter(DbType:="DateTime")> ByVal now As System.Nullable(Of Date)) As ISingleResult(Of PRC_WF_RETRIEVE_EXPIREDTIMERIDSResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod, MethodInfo), uSERID, oWNERID, oWNEDUNTIL, now)
        Return CType(result.ReturnValue,ISingleResult(Of PRC_WF_RETRIEVE_EXPIREDTIMERIDSResult))
    End Function

    <[Function](Name:="dbo.PRC_WF_RETRIEVE_INSTANCESTATE")>
    Public Function PRC_WF_RETRIEVE_INSTANCESTATE(<Parameter(Name:="INSTANCESTATEID", DbType:="UniqueIdentifier")> ByVal iNSTANCESTATEID As System.Nullable(Of System.Guid), <Parameter(Name:="USERID", DbType:="UniqueIdentifier")> ByVal uSERID As System.Nullable(Of System.Guid), <Parameter(Name:="OWNERID", DbType:="UniqueIdentifier")> ByVal oWNERID As System.Nullable(Of System.Guid), <Parameter(Name:="OWNEDUNTIL", DbType:="DateTime")> ByVal oWNEDUNTIL As System.Nullable(Of Date), <Parameter(DbType:="Int")> ByRef result As System.Nullable(Of Integer), <Parameter(Name:="STATE", DbType:="VarBinary(MAX)")> ByRef sTATE As System.Data.Linq.Binary, <Parameter(DbType:="UniqueIdentifier")> ByRef currentOwnerID As System.Nullable(Of System.Guid)) As <Parameter(DbType:="Int")> Integer
        Dim result1 As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod, MethodInfo), iNSTANCESTATEID, uSERID, oWNERID, oWNEDUNTIL, result, sTATE, currentOwnerID)
        result = CType(result1.GetParameterValue(4),System.Nullable(Of Integer))
        sTATE = CType(result1.GetParameterValue(5),System.Data.Linq.Binary)
        currentOwnerID = CType(result1.GetParameterValue(6),System.Nullable(Of System.Guid))
        Return CInt(result1.ReturnValue)
    End Function

    <[Function](Name:="dbo.PRC_WF_RETRIEVE_NONBLOCKING_INSTANCESTATEIDS")>
    Public Function PRC_WF_RETRIEVE_NONBLOCKING_INSTANCESTATEIDS(<Parameter(Name:="USERID", DbType:="UniqueIdentifier")> ByVal uSERID As System.Nullable(Of System.Guid), <Parameter(Name:="OWNERID", DbType:="UniqueIdentifier")> ByVal oWNERID As System.Nullable(Of System.Guid), <Parameter(Name:="OWNEDUNTIL", DbType:="DateTime")> ByVal oWNEDUNTIL As System.Nullable(Of Date), <Parameter(DbType:="DateTime")> ByVal now As System.Nullable(Of Date)) As ISingleResult(Of PRC_WF_RETRIEVE_NONBLOCKING_INSTANCESTATEIDSResult)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod, MethodInfo), uSERID, oWNERID, oWNEDUNTIL, now)
        Return CType(result.ReturnValue,ISingleResult(Of PRC_WF_RETRIEVE_NONBLOCKING_INSTANCESTATEIDSResult))
    End Function

    <[Function](Name:="dbo.PRC_WF_UNLOCK_INSTANCESTATE")>
    Public Function PRC_WF_UNLOCK_INSTANCESTATE(<Parameter(Name:="INSTANCESTATEID", DbType:="UniqueIdentifier")> ByVal iNSTANCESTATEID As System.Nullable(Of System.Guid), <Parameter(Name:="USERID", DbType:="UniqueIdentifier")> ByVal uSERID As System.Nullable(Of System.Guid), <Parameter(Name:="OWNERID", DbType:="UniqueIdentifier")> ByVal oWNERID As System.Nullable(Of System.Guid)) As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod, MethodInfo), iNSTANCESTATEID, uSERID, oWNERID)
        Return CInt(result.ReturnValue)
    End Function

    <[Function](Name:="dbo.PRC_WORKFLOW_POPULATE_ARCHIVE")>
    Public Function PRC_WORKFLOW_POPULATE_ARCHIVE(<Parameter(DbType:="UniqueIdentifier")> ByVal uINSTANCEID As System.Nullable(Of System.Guid), <Parameter(DbType:="UniqueIdentifier")> ByVal uUSERID As System.Nullable(Of System.Guid), <Parameter(DbType:="UniqueIdentifier")> ByVal uENTITYID As System.Nullable(Of System.Guid), <Parameter(DbType:="UniqueIdentifier")> ByVal uWORKFLOWDEFID As System.Nullable(Of System.Guid), <Parameter(DbType:="TinyInt")> ByVal iSTATUS As System.Nullable(Of Byte), <Parameter(DbType:="Bit")> ByVal bDEBUG As System.Nullable(Of Boolean)) As <Parameter(DbType:="Int")> Integer
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod, MethodInfo), uINSTANCEID, uUSERID, uENTITYID, uWORKFLOWDEFID, iSTATUS, bDEBUG)
        Return CInt(result.ReturnValue)
    End Function
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.ACCESSOR")>  _
Public Class ACCESSOR
    
    Private _ACCESSORID As System.Guid
    
    Private _CREATE_DATE As Date
    
    Private _CREATEUSERID As System.Guid
    
    Private _EDIT_DATE As System.Nullable(Of Date)
    
    Private _EDITUSERID As System.Nullable(Of System.Guid)
    
    Private _NAME As String
    
    Private _STATUSNUM As Byte
    
    Private _TYPENUM As Byte
    
    Private _ACCESSOR_TYPE As String
    
    Private _STATUS As String
    
    Private _RECORD_CREATOR As String
    
    Private _LAST_EDITED_BY As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property ACCESSORID() As System.Guid
        Get
            Return Me._ACCESSORID
        End Get
        Set
            If ((Me._ACCESSORID = value)  _
                        = false) Then
                Me._ACCESSORID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime NOT NULL")>  _
    Public Property CREATE_DATE() As Date
        Get
            Return Me._CREATE_DATE
        End Get
        Set
            If ((Me._CREATE_DATE = value)  _
                        = false) Then
                Me._CREATE_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property CREATEUSERID() As System.Guid
        Get
            Return Me._CREATEUSERID
        End Get
        Set
            If ((Me._CREATEUSERID = value)  _
                        = false) Then
                Me._CREATEUSERID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDIT_DATE", DbType:="DateTime")>  _
    Public Property EDIT_DATE() As System.Nullable(Of Date)
        Get
            Return Me._EDIT_DATE
        End Get
        Set
            If (Me._EDIT_DATE.Equals(value) = false) Then
                Me._EDIT_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
    Public Property EDITUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._EDITUSERID
        End Get
        Set
            If (Me._EDITUSERID.Equals(value) = false) Then
                Me._EDITUSERID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)>  _
    Public Property NAME() As String
        Get
            Return Me._NAME
        End Get
        Set
            If (String.Equals(Me._NAME, value) = false) Then
                Me._NAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUSNUM", DbType:="TinyInt NOT NULL")>  _
    Public Property STATUSNUM() As Byte
        Get
            Return Me._STATUSNUM
        End Get
        Set
            If ((Me._STATUSNUM = value)  _
                        = false) Then
                Me._STATUSNUM = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPENUM", DbType:="TinyInt NOT NULL")>  _
    Public Property TYPENUM() As Byte
        Get
            Return Me._TYPENUM
        End Get
        Set
            If ((Me._TYPENUM = value)  _
                        = false) Then
                Me._TYPENUM = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSOR_TYPE", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property ACCESSOR_TYPE() As String
        Get
            Return Me._ACCESSOR_TYPE
        End Get
        Set
            If (String.Equals(Me._ACCESSOR_TYPE, value) = false) Then
                Me._ACCESSOR_TYPE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUS", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property STATUS() As String
        Get
            Return Me._STATUS
        End Get
        Set
            If (String.Equals(Me._STATUS, value) = false) Then
                Me._STATUS = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORD_CREATOR", DbType:="NVarChar(128) NOT NULL", CanBeNull:=false)>  _
    Public Property RECORD_CREATOR() As String
        Get
            Return Me._RECORD_CREATOR
        End Get
        Set
            If (String.Equals(Me._RECORD_CREATOR, value) = false) Then
                Me._RECORD_CREATOR = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_EDITED_BY", DbType:="NVarChar(128)")>  _
    Public Property LAST_EDITED_BY() As String
        Get
            Return Me._LAST_EDITED_BY
        End Get
        Set
            If (String.Equals(Me._LAST_EDITED_BY, value) = false) Then
                Me._LAST_EDITED_BY = value
            End If
        End Set
    End Property
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.ACT_COLUMNS")>  _
Public Class ACT_COLUMNS
    
    Private _PROVIDER_VIEWNAME As String
    
    Private _VIEWNAME As String
    
    Private _FUNCTIONCOLUMN As String
    
    Private _DISPLAYNAME As String
    
    Private _PHYSICAL_COLUMN As String
    
    Private _ACTDATATYPE As String
    
    Private _PHYDATATYPE As String
    
    Private _DESCRIPTION As String
    
    Private _IS_CONVERT_UTC2LOCAL_TIME As Integer
    
    Private _LENGTH As System.Nullable(Of Integer)
    
    Private _DECIMALPRECISION As System.Nullable(Of Integer)
    
    Private _IS_DERIVED As System.Nullable(Of Boolean)
    
    Private _ISVIEWCOLUMN As System.Nullable(Of Boolean)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PROVIDER_VIEWNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property PROVIDER_VIEWNAME() As String
        Get
            Return Me._PROVIDER_VIEWNAME
        End Get
        Set
            If (String.Equals(Me._PROVIDER_VIEWNAME, value) = false) Then
                Me._PROVIDER_VIEWNAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VIEWNAME", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property VIEWNAME() As String
        Get
            Return Me._VIEWNAME
        End Get
        Set
            If (String.Equals(Me._VIEWNAME, value) = false) Then
                Me._VIEWNAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FUNCTIONCOLUMN", DbType:="NVarChar(64) NOT NULL", CanBeNull:=false)>  _
    Public Property FUNCTIONCOLUMN() As String
        Get
            Return Me._FUNCTIONCOLUMN
        End Get
        Set
            If (String.Equals(Me._FUNCTIONCOLUMN, value) = false) Then
                Me._FUNCTIONCOLUMN = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DISPLAYNAME", DbType:="NVarChar(192) NOT NULL", CanBeNull:=false)>  _
    Public Property DISPLAYNAME() As String
        Get
            Return Me._DISPLAYNAME
        End Get
        Set
            If (String.Equals(Me._DISPLAYNAME, value) = false) Then
                Me._DISPLAYNAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PHYSICAL_COLUMN", DbType:="NVarChar(97)")>  _
    Public Property PHYSICAL_COLUMN() As String
        Get
            Return Me._PHYSICAL_COLUMN
        End Get
        Set
            If (String.Equals(Me._PHYSICAL_COLUMN, value) = false) Then
                Me._PHYSICAL_COLUMN = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTDATATYPE", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
    Public Property ACTDATATYPE() As String
        Get
            Return Me._ACTDATATYPE
        End Get
        Set
            If (String.Equals(Me._ACTDATATYPE, value) = false) Then
                Me._ACTDATATYPE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PHYDATATYPE", DbType:="NVarChar(32) NOT NULL", CanBeNull:=false)>  _
    Public Property PHYDATATYPE() As String
        Get
            Return Me._PHYDATATYPE
        End Get
        Set
            If (String.Equals(Me._PHYDATATYPE, value) = false) Then
                Me._PHYDATATYPE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DESCRIPTION", DbType:="NVarChar(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property DESCRIPTION() As String
        Get
            Return Me._DESCRIPTION
        End Get
        Set
            If (String.Equals(Me._DESCRIPTION, value) = false) Then
                Me._DESCRIPTION = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_CONVERT_UTC2LOCAL_TIME", DbType:="Int NOT NULL")>  _
    Public Property IS_CONVERT_UTC2LOCAL_TIME() As Integer
        Get
            Return Me._IS_CONVERT_UTC2LOCAL_TIME
        End Get
        Set
            If ((Me._IS_CONVERT_UTC2LOCAL_TIME = value)  _
                        = false) Then
                Me._IS_CONVERT_UTC2LOCAL_TIME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LENGTH", DbType:="Int")>  _
    Public Property LENGTH() As System.Nullable(Of Integer)
        Get
            Return Me._LENGTH
        End Get
        Set
            If (Me._LENGTH.Equals(value) = false) Then
                Me._LENGTH = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DECIMALPRECISION", DbType:="Int")>  _
    Public Property DECIMALPRECISION() As System.Nullable(Of Integer)
        Get
            Return Me._DECIMALPRECISION
        End Get
        Set
            If (Me._DECIMALPRECISION.Equals(value) = false) Then
                Me._DECIMALPRECISION = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_DERIVED", DbType:="Bit")>  _
    Public Property IS_DERIVED() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_DERIVED
        End Get
        Set
            If (Me._IS_DERIVED.Equals(value) = false) Then
                Me._IS_DERIVED = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISVIEWCOLUMN", DbType:="Bit")>  _
    Public Property ISVIEWCOLUMN() As System.Nullable(Of Boolean)
        Get
            Return Me._ISVIEWCOLUMN
        End Get
        Set
            If (Me._ISVIEWCOLUMN.Equals(value) = false) Then
                Me._ISVIEWCOLUMN = value
            End If
        End Set
    End Property
End Class
