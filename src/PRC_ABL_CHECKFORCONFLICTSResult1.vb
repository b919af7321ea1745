' Holds one row of a LINQ to SQL result that carries input-side and output-side copies of the same
' fields side by side: row id, row timestamp, action code and transaction XML, plus an entity id
' and a record type. The INPUT_ and OUTPUT_ members are independent fields. Nothing in the class
' relates or compares them, so any pairing is left to the caller. LINQ to SQL writes each private
' field directly through its Storage name, bypassing the setters.
Imports System.Data.Linq.Mapping

Public Class PRC_ABL_CHECKFORCONFLICTSResult1

    Private _ENTITYID As String
    <Column(Storage:="_ENTITYID", DbType:="NVarChar(100)")>
    Public Property ENTITYID() As String
        Get
            Return Me._ENTITYID
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._ENTITYID, value) Then
                Me._ENTITYID = value
            End If
        End Set
    End Property

    Private _RECORDTYPE As String
    <Column(Storage:="_RECORDTYPE", DbType:="NVarChar(50)")>
    Public Property RECORDTYPE() As String
        Get
            Return Me._RECORDTYPE
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._RECORDTYPE, value) Then
                Me._RECORDTYPE = value
            End If
        End Set
    End Property

    Private _INPUT_ROWID As System.Nullable(Of Integer)
    ''' <summary>
    ''' INPUT_ROWID and OUTPUT_ROWID are separate nullable Ints, so either may be Nothing while the
    ''' other holds a value, for example 42 and Nothing.
    ''' </summary>
    <Column(Storage:="_INPUT_ROWID", DbType:="Int")>
    Public Property INPUT_ROWID() As System.Nullable(Of Integer)
        Get
            Return Me._INPUT_ROWID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._INPUT_ROWID.Equals(value) Then
                Me._INPUT_ROWID = value
            End If
        End Set
    End Property

    Private _OUTPUT_ROWID As System.Nullable(Of Integer)
    <Column(Storage:="_OUTPUT_ROWID", DbType:="Int")>
    Public Property OUTPUT_ROWID() As System.Nullable(Of Integer)
        Get
            Return Me._OUTPUT_ROWID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Not Me._OUTPUT_ROWID.Equals(value) Then
                Me._OUTPUT_ROWID = value
            End If
        End Set
    End Property

    Private _INPUT_ROW_TIMESTAMP As System.Nullable(Of DateTime)
    ''' <summary>
    ''' SQL DateTime rounds times to increments of .000, .003 or .007 seconds, so a value set in
    ''' code may differ slightly from one read from the column and then counts as a change.
    ''' </summary>
    <Column(Storage:="_INPUT_ROW_TIMESTAMP", DbType:="DateTime")>
    Public Property INPUT_ROW_TIMESTAMP() As System.Nullable(Of DateTime)
        Get
            Return Me._INPUT_ROW_TIMESTAMP
        End Get
        Set(ByVal value As System.Nullable(Of DateTime))
            If Not Me._INPUT_ROW_TIMESTAMP.Equals(value) Then
                Me._INPUT_ROW_TIMESTAMP = value
            End If
        End Set
    End Property

    Private _OUTPUT_ROW_TIMESTAMP As System.Nullable(Of DateTime)
    <Column(Storage:="_OUTPUT_ROW_TIMESTAMP", DbType:="DateTime")>
    Public Property OUTPUT_ROW_TIMESTAMP() As System.Nullable(Of DateTime)
        Get
            Return Me._OUTPUT_ROW_TIMESTAMP
        End Get
        Set(ByVal value As System.Nullable(Of DateTime))
            If Not Me._OUTPUT_ROW_TIMESTAMP.Equals(value) Then
                Me._OUTPUT_ROW_TIMESTAMP = value
            End If
        End Set
    End Property

    Private _INPUT_ACTIONCODE As String
    ''' <summary>
    ''' Char(2) is fixed-length, so a one-letter code read from the column arrives padded with a
    ''' trailing space, for example "A " rather than "A". Callers that compare codes need to allow
    ''' for that padding.
    ''' </summary>
    <Column(Storage:="_INPUT_ACTIONCODE", DbType:="Char(2)")>
    Public Property INPUT_ACTIONCODE() As String
        Get
            Return Me._INPUT_ACTIONCODE
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._INPUT_ACTIONCODE, value) Then
                Me._INPUT_ACTIONCODE = value
            End If
        End Set
    End Property

    Private _OUTPUT_ACTIONCODE As String
    <Column(Storage:="_OUTPUT_ACTIONCODE", DbType:="Char(2)")>
    Public Property OUTPUT_ACTIONCODE() As String
        Get
            Return Me._OUTPUT_ACTIONCODE
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._OUTPUT_ACTIONCODE, value) Then
                Me._OUTPUT_ACTIONCODE = value
            End If
        End Set
    End Property

    Private _INPUT_TRANSACTIONXMLDATA As String
    ''' <summary>
    ''' NVarChar(MAX) carries the XML as plain text. The class does not parse or validate it, so
    ''' malformed XML passes through unchanged.
    ''' </summary>
    <Column(Storage:="_INPUT_TRANSACTIONXMLDATA", DbType:="NVarChar(MAX)")>
    Public Property INPUT_TRANSACTIONXMLDATA() As String
        Get
            Return Me._INPUT_TRANSACTIONXMLDATA
        End Get
        Set(ByVal value As String)
            ' Large XML strings are compared character by character before assignment, so an
            ' identical document costs a full scan and is not stored again.
            If Not String.Equals(Me._INPUT_TRANSACTIONXMLDATA, value) Then
                Me._INPUT_TRANSACTIONXMLDATA = value
            End If
        End Set
    End Property

    Private _OUTPUT_TRANSACTIONXMLDATA As String
    <Column(Storage:="_OUTPUT_TRANSACTIONXMLDATA", DbType:="NVarChar(MAX)")>
    Public Property OUTPUT_TRANSACTIONXMLDATA() As String
        Get
            Return Me._OUTPUT_TRANSACTIONXMLDATA
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._OUTPUT_TRANSACTIONXMLDATA, value) Then
                Me._OUTPUT_TRANSACTIONXMLDATA = value
            End If
        End Set
    End Property
End Class
