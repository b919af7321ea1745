' Holds one result row of a nullable GUID and two text columns of up to 64 characters each, which
' LINQ to SQL fills through the ColumnAttribute mappings. The string properties compare with the
' shared String.Equals, while the GUID property uses Nullable Equals.
Imports System.Data.SqlClient
Imports Act.Framework.Common.DataAccess
Imports Act.Framework.Common
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient
Imports System.Data.Linq.Mapping
Public Class JALTAREX_OPPORTUNITY_STAGE_PROCESSResult

    Private _OPPORTUNITYSTAGEPROCESSOpportunityid As Nullable(Of System.Guid)

    Private _OPPORTUNITYSTAGEPROCESSProcess As String

    Private _OPPORTUNITYSTAGEPROCESSStage As String

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY STAGE PROCESS Opportunityid", Storage:="_OPPORTUNITYSTAGEPROCESSOpportunityid", DbType:="UniqueIdentifier")>
    Public Property OPPORTUNITYSTAGEPROCESSOpportunityid() As Nullable(Of System.Guid)
        Get
            Return Me._OPPORTUNITYSTAGEPROCESSOpportunityid
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            If (Me._OPPORTUNITYSTAGEPROCESSOpportunityid.Equals(value) = False) Then
                Me._OPPORTUNITYSTAGEPROCESSOpportunityid = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(64) describes the column only, and the setter accepts a string of any length
    ''' without trimming or checking it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY STAGE PROCESS Process", Storage:="_OPPORTUNITYSTAGEPROCESSProcess", DbType:="NVarChar(64)")>
    Public Property OPPORTUNITYSTAGEPROCESSProcess() As String
        Get
            Return Me._OPPORTUNITYSTAGEPROCESSProcess
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals is ordinal, case-sensitive and null-safe. Nothing over
            ' Nothing counts as equal and is skipped, while "" over Nothing or "Open" over "open"
            ' counts as a change and is stored.
            If (String.Equals(Me._OPPORTUNITYSTAGEPROCESSProcess, value) = False) Then
                Me._OPPORTUNITYSTAGEPROCESSProcess = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY STAGE PROCESS Stage", Storage:="_OPPORTUNITYSTAGEPROCESSStage", DbType:="NVarChar(64)")>
    Public Property OPPORTUNITYSTAGEPROCESSStage() As String
        Get
            Return Me._OPPORTUNITYSTAGEPROCESSStage
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._OPPORTUNITYSTAGEPROCESSStage, value) = False) Then
                Me._OPPORTUNITYSTAGEPROCESSStage = value
            End If
        End Set
    End Property

End Class
