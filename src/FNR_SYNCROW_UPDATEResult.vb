' Holds one row of the FNR_SYNCROW_UPDATE result for LINQ to SQL: an Int ID, three
' UniqueIdentifier row IDs and a SmallInt table value, each nullable. Materialized rows fill the
' Storage-named fields directly. The setters compare before writing and raise no notification.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Public Class FNR_SYNCROW_UPDATEResult
    
    Private _SYNCROWID As System.Nullable(Of Integer)
    
    Private _ROWID1 As System.Nullable(Of System.Guid)
    
    Private _ROWID2 As System.Nullable(Of System.Guid)
    
    Private _ROWID3 As System.Nullable(Of System.Guid)
    
    Private _TABLELUID As System.Nullable(Of Short)
    
    ''' <summary>
    ''' The parameterless constructor lets LINQ to SQL create the object before setting its fields.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWID", DbType:="Int")>  _
    Public Property SYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._SYNCROWID
        End Get
        Set
            If (Me._SYNCROWID.Equals(value) = false) Then
                Me._SYNCROWID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' ROWID1, ROWID2 and ROWID3 map to UniqueIdentifier columns as nullable Guid, so any of the
    ''' three can be Nothing when its column is NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID1", DbType:="UniqueIdentifier")>  _
    Public Property ROWID1() As System.Nullable(Of System.Guid)
        Get
            Return Me._ROWID1
        End Get
        Set
            ' Nullable(Of Guid).Equals compares the 16-byte values, so an identical Guid is
            ' skipped and Nothing over Nothing is skipped too.
            If (Me._ROWID1.Equals(value) = false) Then
                Me._ROWID1 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID2", DbType:="UniqueIdentifier")>  _
    Public Property ROWID2() As System.Nullable(Of System.Guid)
        Get
            Return Me._ROWID2
        End Get
        Set
            If (Me._ROWID2.Equals(value) = false) Then
                Me._ROWID2 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID3", DbType:="UniqueIdentifier")>  _
    Public Property ROWID3() As System.Nullable(Of System.Guid)
        Get
            Return Me._ROWID3
        End Get
        Set
            If (Me._ROWID3.Equals(value) = false) Then
                Me._ROWID3 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallInt maps to Short, giving a range of -32768 to 32767 for a non-null value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLELUID", DbType:="SmallInt")>  _
    Public Property TABLELUID() As System.Nullable(Of Short)
        Get
            Return Me._TABLELUID
        End Get
        Set
            If (Me._TABLELUID.Equals(value) = false) Then
                Me._TABLELUID = value
            End If
        End Set
    End Property
End Class
