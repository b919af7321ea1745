' Carries two nullable GUIDs from one query row, an activity identifier and an organizing user
' identifier, each bound by LINQ to SQL to a column name containing spaces. The two properties are
' independent: nothing links or validates one against the other, and either may be Nothing.
Option Strict On

Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Public Class JALTAREX_AL_ACTIVITYResult
    
    Private _ALACTIVITYAL_ACTIVITYID As System.Nullable(Of System.Guid)
    
    Private _ALACTIVITYORGANIZEUSERID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="AL ACTIVITY AL_ACTIVITYID", Storage:="_ALACTIVITYAL_ACTIVITYID", DbType:="UniqueIdentifier")>  _
    Public Property ALACTIVITYAL_ACTIVITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ALACTIVITYAL_ACTIVITYID
        End Get
        Set
            If (Me._ALACTIVITYAL_ACTIVITYID.Equals(value) = false) Then
                Me._ALACTIVITYAL_ACTIVITYID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The mapped name is AL ACTIVITY ORGANIZEUSERID while the property name drops the spaces.
    ''' Editing the Name text changes which column binds, whereas renaming the property does not
    ''' affect mapping.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="AL ACTIVITY ORGANIZEUSERID", Storage:="_ALACTIVITYORGANIZEUSERID", DbType:="UniqueIdentifier")>  _
    Public Property ALACTIVITYORGANIZEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ALACTIVITYORGANIZEUSERID
        End Get
        Set
            If (Me._ALACTIVITYORGANIZEUSERID.Equals(value) = false) Then
                Me._ALACTIVITYORGANIZEUSERID = value
            End If
        End Set
    End Property
End Class
