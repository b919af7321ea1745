' Holds one row of a query result that carries an activity series item identifier, its create and
' edit timestamps, and the GUIDs of the creating, editing and organizing users. LINQ to SQL fills
' each property through its ColumnAttribute. The attribute's Storage argument names the private
' field, so materialization writes the fields directly and the setters run only when other code
' assigns a value. Every column type is Nullable, so a SQL NULL arrives as Nothing rather than an
' empty Guid or a default Date. No call order is required, and properties can be read or set in
' any sequence.
Option Strict On

Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


''' <summary>
''' Has no TableAttribute, so LINQ to SQL treats it as a shape for query output and does not track
''' its instances for updates.
''' </summary>
Public Class JALTAREX_ACTIVITYSERIESITEMResult
    
    Private _ACTIVITYSERIESITEMACTIVITYSERIESITEMID As System.Nullable(Of System.Guid)
    
    Private _ACTIVITYSERIESITEMCreateDate As System.Nullable(Of Date)
    
    Private _ACTIVITYSERIESITEMCREATEUSERID As System.Nullable(Of System.Guid)
    
    Private _ACTIVITYSERIESITEMEditDate As System.Nullable(Of Date)
    
    Private _ACTIVITYSERIESITEMEDITUSERID As System.Nullable(Of System.Guid)
    
    Private _ACTIVITYSERIESITEMORGANIZEUSERID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        ' LINQ to SQL needs this parameterless constructor to create an instance before it writes
        ' the fields; adding required parameters would stop materialization.
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The Name text must match the result column exactly, spaces included: a column named
    ''' ACTIVITYSERIESITEM ACTIVITYSERIESITEMID binds here, but one with different spacing does not.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITYSERIESITEM ACTIVITYSERIESITEMID", Storage:="_ACTIVITYSERIESITEMACTIVITYSERIESITEMID", DbType:="UniqueIdentifier")>  _
    Public Property ACTIVITYSERIESITEMACTIVITYSERIESITEMID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACTIVITYSERIESITEMACTIVITYSERIESITEMID
        End Get
        Set
            ' Nullable Equals is true when both sides lack a value or both hold the same Guid. So
            ' Nothing over Nothing is skipped, while a Guid over Nothing is stored.
            If (Me._ACTIVITYSERIESITEMACTIVITYSERIESITEMID.Equals(value) = false) Then
                Me._ACTIVITYSERIESITEMACTIVITYSERIESITEMID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY SERIES ITEM Create Date", Storage:="_ACTIVITYSERIESITEMCreateDate", DbType:="DateTime")>  _
    Public Property ACTIVITYSERIESITEMCreateDate() As System.Nullable(Of Date)
        Get
            Return Me._ACTIVITYSERIESITEMCreateDate
        End Get
        Set
            If (Me._ACTIVITYSERIESITEMCreateDate.Equals(value) = false) Then
                Me._ACTIVITYSERIESITEMCreateDate = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY SERIES ITEM CREATEUSERID", Storage:="_ACTIVITYSERIESITEMCREATEUSERID", DbType:="UniqueIdentifier")>  _
    Public Property ACTIVITYSERIESITEMCREATEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACTIVITYSERIESITEMCREATEUSERID
        End Get
        Set
            If (Me._ACTIVITYSERIESITEMCREATEUSERID.Equals(value) = false) Then
                Me._ACTIVITYSERIESITEMCREATEUSERID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY SERIES ITEM Edit Date", Storage:="_ACTIVITYSERIESITEMEditDate", DbType:="DateTime")>  _
    Public Property ACTIVITYSERIESITEMEditDate() As System.Nullable(Of Date)
        Get
            Return Me._ACTIVITYSERIESITEMEditDate
        End Get
        Set
            If (Me._ACTIVITYSERIESITEMEditDate.Equals(value) = false) Then
                Me._ACTIVITYSERIESITEMEditDate = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY SERIES ITEM EDITUSERID", Storage:="_ACTIVITYSERIESITEMEDITUSERID", DbType:="UniqueIdentifier")>  _
    Public Property ACTIVITYSERIESITEMEDITUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACTIVITYSERIESITEMEDITUSERID
        End Get
        Set
            If (Me._ACTIVITYSERIESITEMEDITUSERID.Equals(value) = false) Then
                Me._ACTIVITYSERIESITEMEDITUSERID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITYSERIESITEM ORGANIZEUSERID", Storage:="_ACTIVITYSERIESITEMORGANIZEUSERID", DbType:="UniqueIdentifier")>  _
    Public Property ACTIVITYSERIESITEMORGANIZEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACTIVITYSERIESITEMORGANIZEUSERID
        End Get
        Set
            If (Me._ACTIVITYSERIESITEMORGANIZEUSERID.Equals(value) = false) Then
                Me._ACTIVITYSERIESITEMORGANIZEUSERID = value
            End If
        End Set
    End Property
End Class
