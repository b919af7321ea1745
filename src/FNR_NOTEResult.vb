' Holds one note row from a LINQ to SQL result. Its columns are a Guid key, create and edit
' DateTime values, the unbounded note text, a SmallDateTime note date, a SmallInt type column, a
' TinyInt privacy value and three NVarChar(128) name columns. LINQ to SQL fills the private
' Storage fields directly, and the public setters store a value only when it differs from the
' current one. Every column may come back null.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq

Partial Public Class FNR_NOTEResult

    ''' <summary>
    ''' The Storage string on NOTEID's attribute must match this field name exactly.
    ''' </summary>
    Private _NOTEID As Global.System.Nullable(Of Global.System.Guid)

    Private _CREATE_DATE As Global.System.Nullable(Of Global.System.DateTime)

    Private _EDIT_DATE As Global.System.Nullable(Of Global.System.DateTime)

    Private _LAST_EDITED_BY As String

    Private _NOTE As String

    Private _NOTE_DATE As Global.System.Nullable(Of Global.System.DateTime)

    Private _NOTETYPEID As Global.System.Nullable(Of Short)

    Private _IS_PRIVATE As Global.System.Nullable(Of Byte)

    Private _RECORD_CREATOR As String

    Private _RECORD_MANAGER As String

    ''' <summary>
    ''' LINQ to SQL calls this parameterless constructor before it writes the row's fields.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTEID", DbType:="UniqueIdentifier")> _
    Public Property NOTEID() As Global.System.Nullable(Of Global.System.Guid)
        Get
            Return Me._NOTEID
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Guid))
            ' Nullable.Equals treats two empty values as equal, so repeating the current NOTEID,
            ' including empty, skips the store.
            If (Me._NOTEID.Equals(value) = False) Then
                Me._NOTEID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime")> _
    Public Property CREATE_DATE() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._CREATE_DATE
        End Get
        Set(value As Global.System.Nullable(Of Global.System.DateTime))
            If (Me._CREATE_DATE.Equals(value) = False) Then
                Me._CREATE_DATE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDIT_DATE", DbType:="DateTime")> _
    Public Property EDIT_DATE() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._EDIT_DATE
        End Get
        Set(value As Global.System.Nullable(Of Global.System.DateTime))
            If (Me._EDIT_DATE.Equals(value) = False) Then
                Me._EDIT_DATE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' LAST_EDITED_BY and the two name columns below share an NVarChar(128) limit that the setters
    ''' do not enforce.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_EDITED_BY", DbType:="NVarChar(128)")> _
    Public Property LAST_EDITED_BY() As String
        Get
            Return Me._LAST_EDITED_BY
        End Get
        Set(value As String)
            If (String.Equals(Me._LAST_EDITED_BY, value) = False) Then
                Me._LAST_EDITED_BY = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NOTE is NVarChar(MAX), so the text has no practical length limit.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTE", DbType:="NVarChar(MAX)")> _
    Public Property NOTE() As String
        Get
            Return Me._NOTE
        End Get
        Set(value As String)
            ' The ordinal comparison means a note that differs only in case or whitespace still
            ' counts as changed.
            If (String.Equals(Me._NOTE, value) = False) Then
                Me._NOTE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NOTE_DATE is SmallDateTime, so it keeps whole minutes between 1900 and 2079, unlike the full
    ''' datetime CREATE_DATE and EDIT_DATE.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTE_DATE", DbType:="SmallDateTime")> _
    Public Property NOTE_DATE() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._NOTE_DATE
        End Get
        Set(value As Global.System.Nullable(Of Global.System.DateTime))
            If (Me._NOTE_DATE.Equals(value) = False) Then
                Me._NOTE_DATE = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NOTETYPEID is SmallInt mapped to Short, the same type as NOTETYPEID in FNR_NOTETYPEResult,
    ''' so the two compare without conversion.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTETYPEID", DbType:="SmallInt")> _
    Public Property NOTETYPEID() As Global.System.Nullable(Of Short)
        Get
            Return Me._NOTETYPEID
        End Get
        Set(value As Global.System.Nullable(Of Short))
            If (Me._NOTETYPEID.Equals(value) = False) Then
                Me._NOTETYPEID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' IS_PRIVATE is a TinyInt held as a Byte from 0 to 255 rather than a Boolean, so it has to be
    ''' read as a number.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_PRIVATE", DbType:="TinyInt")> _
    Public Property IS_PRIVATE() As Global.System.Nullable(Of Byte)
        Get
            Return Me._IS_PRIVATE
        End Get
        Set(value As Global.System.Nullable(Of Byte))
            If (Me._IS_PRIVATE.Equals(value) = False) Then
                Me._IS_PRIVATE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORD_CREATOR", DbType:="NVarChar(128)")> _
    Public Property RECORD_CREATOR() As String
        Get
            Return Me._RECORD_CREATOR
        End Get
        Set(value As String)
            If (String.Equals(Me._RECORD_CREATOR, value) = False) Then
                Me._RECORD_CREATOR = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECORD_MANAGER", DbType:="NVarChar(128)")> _
    Public Property RECORD_MANAGER() As String
        Get
            Return Me._RECORD_MANAGER
        End Get
        Set(value As String)
            If (String.Equals(Me._RECORD_MANAGER, value) = False) Then
                Me._RECORD_MANAGER = value
            End If
        End Set
    End Property
End Class
