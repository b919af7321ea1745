' Carries a pair of nullable GUIDs from one query row, an activity identifier and a scheduled-for
' identifier, each filled by LINQ to SQL through its ColumnAttribute. Either value may be Nothing
' independently, and the class does not require both to be present.
Option Strict On

Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Public Class JALTAREX_AL_SCHEDULEDFORResult
    
    Private _ALSCHEDULEDFORAL_ACTIVITYID As System.Nullable(Of System.Guid)
    
    Private _ALSCHEDULEDFORSCHEDULEDFORID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="AL SCHEDULEDFOR AL_ACTIVITYID", Storage:="_ALSCHEDULEDFORAL_ACTIVITYID", DbType:="UniqueIdentifier")>  _
    Public Property ALSCHEDULEDFORAL_ACTIVITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ALSCHEDULEDFORAL_ACTIVITYID
        End Get
        Set
            If (Me._ALSCHEDULEDFORAL_ACTIVITYID.Equals(value) = false) Then
                Me._ALSCHEDULEDFORAL_ACTIVITYID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Changing this Name or Storage text breaks the binding: Storage must name an existing field
    ''' of matching type, here _ALSCHEDULEDFORSCHEDULEDFORID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="AL SCHEDULEDFOR SCHEDULEDFORID", Storage:="_ALSCHEDULEDFORSCHEDULEDFORID", DbType:="UniqueIdentifier")>  _
    Public Property ALSCHEDULEDFORSCHEDULEDFORID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ALSCHEDULEDFORSCHEDULEDFORID
        End Get
        Set
            If (Me._ALSCHEDULEDFORSCHEDULEDFORID.Equals(value) = false) Then
                Me._ALSCHEDULEDFORSCHEDULEDFORID = value
            End If
        End Set
    End Property
End Class
