' Maps rows of the dbo.NOTE table onto NOTE objects through LINQ to SQL attributes, so a
' DataContext can fill them from query results and translate queries written against their
' properties. Each property keeps its value in a private field. The Column attribute's Storage
' names that field, so rows loaded from the database fill the fields directly without running the
' setters. Each setter writes only when the new value differs from the stored one, and no change
' notification is raised either way.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' No column here is marked IsPrimaryKey, so LINQ to SQL can query this table but rejects inserts,
''' updates and deletes submitted through its change tracker, and does not map each row to a single
''' shared object.
''' </summary>
<Table(Name:="dbo.NOTE")>
Public Class NOTE
    
    Dim _NOTEID As Guid
    <Column(Storage := "_NOTEID", DbType := "UniqueIdentifier NOT NULL")>  _
    Public Property NOTEID() As Guid
        Get
            Return _NOTEID
        End Get
        Set(value As Guid)
            ' The equality guard only skips a redundant assignment; with no events raised, it has
            ' no other effect.
            If _NOTEID <> value Then
                Me._NOTEID = value
            End If
        End Set
    End Property
    
    Dim _CREATE_DATE As Date
    ''' <summary>
    ''' Date and DateTime are the same .NET type, so the field and property match. A new object
    ''' starts at DateTime.MinValue, which a SQL datetime column cannot hold, so this must be set
    ''' before the value is written to the database.
    ''' </summary>
    <Column(Storage := "_CREATE_DATE", DbType := "DateTime NOT NULL")>  _
    Public Property CREATE_DATE() As DateTime
        Get
            Return _CREATE_DATE
        End Get
        Set(value As DateTime)
            If _CREATE_DATE <> value Then
                Me._CREATE_DATE = value
            End If
        End Set
    End Property
    
    Dim _EDIT_DATE As Nullable(Of Date)
    <Column(Storage := "_EDIT_DATE", DbType := "DateTime")>  _
    Public Property EDIT_DATE() As Nullable(Of DateTime)
        Get
            Return _EDIT_DATE
        End Get
        Set(value As Nullable(Of DateTime))
            ' Equals is used instead of <> because VB's <> on two Nullable values yields Nothing
            ' when either side is Nothing, and If treats that as False. With <>, setting a value
            ' where there was none, or clearing one, would be silently skipped.
            If Not _EDIT_DATE.Equals(value) Then
                Me._EDIT_DATE = value
            End If
        End Set
    End Property
    
    Dim _LAST_EDITED_BY As String
    <Column(Storage := "_LAST_EDITED_BY", DbType := "NVarChar(128)")>  _
    Public Property LAST_EDITED_BY() As String
        Get
            Return _LAST_EDITED_BY
        End Get
        Set(value As String)
            ' Shared String.Equals accepts Nothing on either side and compares ordinally, so
            ' Nothing versus "" and "a" versus "A" both count as changes.
            If Not String.Equals(_LAST_EDITED_BY, value) Then
                Me._LAST_EDITED_BY = value
            End If
        End Set
    End Property
    
    Dim _NOTE1 As String
    ''' <summary>
    ''' The column is NOTE but the property is NOTE1, so queries must use NOTE1. UpdateCheck.Never
    ''' leaves this NVarChar(MAX) text out of the concurrency comparison LINQ to SQL adds to update
    ''' and delete statements.
    ''' </summary>
    <Column(Name:="NOTE", Storage := "_NOTE1", DbType := "NVarChar(MAX)", UpdateCheck := UpdateCheck.Never)>  _
    Public Property NOTE1() As String
        Get
            Return _NOTE1
        End Get
        Set(value As String)
            If Not String.Equals(_NOTE1, value) Then
                Me._NOTE1 = value
            End If
        End Set
    End Property
    
    Dim _NOTE_DATE As Date
    ''' <summary>
    ''' SmallDateTime keeps only whole minutes and a narrower range than datetime, so the server
    ''' rounds seconds to the nearest minute and rejects values outside its range.
    ''' </summary>
    <Column(Storage := "_NOTE_DATE", DbType := "SmallDateTime NOT NULL")>  _
    Public Property NOTE_DATE() As DateTime
        Get
            Return _NOTE_DATE
        End Get
        Set(value As DateTime)
            If _NOTE_DATE <> value Then
                Me._NOTE_DATE = value
            End If
        End Set
    End Property
    
    Dim _NOTETYPEID As Int16
    <Column(Storage := "_NOTETYPEID", DbType := "SmallInt NOT NULL")>  _
    Public Property NOTETYPEID() As Short
        Get
            Return _NOTETYPEID
        End Get
        Set(value As Short)
            If _NOTETYPEID <> value Then
                Me._NOTETYPEID = value
            End If
        End Set
    End Property
    
    Dim _IS_PRIVATE As Byte
    ''' <summary>
    ''' TinyInt and Byte both span 0 to 255, and the setter accepts that whole range.
    ''' </summary>
    <Column(Storage := "_IS_PRIVATE", DbType := "TinyInt NOT NULL")>  _
    Public Property IS_PRIVATE() As Byte
        Get
            Return _IS_PRIVATE
        End Get
        Set(value As Byte)
            If _IS_PRIVATE <> value Then
                Me._IS_PRIVATE = value
            End If
        End Set
    End Property
    
    Dim _RECORD_CREATOR As String
    ''' <summary>
    ''' CanBeNull := False matches the NOT NULL in DbType, but the setter still accepts Nothing and
    ''' does not check the 128-character limit.
    ''' </summary>
    <Column(Storage := "_RECORD_CREATOR", DbType := "NVarChar(128) NOT NULL", CanBeNull := False)>  _
    Public Property RECORD_CREATOR() As String
        Get
            Return _RECORD_CREATOR
        End Get
        Set(value As String)
            If Not String.Equals(_RECORD_CREATOR, value) Then
                Me._RECORD_CREATOR = value
            End If
        End Set
    End Property
    
    Dim _RECORD_MANAGER As String
    <Column(Storage := "_RECORD_MANAGER", DbType := "NVarChar(128) NOT NULL", CanBeNull := False)>  _
    Public Property RECORD_MANAGER() As String
        Get
            Return _RECORD_MANAGER
        End Get
        Set(value As String)
            If Not String.Equals(_RECORD_MANAGER, value) Then
                Me._RECORD_MANAGER = value
            End If
        End Set
    End Property
    
    Dim _PRIVATE As String
    ''' <summary>
    ''' PRIVATE is bracketed because Private is a VB keyword; the column holds at most 3 characters,
    ''' which the setter does not enforce.
    ''' </summary>
    <Column(Name:="PRIVATE", Storage := "_PRIVATE", DbType := "NVarChar(3) NOT NULL", CanBeNull := False)>  _
    Public Property [PRIVATE]() As String
        Get
            Return _PRIVATE
        End Get
        Set(value As String)
            If Not String.Equals(_PRIVATE, value) Then
                Me._PRIVATE = value
            End If
        End Set
    End Property
    
    Dim _NOTE_TYPE As String
    <Column(Storage := "_NOTE_TYPE", DbType := "NVarChar(64) NOT NULL", CanBeNull := False)>  _
    Public Property NOTE_TYPE() As String
        Get
            Return _NOTE_TYPE
        End Get
        Set(value As String)
            If Not String.Equals(_NOTE_TYPE, value) Then
                Me._NOTE_TYPE = value
            End If
        End Set
    End Property
    
End Class
