' Holds one row of the FNR_SYNCROW_UPDATECOLUMN result for LINQ to SQL, with one nullable field
' behind each mapped property. Rows read from the database fill the fields named by each Storage
' value directly, so the setters matter only when other code changes a value. Each setter assigns
' only when the new value differs from the old one, and nothing is notified when it does.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Public Class FNR_SYNCROW_UPDATECOLUMNResult
    
    Private _UPDATECOLUMN_SYNCROWID As System.Nullable(Of Integer)
    
    Private _COLUMNLUID As System.Nullable(Of Short)
    
    Private _ACTION_DATE As System.Nullable(Of Date)
    
    Private _ACCESSORLUID As System.Nullable(Of Short)
    
    Private _APPLY_DATE As System.Nullable(Of Date)
    
    Private _COLUMNVALUE As String
    
    Private _ORIGIN_SYNCDBID As System.Nullable(Of Short)
    
    ''' <summary>
    ''' LINQ to SQL creates the instance through this parameterless constructor before filling its
    ''' fields.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UPDATECOLUMN_SYNCROWID", DbType:="Int")>  _
    Public Property UPDATECOLUMN_SYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._UPDATECOLUMN_SYNCROWID
        End Get
        Set
            ' Nullable Equals counts Nothing against Nothing as equal, so setting an empty ID over
            ' an empty one leaves the field untouched, while 12 over Nothing is written.
            If (Me._UPDATECOLUMN_SYNCROWID.Equals(value) = false) Then
                Me._UPDATECOLUMN_SYNCROWID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallInt maps to Short, so a non-null value ranges from -32768 to 32767; the same holds for
    ''' ACCESSORLUID and ORIGIN_SYNCDBID below.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNLUID", DbType:="SmallInt")>  _
    Public Property COLUMNLUID() As System.Nullable(Of Short)
        Get
            Return Me._COLUMNLUID
        End Get
        Set
            If (Me._COLUMNLUID.Equals(value) = false) Then
                Me._COLUMNLUID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTION_DATE", DbType:="DateTime")>  _
    Public Property ACTION_DATE() As System.Nullable(Of Date)
        Get
            Return Me._ACTION_DATE
        End Get
        Set
            If (Me._ACTION_DATE.Equals(value) = false) Then
                Me._ACTION_DATE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORLUID", DbType:="SmallInt")>  _
    Public Property ACCESSORLUID() As System.Nullable(Of Short)
        Get
            Return Me._ACCESSORLUID
        End Get
        Set
            If (Me._ACCESSORLUID.Equals(value) = false) Then
                Me._ACCESSORLUID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_APPLY_DATE", DbType:="DateTime")>  _
    Public Property APPLY_DATE() As System.Nullable(Of Date)
        Get
            Return Me._APPLY_DATE
        End Get
        Set
            If (Me._APPLY_DATE.Equals(value) = false) Then
                Me._APPLY_DATE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(500) caps the stored column at 500 characters; the property itself takes strings of
    ''' any length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNVALUE", DbType:="NVarChar(500)")>  _
    Public Property COLUMNVALUE() As String
        Get
            Return Me._COLUMNVALUE
        End Get
        Set
            ' String.Equals tolerates Nothing on either side, so clearing a value to Nothing and
            ' setting one from Nothing both go through, and only an exact, case-sensitive match is
            ' skipped.
            If (String.Equals(Me._COLUMNVALUE, value) = false) Then
                Me._COLUMNVALUE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGIN_SYNCDBID", DbType:="SmallInt")>  _
    Public Property ORIGIN_SYNCDBID() As System.Nullable(Of Short)
        Get
            Return Me._ORIGIN_SYNCDBID
        End Get
        Set
            If (Me._ORIGIN_SYNCDBID.Equals(value) = false) Then
                Me._ORIGIN_SYNCDBID = value
            End If
        End Set
    End Property
End Class
