' Carries one query row's activity GUID and creation timestamp from the AL ACTIVITY EXTERNALID
' columns. Both are nullable, and LINQ to SQL fills them directly into the backing fields named by
' Storage.
Option Strict On

Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Public Class JALTAREX_AL_ACTIVITY_EXTERNALIDResult
    
    Private _ALACTIVITYEXTERNALIDACTIVITYID As System.Nullable(Of System.Guid)
    
    Private _ALACTIVITYEXTERNALIDCreateDate As System.Nullable(Of Date)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="AL ACTIVITY EXTERNALID ACTIVITYID", Storage:="_ALACTIVITYEXTERNALIDACTIVITYID", DbType:="UniqueIdentifier")>  _
    Public Property ALACTIVITYEXTERNALIDACTIVITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ALACTIVITYEXTERNALIDACTIVITYID
        End Get
        Set
            If (Me._ALACTIVITYEXTERNALIDACTIVITYID.Equals(value) = false) Then
                Me._ALACTIVITYEXTERNALIDACTIVITYID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="AL ACTIVITY EXTERNALID Create Date", Storage:="_ALACTIVITYEXTERNALIDCreateDate", DbType:="DateTime")>  _
    Public Property ALACTIVITYEXTERNALIDCreateDate() As System.Nullable(Of Date)
        Get
            Return Me._ALACTIVITYEXTERNALIDCreateDate
        End Get
        Set
            ' Date equality compares tick counts and ignores Kind. A value with the same ticks
            ' marked Utc instead of Local therefore counts as equal and is not written.
            If (Me._ALACTIVITYEXTERNALIDCreateDate.Equals(value) = false) Then
                Me._ALACTIVITYEXTERNALIDCreateDate = value
            End If
        End Set
    End Property
End Class
