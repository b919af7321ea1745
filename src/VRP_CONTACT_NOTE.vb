' Maps each row of dbo.VRP_CONTACT_NOTE onto one flat object through LINQ to SQL attributes, with
' columns under the prefixes CONTACT NOTE, NOTE, NOTE TYPES and NOTETYPE. When a row is read, LINQ
' to SQL fills the private Storage fields directly. Assignments from code go through setters that
' store a value only when it differs and raise no change events. Related data is not linked
' through associations, and all of it arrives as columns of the same row.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' No column carries IsPrimaryKey, so LINQ to SQL returns these objects from queries but does not
''' track them for updates or inserts.
''' </summary>
<Table(Name:="dbo.VRP_CONTACT_NOTE")> Public Class VRP_CONTACT_NOTE
    ''' <summary>
    ''' Field names are referenced as strings by the Storage settings below, so they must stay in
    ''' step with those settings.
    ''' </summary>
    Private _CONTACTNOTECONTACTID As System.Guid
    Private _CONTACTNOTENOTEID As System.Guid
    Private _NOTECreatedOn As System.DateTime
    Private _NOTEEditedOn As System.Nullable(Of System.DateTime)
    Private _NOTELastEditedBy As String
    Private _NOTENote As String
    Private _NOTENoteDate As System.DateTime
    Private _NOTENOTEID As System.Guid
    ''' <summary>
    ''' SmallInt columns map to Int16 and hold -32768 to 32767.
    ''' </summary>
    Private _NOTENOTETYPEID As System.Int16
    ''' <summary>
    ''' TinyInt maps to Byte, so this private-note marker is a number from 0 to 255 rather than a
    ''' Boolean.
    ''' </summary>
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
    ''' No fields are set, so a new instance holds only default values until it is populated.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub
    ''' <summary>
    ''' The space-separated column name goes in Name, and Storage points LINQ to SQL at the backing
    ''' field.
    ''' </summary>
    <Column(Name:="CONTACT NOTE CONTACTID", Storage:="_CONTACTNOTECONTACTID", DbType:="UniqueIdentifier NOT NULL")> Public Property CONTACTNOTECONTACTID() As System.Guid
        Get
            Return Me._CONTACTNOTECONTACTID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._CONTACTNOTECONTACTID = value) = False) Then
                Me._CONTACTNOTECONTACTID = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' CONTACT NOTE NOTEID and NOTE NOTEID are mapped as two distinct columns, and nothing in the
    ''' class checks that they hold the same id.
    ''' </summary>
    <Column(Name:="CONTACT NOTE NOTEID", Storage:="_CONTACTNOTENOTEID", DbType:="UniqueIdentifier NOT NULL")> Public Property CONTACTNOTENOTEID() As System.Guid
        Get
            Return Me._CONTACTNOTENOTEID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._CONTACTNOTENOTEID = value) = False) Then
                Me._CONTACTNOTENOTEID = value
            End If
        End Set
    End Property
    <Column(Name:="NOTE Created On", Storage:="_NOTECreatedOn", DbType:="DateTime NOT NULL")> Public Property NOTECreatedOn() As System.DateTime
        Get
            Return Me._NOTECreatedOn
        End Get
        Set(ByVal value As System.DateTime)
            If ((Me._NOTECreatedOn = value) = False) Then
                Me._NOTECreatedOn = value
            End If
        End Set
    End Property
    <Column(Name:="NOTE Edited On", Storage:="_NOTEEditedOn", DbType:="DateTime")> Public Property NOTEEditedOn() As System.Nullable(Of System.DateTime)
        Get
            Return Me._NOTEEditedOn
        End Get
        Set(ByVal value As System.Nullable(Of System.DateTime))
            ' Nullable Equals treats Nothing against Nothing as equal, so clearing an already
            ' empty edit date is skipped, while clearing a set one is stored.
            If (Me._NOTEEditedOn.Equals(value) = False) Then
                Me._NOTEEditedOn = value
            End If
        End Set
    End Property
    <Column(Name:="NOTE Last Edited By", Storage:="_NOTELastEditedBy", DbType:="NVarChar(128)")> Public Property NOTELastEditedBy() As String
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
    ''' The note text is NVarChar(MAX) with UpdateCheck.Never, so it is left out of
    ''' optimistic-concurrency comparisons.
    ''' </summary>
    <Column(Name:="NOTE Note", Storage:="_NOTENote", DbType:="NVarChar(MAX)", UpdateCheck:=UpdateCheck.Never)> Public Property NOTENote() As String
        Get
            Return Me._NOTENote
        End Get
        Set(ByVal value As String)
            ' The comparison is ordinal and case-sensitive, so a note that differs only in letter
            ' case is still assigned.
            If (String.Equals(Me._NOTENote, value) = False) Then
                Me._NOTENote = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' SmallDateTime keeps minutes only and the range 1900-01-01 to 2079-06-06, so a note date of
    ''' 09:30:45 is stored by SQL Server as 09:31:00.
    ''' </summary>
    <Column(Name:="NOTE Note Date", Storage:="_NOTENoteDate", DbType:="SmallDateTime NOT NULL")> Public Property NOTENoteDate() As System.DateTime
        Get
            Return Me._NOTENoteDate
        End Get
        Set(ByVal value As System.DateTime)
            If ((Me._NOTENoteDate = value) = False) Then
                Me._NOTENoteDate = value
            End If
        End Set
    End Property
    <Column(Name:="NOTE NOTEID", Storage:="_NOTENOTEID", DbType:="UniqueIdentifier NOT NULL")> Public Property NOTENOTEID() As System.Guid
        Get
            Return Me._NOTENOTEID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._NOTENOTEID = value) = False) Then
                Me._NOTENOTEID = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' NOTE NOTETYPEID and NOTETYPE NOTETYPEID below are separate columns that this class does not
    ''' reconcile.
    ''' </summary>
    <Column(Name:="NOTE NOTETYPEID", Storage:="_NOTENOTETYPEID", DbType:="SmallInt NOT NULL")> Public Property NOTENOTETYPEID() As System.Int16
        Get
            Return Me._NOTENOTETYPEID
        End Get
        Set(ByVal value As System.Int16)
            If ((Me._NOTENOTETYPEID = value) = False) Then
                Me._NOTENOTETYPEID = value
            End If
        End Set
    End Property
    <Column(Name:="NOTE Private Note", Storage:="_NOTEPrivateNote", DbType:="TinyInt NOT NULL")> Public Property NOTEPrivateNote() As System.Byte
        Get
            Return Me._NOTEPrivateNote
        End Get
        Set(ByVal value As System.Byte)
            ' Byte values are compared numerically, so for example moving from 0 to 1 is stored.
            If ((Me._NOTEPrivateNote = value) = False) Then
                Me._NOTEPrivateNote = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' CanBeNull:=False marks the column as non-null for LINQ to SQL, while the setter itself does
    ''' not reject Nothing.
    ''' </summary>
    <Column(Name:="NOTE Record Creator", Storage:="_NOTERecordCreator", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)> Public Property NOTERecordCreator() As String
        Get
            Return Me._NOTERecordCreator
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NOTERecordCreator, value) = False) Then
                Me._NOTERecordCreator = value
            End If
        End Set
    End Property
    <Column(Name:="NOTE Record Manager", Storage:="_NOTERecordManager", DbType:="NVarChar(128) NOT NULL", CanBeNull:=False)> Public Property NOTERecordManager() As String
        Get
            Return Me._NOTERecordManager
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NOTERecordManager, value) = False) Then
                Me._NOTERecordManager = value
            End If
        End Set
    End Property
    <Column(Name:="NOTE TYPES Active", Storage:="_NOTETYPESActive", DbType:="Bit NOT NULL")> Public Property NOTETYPESActive() As Boolean
        Get
            Return Me._NOTETYPESActive
        End Get
        Set(ByVal value As Boolean)
            If ((Me._NOTETYPESActive = value) = False) Then
                Me._NOTETYPESActive = value
            End If
        End Set
    End Property
    <Column(Name:="NOTE TYPES Created On", Storage:="_NOTETYPESCreatedOn", DbType:="DateTime NOT NULL")> Public Property NOTETYPESCreatedOn() As System.DateTime
        Get
            Return Me._NOTETYPESCreatedOn
        End Get
        Set(ByVal value As System.DateTime)
            If ((Me._NOTETYPESCreatedOn = value) = False) Then
                Me._NOTETYPESCreatedOn = value
            End If
        End Set
    End Property
    <Column(Name:="NOTE TYPES Custom", Storage:="_NOTETYPESCustom", DbType:="Bit NOT NULL")> Public Property NOTETYPESCustom() As Boolean
        Get
            Return Me._NOTETYPESCustom
        End Get
        Set(ByVal value As Boolean)
            If ((Me._NOTETYPESCustom = value) = False) Then
                Me._NOTETYPESCustom = value
            End If
        End Set
    End Property
    <Column(Name:="NOTE TYPES Description", Storage:="_NOTETYPESDescription", DbType:="NVarChar(128)")> Public Property NOTETYPESDescription() As String
        Get
            Return Me._NOTETYPESDescription
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._NOTETYPESDescription, value) = False) Then
                Me._NOTETYPESDescription = value
            End If
        End Set
    End Property
    <Column(Name:="NOTE TYPES Edited On", Storage:="_NOTETYPESEditedOn", DbType:="DateTime")> Public Property NOTETYPESEditedOn() As System.Nullable(Of System.DateTime)
        Get
            Return Me._NOTETYPESEditedOn
        End Get
        Set(ByVal value As System.Nullable(Of System.DateTime))
            If (Me._NOTETYPESEditedOn.Equals(value) = False) Then
                Me._NOTETYPESEditedOn = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' The type name is capped at 64 characters and declared non-null, the same as the history type
    ''' name.
    ''' </summary>
    <Column(Name:="NOTE TYPES Name", Storage:="_NOTETYPESName", DbType:="NVarChar(64) NOT NULL", CanBeNull:=False)> Public Property NOTETYPESName() As String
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
    ''' The type GUID is NOT NULL, so it uses a plain Guid instead of a nullable one.
    ''' </summary>
    <Column(Name:="NOTETYPE NOTETYPEGUID", Storage:="_NOTETYPENOTETYPEGUID", DbType:="UniqueIdentifier NOT NULL")> Public Property NOTETYPENOTETYPEGUID() As System.Guid
        Get
            Return Me._NOTETYPENOTETYPEGUID
        End Get
        Set(ByVal value As System.Guid)
            If ((Me._NOTETYPENOTETYPEGUID = value) = False) Then
                Me._NOTETYPENOTETYPEGUID = value
            End If
        End Set
    End Property
    <Column(Name:="NOTETYPE NOTETYPEID", Storage:="_NOTETYPENOTETYPEID", DbType:="SmallInt NOT NULL")> Public Property NOTETYPENOTETYPEID() As System.Int16
        Get
            Return Me._NOTETYPENOTETYPEID
        End Get
        Set(ByVal value As System.Int16)
            If ((Me._NOTETYPENOTETYPEID = value) = False) Then
                Me._NOTETYPENOTETYPEID = value
            End If
        End Set
    End Property
End Class
