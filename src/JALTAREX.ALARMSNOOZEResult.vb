' Carries one nullable alarm snooze GUID from a query row, filled by LINQ to SQL through the
' ColumnAttribute mapping on its single property.
Option Strict On

Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Public Class JALTAREX_ALARMSNOOZEResult
    
    Private _ALARMSNOOZEALARMSNOOZEID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ALARMSNOOZE ALARMSNOOZEID", Storage:="_ALARMSNOOZEALARMSNOOZEID", DbType:="UniqueIdentifier")>  _
    Public Property ALARMSNOOZEALARMSNOOZEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ALARMSNOOZEALARMSNOOZEID
        End Get
        Set
            ' Skips the write when the incoming value equals the stored one, including when both
            ' are Nothing.
            If (Me._ALARMSNOOZEALARMSNOOZEID.Equals(value) = false) Then
                Me._ALARMSNOOZEALARMSNOOZEID = value
            End If
        End Set
    End Property
End Class
