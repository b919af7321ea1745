Imports System.Data.Linq.Mapping

<Table(Name:="dbo.VRP_COMPANY_NOTE")> _
Public Class VRP_COMPANY_NOTE
    
    Private _COMPANYNOTECOMPANYID As System.Guid
    
    Private _COMPANYNOTENOTEID As System.Guid
    
    Private _NOTECreatedOn As Date
    
    Private _NOTEEditedOn As System.Nullable(Of Date)
    
    Private _NOTELastEditedBy As String
    
    Private _NOTENote As String
    
    Private _NOTENoteDate As Date
    
    Private _NOTENOTEID As System.Guid
    
    Private _NOTENOTETYPEID As Short
    
    Private _NOTEPrivateNote As Byte
    
    Private _NOTERecordCreator As String
    
    Private _NOTERecordManager As String
    
    Private _NOTETYPESActive As Boolean
    
    Private _NOTETYPESCreatedOn As Date
    
    Private _NOTETYPESCustom As Boolean
    
    Private _NOTETYPESDescription As String
    
    Private _NOTETYPESEditedOn As System.Nullable(Of Date)
    
    Private _NOTETYPESName As String
    
    Private _NOTETYPENOTETYPEGUID As System.Guid
    
    Private _NOTETYPENOTETYPEID As Short
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYNOTECOMPANYID", DbType:="UniqueIdentifier NOT NULL", Name:="COMPANY NOTE COMPANYID")>  _
    Public Property COMPANYNOTECOMPANYID() As System.Guid
        Get
            Return Me._COMPANYNOTECOMPANYID
        End Get
        Set
            If ((Me._COMPANYNOTECOMPANYID = value)  _
                        = false) Then
                Me._COMPANYNOTECOMPANYID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYNOTENOTEID", DbType:="UniqueIdentifier NOT NULL", Name:="COMPANY NOTE NOTEID")>  _
    Public Property COMPANYNOTENOTEID() As System.Guid
        Get
            Return Me._COMPANYNOTENOTEID
        End Get
        Set
            If ((Me._COMPANYNOTENOTEID = value)  _
                        = false) Then
                Me._COMPANYNOTENOTEID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTECreatedOn", DbType:="DateTime NOT NULL", Name:="NOTE Created On")>  _
    Public Property NOTECreatedOn() As Date
        Get
            Return Me._NOTECreatedOn
        End Get
        Set
            If ((Me._NOTECreatedOn = value)  _
                        = false) Then
                Me._NOTECreatedOn = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTEEditedOn", DbType:="DateTime", Name:="NOTE Edited On")>  _
    Public Property NOTEEditedOn() As System.Nullable(Of Date)
        Get
            Return Me._NOTEEditedOn
        End Get
        Set
            If (Me._NOTEEditedOn.Equals(value) = false) Then
                Me._NOTEEditedOn = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTELastEditedBy", DbType:="NVarChar(128)", Name:="NOTE Last Edited By")>  _
    Public Property NOTELastEditedBy() As String
        Get
            Return Me._NOTELastEditedBy
        End Get
        Set
            If (String.Equals(Me._NOTELastEditedBy, value) = false) Then
                Me._NOTELastEditedBy = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTENote", DbType:="NVarChar(MAX)", Name:="NOTE Note", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
    Public Property NOTENote() As String
        Get
            Return Me._NOTENote
        End Get
        Set
            If (String.Equals(Me._NOTENote, value) = false) Then
                Me._NOTENote = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTENoteDate", DbType:="SmallDateTime NOT NULL", Name:="NOTE Note Date")>  _
    Public Property NOTENoteDate() As Date
        Get
            Return Me._NOTENoteDate
        End Get
        Set
            If ((Me._NOTENoteDate = value)  _
                        = false) Then
                Me._NOTENoteDate = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTENOTEID", DbType:="UniqueIdentifier NOT NULL", Name:="NOTE NOTEID")>  _
    Public Property NOTENOTEID() As System.Guid
        Get
            Return Me._NOTENOTEID
        End Get
        Set
            If ((Me._NOTENOTEID = value)  _
                        = false) Then
                Me._NOTENOTEID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTENOTETYPEID", DbType:="SmallInt NOT NULL", Name:="NOTE NOTETYPEID")>  _
    Public Property NOTENOTETYPEID() As Short
        Get
            Return Me._NOTENOTETYPEID
        End Get
        Set
            If ((Me._NOTENOTETYPEID = value)  _
                        = false) Then
                Me._NOTENOTETYPEID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTEPrivateNote", DbType:="TinyInt NOT NULL", Name:="NOTE Private Note")>  _
    Public Property NOTEPrivateNote() As Byte
        Get
            Return Me._NOTEPrivateNote
        End Get
        Set
            If ((Me._NOTEPrivateNote = value)  _
                        = false) Then
                Me._NOTEPrivateNote = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTERecordCreator", DbType:="NVarChar(128) NOT NULL", Name:="NOTE Record Creator", CanBeNull:=false)>  _
    Public Property NOTERecordCreator() As String
        Get
            Return Me._NOTERecordCreator
        End Get
        Set
            If (String.Equals(Me._NOTERecordCreator, value) = false) Then
                Me._NOTERecordCreator = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTERecordManager", DbType:="NVarChar(128) NOT NULL", Name:="NOTE Record Manager", CanBeNull:=false)>  _
    Public Property NOTERecordManager() As String
        Get
            Return Me._NOTERecordManager
        End Get
        Set
            If (String.Equals(Me._NOTERecordManager, value) = false) Then
                Me._NOTERecordManager = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTETYPESActive", DbType:="Bit NOT NULL", Name:="NOTE TYPES Active")>  _
    Public Property NOTETYPESActive() As Boolean
        Get
            Return Me._NOTETYPESActive
        End Get
        Set
            If ((Me._NOTETYPESActive = value)  _
                        = false) Then
                Me._NOTETYPESActive = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTETYPESCreatedOn", DbType:="DateTime NOT NULL", Name:="NOTE TYPES Created On")>  _
    Public Property NOTETYPESCreatedOn() As Date
        Get
            Return Me._NOTETYPESCreatedOn
        End Get
        Set
            If ((Me._NOTETYPESCreatedOn = value)  _
                        = false) Then
                Me._NOTETYPESCreatedOn = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTETYPESCustom", DbType:="Bit NOT NULL", Name:="NOTE TYPES Custom")>  _
    Public Property NOTETYPESCustom() As Boolean
        Get
            Return Me._NOTETYPESCustom
        End Get
        Set
            If ((Me._NOTETYPESCustom = value)  _
                        = false) Then
                Me._NOTETYPESCustom = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTETYPESDescription", DbType:="NVarChar(128)", Name:="NOTE TYPES Description")>  _
    Public Property NOTETYPESDescription() As String
        Get
            Return Me._NOTETYPESDescription
        End Get
        Set
            If (String.Equals(Me._NOTETYPESDescription, value) = false) Then
                Me._NOTETYPESDescription = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTETYPESEditedOn", DbType:="DateTime", Name:="NOTE TYPES Edited On")>  _
    Public Property NOTETYPESEditedOn() As System.Nullable(Of Date)
        Get
            Return Me._NOTETYPESEditedOn
        End Get
        Set
            If (Me._NOTETYPESEditedOn.Equals(value) = false) Then
                Me._NOTETYPESEditedOn = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTETYPESName", DbType:="NVarChar(64) NOT NULL", Name:="NOTE TYPES Name", CanBeNull:=false)>  _
    Public Property NOTETYPESName() As String
        Get
            Return Me._NOTETYPESName
        End Get
        Set
            If (String.Equals(Me._NOTETYPESName, value) = false) Then
                Me._NOTETYPESName = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTETYPENOTETYPEGUID", DbType:="UniqueIdentifier NOT NULL", Name:="NOTETYPE NOTETYPEGUID")>  _
    Public Property NOTETYPENOTETYPEGUID() As System.Guid
        Get
            Return Me._NOTETYPENOTETYPEGUID
        End Get
        Set
            If ((Me._NOTETYPENOTETYPEGUID = value)  _
                        = false) Then
                Me._NOTETYPENOTETYPEGUID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTETYPENOTETYPEID", DbType:="SmallInt NOT NULL", Name:="NOTETYPE NOTETYPEID")>  _
    Public Property NOTETYPENOTETYPEID() As Short
        Get
            Return Me._NOTETYPENOTETYPEID
        End Get
        Set
            If ((Me._NOTETYPENOTETYPEID = value)  _
                        = false) Then
                Me._NOTETYPENOTETYPEID = value
            End If
        End Set
    End Property
    
End Class
