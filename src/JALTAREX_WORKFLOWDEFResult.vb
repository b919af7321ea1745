' Holds one row of a workflow-definition query with seven nullable columns: two timestamps, four
' Guid identifiers and one flag. Each property's ColumnAttribute names the database column exactly
' as the result returns it and the private field LINQ to SQL fills from the row. The last column's
' name has a different prefix from the others, and the mapping only works if Name matches the
' result column. The setters share one pattern: they compare with the stored value and assign only
' on a difference. They do not validate, so nothing enforces that the edit date follows the
' creation date.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class JALTAREX_WORKFLOWDEFResult
    
    ''' <summary>
    ''' Both date fields are Nullable, so a definition row without an edit stamp reads back as
    ''' Nothing rather than a minimum date.
    ''' </summary>
    Private _WORKFLOWDEFINITIONCreateDate As System.Nullable(Of System.DateTime)
    
    Private _WORKFLOWDEFINITIONCREATEUSERID As System.Nullable(Of System.Guid)
    
    Private _WORKFLOWDEFINITIONEditDate As System.Nullable(Of System.DateTime)
    
    Private _WORKFLOWDEFINITIONEDITUSERID As System.Nullable(Of System.Guid)
    
    ''' <summary>
    ''' The only Boolean column here. It has three states, and Nothing means the Bit column was
    ''' NULL, not False.
    ''' </summary>
    Private _WORKFLOWDEFINITIONISPRIVATE As System.Nullable(Of Boolean)
    
    Private _WORKFLOWDEFINITIONMANAGEUSERID As System.Nullable(Of System.Guid)
    
    Private _WORKFLOWDEFWORKFLOWDEFID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="WORKFLOW DEFINITION Create Date", Storage:="_WORKFLOWDEFINITIONCreateDate", DbType:="DateTime")>  _
    Public Property WORKFLOWDEFINITIONCreateDate() As System.Nullable(Of System.DateTime)
        Get
            Return Me._WORKFLOWDEFINITIONCreateDate
        End Get
        Set
            ' Nullable(Of DateTime).Equals compares ticks, so assigning the same instant again is
            ' skipped. Nothing over a stored date counts as a difference and clears it.
            If (Me._WORKFLOWDEFINITIONCreateDate.Equals(value) = false) Then
                Me._WORKFLOWDEFINITIONCreateDate = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="WORKFLOW DEFINITION CREATEUSERID", Storage:="_WORKFLOWDEFINITIONCREATEUSERID", DbType:="UniqueIdentifier")>  _
    Public Property WORKFLOWDEFINITIONCREATEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._WORKFLOWDEFINITIONCREATEUSERID
        End Get
        Set
            If (Me._WORKFLOWDEFINITIONCREATEUSERID.Equals(value) = false) Then
                Me._WORKFLOWDEFINITIONCREATEUSERID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="WORKFLOW DEFINITION Edit Date", Storage:="_WORKFLOWDEFINITIONEditDate", DbType:="DateTime")>  _
    Public Property WORKFLOWDEFINITIONEditDate() As System.Nullable(Of System.DateTime)
        Get
            Return Me._WORKFLOWDEFINITIONEditDate
        End Get
        Set
            If (Me._WORKFLOWDEFINITIONEditDate.Equals(value) = false) Then
                Me._WORKFLOWDEFINITIONEditDate = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="WORKFLOW DEFINITION EDITUSERID", Storage:="_WORKFLOWDEFINITIONEDITUSERID", DbType:="UniqueIdentifier")>  _
    Public Property WORKFLOWDEFINITIONEDITUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._WORKFLOWDEFINITIONEDITUSERID
        End Get
        Set
            If (Me._WORKFLOWDEFINITIONEDITUSERID.Equals(value) = false) Then
                Me._WORKFLOWDEFINITIONEDITUSERID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="WORKFLOW DEFINITION ISPRIVATE", Storage:="_WORKFLOWDEFINITIONISPRIVATE", DbType:="Bit")>  _
    Public Property WORKFLOWDEFINITIONISPRIVATE() As System.Nullable(Of Boolean)
        Get
            Return Me._WORKFLOWDEFINITIONISPRIVATE
        End Get
        Set
            ' Assigning False over Nothing counts as a change and is stored, because an empty
            ' Nullable never equals a value.
            If (Me._WORKFLOWDEFINITIONISPRIVATE.Equals(value) = false) Then
                Me._WORKFLOWDEFINITIONISPRIVATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="WORKFLOW DEFINITION MANAGEUSERID", Storage:="_WORKFLOWDEFINITIONMANAGEUSERID", DbType:="UniqueIdentifier")>  _
    Public Property WORKFLOWDEFINITIONMANAGEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._WORKFLOWDEFINITIONMANAGEUSERID
        End Get
        Set
            If (Me._WORKFLOWDEFINITIONMANAGEUSERID.Equals(value) = false) Then
                Me._WORKFLOWDEFINITIONMANAGEUSERID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The column name here starts with a different prefix from the other six. Renaming it on
    ''' either side breaks the mapping, and the field would then stay Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="WORKFLOWDEF WORKFLOWDEFID", Storage:="_WORKFLOWDEFWORKFLOWDEFID", DbType:="UniqueIdentifier")>  _
    Public Property WORKFLOWDEFWORKFLOWDEFID() As System.Nullable(Of System.Guid)
        Get
            Return Me._WORKFLOWDEFWORKFLOWDEFID
        End Get
        Set
            If (Me._WORKFLOWDEFWORKFLOWDEFID.Equals(value) = false) Then
                Me._WORKFLOWDEFWORKFLOWDEFID = value
            End If
        End Set
    End Property
End Class
