' Maps each row of dbo.VRP_OPPORTUNITY_NOTE onto one object for LINQ to SQL reads. The columns
' fall into groups with the prefixes "OPPORTUNITY NOTE", "NOTE", "NOTE TYPES" and "NOTETYPE". LINQ
' to SQL writes the Storage fields directly when it loads a row. Each property setter compares the
' new value with the stored one and assigns it only when they differ, and no change events are
' raised.
Imports System.Runtime.CompilerServices
Imports System.Data.Linq.Mapping
Imports System.Data.SqlClient

''' <summary>
''' No column sets IsPrimaryKey, so LINQ to SQL can read this entity but cannot insert, update or
''' delete it through a DataContext.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.VRP_OPPORTUNITY_NOTE")>
Public Class VRP_OPPORTUNITY_NOTE

    ''' <summary>
    ''' These are the backing fields named in the Storage settings. Values loaded by LINQ to SQL go
    ''' straight into them and skip the setter checks.
    ''' </summary>
    Private _OPPORTUNITYNOTENOTEID As System.Guid

    Private _OPPORTUNITYNOTEOPPORTUNITYID As System.Guid

    Private _NOTECreatedOn As System.DateTime

    Private _NOTEEditedOn As System.Nullable(Of System.DateTime)

    Private _NOTELastEditedBy As String

    Private _NOTENote As String

    Private _NOTENoteDate As System.DateTime

    Private _NOTENOTEID As System.Guid

    Private _NOTENOTETYPEID As System.Int16

    Private _NOTEPrivateNote As System.Byte

    Private _NOTERecordCreator As String

    Private _NOTERecordManager As String

    Private _NOTETYPESActive As Boolean

    Private _NOTETYPESCreatedOn As System.DateTime

    Private _NOTETYPESCustom As Boolean

    Private _NOTETYPESDescription As String

    Private _NOTETYPESEditedOn As System.Nullable(Of System.DateTime)

    Private _NOTETYPESName As String

    Private _NOTETYPENOTETYPEGUID As System.Guid

    Private _NOTETYPENOTETYPEID As System.Int16

    ''' <summary>
    ''' The constructor only calls the base constructor, so every field starts at its type default
    ''' until it is loaded or set. Dates start at DateTime.MinValue, which is outside the range of
    ''' SQL DateTime and SmallDateTime.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The column name includes spaces, so the Name setting must match the database identifier
    ''' exactly.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY NOTE NOTEID", Storage:="_OPPORTUNITYNOTENOTEID", DbType:="UniqueIdentifier NOT NULL")>
    Public Property OPPORTUNITYNOTENOTEID() As System.Guid
        Get
            Return Me._OPPORTUNITYNOTENOTEID
        End Get
        Set(ByVal value As System.Guid)
            ' Guid = compares all 16 bytes. An equal value leaves the field untouched.
            If ((Me._OPPORTUNITYNOTENOTEID = value) _
                        = False) Then
                Me._OPPORTUNITYNOTENOTEID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY NOTE OPPORTUNITYID", Storage:="_OPPORTUNITYNOTEOPPORTUNITYID", DbType:="UniqueIdentifier NOT NULL")>
    Public Property OPPORTUNITYNOTEOPPORTUNITYID() As System.Guid
        Get
            Return Me._OPPORTUNITYNOTEOPPORTUNITYID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._OPPORTUNITYNOTEOPPORTUNITYID = value) _
                        = False) Then
                Me._OPPORTUNITYNOTEOPPORTUNITYID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTE Created On", Storage:="_NOTECreatedOn", DbType:="DateTime NOT NULL")>
    Public Property NOTECreatedOn() As System.DateTime
        Get
            Return Me._NOTECreatedOn
        End Get
        Set(ByVal value As System.DateTime)
            If ((Me._NOTECreatedOn = value) _
                        = False) Then
                Me._NOTECreatedOn = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This DateTime column has no NOT NULL, so an unedited note reads back as Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTE Edited On", Storage:="_NOTEEditedOn", DbType:="DateTime")>
    Public Property NOTEEditedOn() As System.Nullable(Of System.DateTime)
        Get
            Return Me._NOTEEditedOn
        End Get
        Set(ByVal value As System.Nullable(Of System.DateTime))
            ' Nullable.Equals treats two empty values as equal, and two values as equal only when
            ' their DateTimes match by ticks. Nothing over Nothing is skipped, and a value over
            ' Nothing is stored.
            If (Me._NOTEEditedOn.Equals(value) = False) Then
                Me._NOTEEditedOn = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTE Last Edited By", Storage:="_NOTELastEditedBy", DbType:="NVarChar(128)")>
    Public Property NOTELastEditedBy() As String
        Get
            Return Me._NOTELastEditedBy
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NOTELastEditedBy, value) = False) Then
                Me._NOTELastEditedBy = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' UpdateCheck.Never leaves this NVarChar(MAX) note text out of the optimistic concurrency
    ''' WHERE clause that LINQ to SQL generates.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTE Note", Storage:="_NOTENote", DbType:="NVarChar(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property NOTENote() As String
        Get
            Return Me._NOTENote
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals is ordinal and accepts Nothing. For example, "Memo" over
            ' "memo" is stored, and Nothing over "" is stored.
            If (String.Equals(Me._NOTENote, value) = False) Then
                Me._NOTENote = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SmallDateTime rounds to the nearest minute, so a time of 09:00:45 reads back as 09:01. It
    ''' also accepts only dates from 1900 through 2079.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTE Note Date", Storage:="_NOTENoteDate", DbType:="SmallDateTime NOT NULL")>
    Public Property NOTENoteDate() As System.DateTime
        Get
            Return Me._NOTENoteDate
        End Get
        Set(ByVal value As System.DateTime)
            ' DateTime = ignores Kind. A new value with the same ticks but a different Kind is not
            ' assigned.
            If ((Me._NOTENoteDate = value) _
                        = False) Then
                Me._NOTENoteDate = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTE NOTEID", Storage:="_NOTENOTEID", DbType:="UniqueIdentifier NOT NULL")>
    Public Property NOTENOTEID() As System.Guid
        Get
            Return Me._NOTENOTEID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._NOTENOTEID = value) _
                        = False) Then
                Me._NOTENOTEID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTE NOTETYPEID", Storage:="_NOTENOTETYPEID", DbType:="SmallInt NOT NULL")>
    Public Property NOTENOTETYPEID() As System.Int16
        Get
            Return Me._NOTENOTETYPEID
        End Get
        Set(ByVal value As System.Int16)
            If ((Me._NOTENOTETYPEID = value) _
                        = False) Then
                Me._NOTENOTETYPEID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' TinyInt NOT NULL maps to Byte, so the value lies in 0 through 255 and is never Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTE Private Note", Storage:="_NOTEPrivateNote", DbType:="TinyInt NOT NULL")>
    Public Property NOTEPrivateNote() As System.Byte
        Get
            Return Me._NOTEPrivateNote
        End Get
        Set(ByVal value As System.Byte)
            If ((Me._NOTEPrivateNote = value) _
                        = False) Then
                Me._NOTEPrivateNote = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' CanBeNull:=False records that the column is not nullable. The setter still accepts Nothing
    ''' and enforces no 128-character limit.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTE Record Creator", Storage:="_NOTERecordCreator", CanBeNull:=False, DbType:="NVarChar(128) NOT NULL")>
    Public Property NOTERecordCreator() As String
        Get
            Return Me._NOTERecordCreator
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NOTERecordCreator, value) = False) Then
                Me._NOTERecordCreator = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTE Record Manager", Storage:="_NOTERecordManager", CanBeNull:=False, DbType:="NVarChar(128) NOT NULL")>
    Public Property NOTERecordManager() As String
        Get
            Return Me._NOTERecordManager
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NOTERecordManager, value) = False) Then
                Me._NOTERecordManager = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit NOT NULL maps to Boolean, and assigning the same value again is skipped.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTE TYPES Active", Storage:="_NOTETYPESActive", DbType:="Bit NOT NULL")>
    Public Property NOTETYPESActive() As Boolean
        Get
            Return Me._NOTETYPESActive
        End Get
        Set(ByVal value As Boolean)
            If ((Me._NOTETYPESActive = value) _
                        = False) Then
                Me._NOTETYPESActive = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTE TYPES Created On", Storage:="_NOTETYPESCreatedOn", DbType:="DateTime NOT NULL")>
    Public Property NOTETYPESCreatedOn() As System.DateTime
        Get
            Return Me._NOTETYPESCreatedOn
        End Get
        Set(ByVal value As System.DateTime)
            If ((Me._NOTETYPESCreatedOn = value) _
                        = False) Then
                Me._NOTETYPESCreatedOn = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTE TYPES Custom", Storage:="_NOTETYPESCustom", DbType:="Bit NOT NULL")>
    Public Property NOTETYPESCustom() As Boolean
        Get
            Return Me._NOTETYPESCustom
        End Get
        Set(ByVal value As Boolean)
            If ((Me._NOTETYPESCustom = value) _
                        = False) Then
                Me._NOTETYPESCustom = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The description column is nullable and limited to 128 characters by its type only. The
    ''' setter stores any string.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTE TYPES Description", Storage:="_NOTETYPESDescription", DbType:="NVarChar(128)")>
    Public Property NOTETYPESDescription() As String
        Get
            Return Me._NOTETYPESDescription
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NOTETYPESDescription, value) = False) Then
                Me._NOTETYPESDescription = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTE TYPES Edited On", Storage:="_NOTETYPESEditedOn", DbType:="DateTime")>
    Public Property NOTETYPESEditedOn() As System.Nullable(Of System.DateTime)
        Get
            Return Me._NOTETYPESEditedOn
        End Get
        Set(ByVal value As System.Nullable(Of System.DateTime))
            If (Me._NOTETYPESEditedOn.Equals(value) = False) Then
                Me._NOTETYPESEditedOn = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTE TYPES Name", Storage:="_NOTETYPESName", CanBeNull:=False, DbType:="NVarChar(64) NOT NULL")>
    Public Property NOTETYPESName() As String
        Get
            Return Me._NOTETYPESName
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NOTETYPESName, value) = False) Then
                Me._NOTETYPESName = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This Guid column comes from the "NOTETYPE" group, while NOTENOTETYPEID carries the note's
    ''' own type id.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTETYPE NOTETYPEGUID", Storage:="_NOTETYPENOTETYPEGUID", DbType:="UniqueIdentifier NOT NULL")>
    Public Property NOTETYPENOTETYPEGUID() As System.Guid
        Get
            Return Me._NOTETYPENOTETYPEGUID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._NOTETYPENOTETYPEGUID = value) _
                        = False) Then
                Me._NOTETYPENOTETYPEGUID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is the SmallInt type id from the "NOTETYPE" group. It is kept separately from
    ''' NOTENOTETYPEID, and nothing here checks that the two match.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTETYPE NOTETYPEID", Storage:="_NOTETYPENOTETYPEID", DbType:="SmallInt NOT NULL")>
    Public Property NOTETYPENOTETYPEID() As System.Int16
        Get
            Return Me._NOTETYPENOTETYPEID
        End Get
        Set(ByVal value As System.Int16)
            If ((Me._NOTETYPENOTETYPEID = value) _
                        = False) Then
                Me._NOTETYPENOTETYPEID = value
            End If
        End Set
    End Property
End Class
