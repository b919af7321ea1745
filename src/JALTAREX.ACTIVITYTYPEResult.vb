' Holds one row of activity type data from a query: active and custom flags, name and description
' text, GUID and numeric identifiers, created and edited timestamps, and a picklist GUID. LINQ to
' SQL fills it through ColumnAttribute mappings whose Storage arguments name the private fields,
' so materialization bypasses the setters. Value-typed columns are Nullable, and the two text
' columns are plain Strings in which Nothing stands for SQL NULL. Setters compare before
' assigning, using Nullable Equals for value types and String.Equals for text.
Option Strict On

Imports System
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


''' <summary>
''' Has no TableAttribute, so instances are filled from query output but are not tracked as table
''' entities.
''' </summary>
Public Class JALTAREX_ACTIVITYTYPEResult
    
    Private _ACTIVITYTYPESActive As System.Nullable(Of Boolean)
    
    Private _ACTIVITYTYPEACTIVITYTYPEGUID As System.Nullable(Of System.Guid)
    
    ''' <summary>
    ''' Short matches the SmallInt column, so values range from -32768 to 32767. Under Option Strict
    ''' On, assigning an Integer here needs an explicit narrowing conversion, which throws on
    ''' overflow when checks are on.
    ''' </summary>
    Private _ACTIVITYTYPEACTIVITYTYPEID As System.Nullable(Of Short)
    
    Private _ACTIVITYTYPESCreatedOn As System.Nullable(Of Date)
    
    Private _ACTIVITYTYPESCustom As System.Nullable(Of Boolean)
    
    Private _ACTIVITYTYPESDESCRIPTION As String
    
    Private _ACTIVITYTYPESEditedOn As System.Nullable(Of Date)
    
    Private _ACTIVITYTYPESName As String
    
    Private _ACTIVITYTYPEREGARDING_PICKLISTID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Bit maps to a three-state Nullable Boolean: True, False, or Nothing when the column is NULL.
    ''' Callers must decide how to treat Nothing rather than assume False.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY TYPES Active", Storage:="_ACTIVITYTYPESActive", DbType:="Bit")>  _
    Public Property ACTIVITYTYPESActive() As System.Nullable(Of Boolean)
        Get
            Return Me._ACTIVITYTYPESActive
        End Get
        Set
            If (Me._ACTIVITYTYPESActive.Equals(value) = false) Then
                Me._ACTIVITYTYPESActive = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITYTYPE ACTIVITYTYPEGUID", Storage:="_ACTIVITYTYPEACTIVITYTYPEGUID", DbType:="UniqueIdentifier")>  _
    Public Property ACTIVITYTYPEACTIVITYTYPEGUID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACTIVITYTYPEACTIVITYTYPEGUID
        End Get
        Set
            If (Me._ACTIVITYTYPEACTIVITYTYPEGUID.Equals(value) = false) Then
                Me._ACTIVITYTYPEACTIVITYTYPEGUID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITYTYPE ACTIVITYTYPEID", Storage:="_ACTIVITYTYPEACTIVITYTYPEID", DbType:="SmallInt")>  _
    Public Property ACTIVITYTYPEACTIVITYTYPEID() As System.Nullable(Of Short)
        Get
            Return Me._ACTIVITYTYPEACTIVITYTYPEID
        End Get
        Set
            If (Me._ACTIVITYTYPEACTIVITYTYPEID.Equals(value) = false) Then
                Me._ACTIVITYTYPEACTIVITYTYPEID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY TYPES Created On", Storage:="_ACTIVITYTYPESCreatedOn", DbType:="DateTime")>  _
    Public Property ACTIVITYTYPESCreatedOn() As System.Nullable(Of Date)
        Get
            Return Me._ACTIVITYTYPESCreatedOn
        End Get
        Set
            If (Me._ACTIVITYTYPESCreatedOn.Equals(value) = false) Then
                Me._ACTIVITYTYPESCreatedOn = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY TYPES Custom", Storage:="_ACTIVITYTYPESCustom", DbType:="Bit")>  _
    Public Property ACTIVITYTYPESCustom() As System.Nullable(Of Boolean)
        Get
            Return Me._ACTIVITYTYPESCustom
        End Get
        Set
            If (Me._ACTIVITYTYPESCustom.Equals(value) = false) Then
                Me._ACTIVITYTYPESCustom = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The NVarChar(128) length is mapping metadata only. The setter accepts a string of any length
    ''' and keeps a longer description in memory unchanged.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY TYPES DESCRIPTION", Storage:="_ACTIVITYTYPESDESCRIPTION", DbType:="NVarChar(128)")>  _
    Public Property ACTIVITYTYPESDESCRIPTION() As String
        Get
            Return Me._ACTIVITYTYPESDESCRIPTION
        End Get
        Set
            ' String.Equals compares ordinally and case-sensitively and treats two Nothing values
            ' as equal. So "Call" replacing "call" is stored, "Call" replacing "Call" is skipped,
            ' and "Call" replacing Nothing is stored.
            If (String.Equals(Me._ACTIVITYTYPESDESCRIPTION, value) = false) Then
                Me._ACTIVITYTYPESDESCRIPTION = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY TYPES Edited On", Storage:="_ACTIVITYTYPESEditedOn", DbType:="DateTime")>  _
    Public Property ACTIVITYTYPESEditedOn() As System.Nullable(Of Date)
        Get
            Return Me._ACTIVITYTYPESEditedOn
        End Get
        Set
            If (Me._ACTIVITYTYPESEditedOn.Equals(value) = false) Then
                Me._ACTIVITYTYPESEditedOn = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The name column is declared NVarChar(64), and this setter does not check that length either.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY TYPES Name", Storage:="_ACTIVITYTYPESName", DbType:="NVarChar(64)")>  _
    Public Property ACTIVITYTYPESName() As String
        Get
            Return Me._ACTIVITYTYPESName
        End Get
        Set
            If (String.Equals(Me._ACTIVITYTYPESName, value) = false) Then
                Me._ACTIVITYTYPESName = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITYTYPE REGARDING_PICKLISTID", Storage:="_ACTIVITYTYPEREGARDING_PICKLISTID", DbType:="UniqueIdentifier")>  _
    Public Property ACTIVITYTYPEREGARDING_PICKLISTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACTIVITYTYPEREGARDING_PICKLISTID
        End Get
        Set
            If (Me._ACTIVITYTYPEREGARDING_PICKLISTID.Equals(value) = false) Then
                Me._ACTIVITYTYPEREGARDING_PICKLISTID = value
            End If
        End Set
    End Property
End Class
