' Holds one row of a LINQ to SQL result that describes lock information: a lock level and
' effective time, a user id and name, an issue time, remaining minutes, and reason, host and
' comment text. Every member is Nullable or a String, so a row with NULLs builds without error and
' absent values read as Nothing. LINQ to SQL fills the private fields through their Storage names.
' The setters, which skip assigning an equal value, run only when code sets properties itself.
Imports System.Data.Linq.Mapping

Public Class PRC_GET_DBLOCKINFOResult

    Private _LOCK_LEVEL As System.Nullable(Of Integer)
    ''' <summary>
    ''' LOCK_LEVEL is a plain Int, not an enum, so any integer from the column is accepted as is.
    ''' </summary>
    <Column(Storage:="_LOCK_LEVEL", DbType:="Int")>
    Public Property LOCK_LEVEL() As System.Nullable(Of Integer)
        Get
            Return Me._LOCK_LEVEL
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._LOCK_LEVEL.Equals(value) Then
                Me._LOCK_LEVEL = value
            End If
        End Set
    End Property

    Private _LOCK_EFFECTIVE As System.Nullable(Of DateTime)
    ''' <summary>
    ''' LOCK_EFFECTIVE and ISSUED_DATETIME are independent DateTime values. The class computes
    ''' nothing from them, including REMAINING_MINUTES.
    ''' </summary>
    <Column(Storage:="_LOCK_EFFECTIVE", DbType:="DateTime")>
    Public Property LOCK_EFFECTIVE() As System.Nullable(Of DateTime)
        Get
            Return Me._LOCK_EFFECTIVE
        End Get
        Set(ByVal value As System.Nullable(Of DateTime))
            If Not Me._LOCK_EFFECTIVE.Equals(value) Then
                Me._LOCK_EFFECTIVE = value
            End If
        End Set
    End Property

    Private _USERID As System.Nullable(Of Guid)
    <Column(Storage:="_USERID", DbType:="UniqueIdentifier")>
    Public Property USERID() As System.Nullable(Of Guid)
        Get
            Return Me._USERID
        End Get
        Set(ByVal value As System.Nullable(Of Guid))
            If Not Me._USERID.Equals(value) Then
                Me._USERID = value
            End If
        End Set
    End Property

    Private _USERNAME As String
    <Column(Storage:="_USERNAME", DbType:="NVarChar(128)")>
    Public Property USERNAME() As String
        Get
            Return Me._USERNAME
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._USERNAME, value) Then
                Me._USERNAME = value
            End If
        End Set
    End Property

    Private _ISSUED_DATETIME As System.Nullable(Of DateTime)
    <Column(Storage:="_ISSUED_DATETIME", DbType:="DateTime")>
    Public Property ISSUED_DATETIME() As System.Nullable(Of DateTime)
        Get
            Return Me._ISSUED_DATETIME
        End Get
        Set(ByVal value As System.Nullable(Of DateTime))
            If Not Me._ISSUED_DATETIME.Equals(value) Then
                Me._ISSUED_DATETIME = value
            End If
        End Set
    End Property

    Private _REMAINING_MINUTES As System.Nullable(Of Decimal)
    ''' <summary>
    ''' Decimal(12,2) allows ten digits before the point and two after, for example 1234567890.25.
    ''' Values read from this column carry exactly two decimal places.
    ''' </summary>
    <Column(Storage:="_REMAINING_MINUTES", DbType:="Decimal(12,2)")>
    Public Property REMAINING_MINUTES() As System.Nullable(Of Decimal)
        Get
            Return Me._REMAINING_MINUTES
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Decimal equality ignores trailing zeros, so assigning 5.00 over 5.0 compares equal
            ' and the old value is kept with its scale.
            If Not Me._REMAINING_MINUTES.Equals(value) Then
                Me._REMAINING_MINUTES = value
            End If
        End Set
    End Property

    Private _REASON As String
    ''' <summary>
    ''' REASON, LOCK_HOST and COMMENTS each map to NVarChar(512) text; the class neither trims nor
    ''' bounds them.
    ''' </summary>
    <Column(Storage:="_REASON", DbType:="NVarChar(512)")>
    Public Property REASON() As String
        Get
            Return Me._REASON
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._REASON, value) Then
                Me._REASON = value
            End If
        End Set
    End Property

    Private _LOCK_HOST As String
    <Column(Storage:="_LOCK_HOST", DbType:="NVarChar(512)")>
    Public Property LOCK_HOST() As String
        Get
            Return Me._LOCK_HOST
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._LOCK_HOST, value) Then
                Me._LOCK_HOST = value
            End If
        End Set
    End Property

    Private _COMMENTS As String
    <Column(Storage:="_COMMENTS", DbType:="NVarChar(512)")>
    Public Property COMMENTS() As String
        Get
            Return Me._COMMENTS
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._COMMENTS, value) Then
                Me._COMMENTS = value
            End If
        End Set
    End Property
End Class
