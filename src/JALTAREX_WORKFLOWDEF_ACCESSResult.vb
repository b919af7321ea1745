Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' Holds one query row with a short access-level string and a nullable Guid identifier, each mapped
''' by ColumnAttribute to its spaced column name and backing field. Setters write only when the
''' value changes.
''' </summary>
Public Class JALTAREX_WORKFLOWDEF_ACCESSResult
    
    Private _WORKFLOWDEFACCESSAccessLevel As String
    
    Private _WORKFLOWDEFACCESSWorkflowdefid As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="WORKFLOWDEF ACCESS Access Level", Storage:="_WORKFLOWDEFACCESSAccessLevel", DbType:="NVarChar(7)")>  _
    Public Property WORKFLOWDEFACCESSAccessLevel() As String
        Get
            Return Me._WORKFLOWDEFACCESSAccessLevel
        End Get
        Set
            ' The comparison is ordinal and case-sensitive, so "READ" over "Read" is stored as a
            ' change. NVarChar(7) is mapping metadata only: this setter does not limit the length.
            If (String.Equals(Me._WORKFLOWDEFACCESSAccessLevel, value) = false) Then
                Me._WORKFLOWDEFACCESSAccessLevel = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="WORKFLOWDEF ACCESS Workflowdefid", Storage:="_WORKFLOWDEFACCESSWorkflowdefid", DbType:="UniqueIdentifier")>  _
    Public Property WORKFLOWDEFACCESSWorkflowdefid() As System.Nullable(Of System.Guid)
        Get
            Return Me._WORKFLOWDEFACCESSWorkflowdefid
        End Get
        Set
            If (Me._WORKFLOWDEFACCESSWorkflowdefid.Equals(value) = false) Then
                Me._WORKFLOWDEFACCESSWorkflowdefid = value
            End If
        End Set
    End Property
End Class
