Option Strict Off
Option Explicit On

Public Class JALTAREX_NOTEResult
    
    Private _NOTECreatedOn As System.Nullable(Of Date)
    
    Private _NOTEEditedOn As System.Nullable(Of Date)
    
    Private _NOTELastEditedBy As String
    
    Private _NOTENote As String
    
    Private _NOTENoteDate As System.Nullable(Of Date)
    
    Private _NOTENOTEID As System.Nullable(Of System.Guid)
    
    Private _NOTENOTETYPEID As System.Nullable(Of Short)
    
    Private _NOTEPrivateNote As System.Nullable(Of Byte)
    
    Private _NOTERecordCreator As String
    
    Private _NOTERecordManager As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTE Created On", Storage:="_NOTECreatedOn", DbType:="DateTime")>  _
    Public Property NOTECreatedOn() As System.Nullable(Of Date)
        Get
            Return Me._NOTECreatedOn
        End Get
        Set
            If (Me._NOTECreatedOn.Equals(value) = false) Then
                Me._NOTECreatedOn = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTE Edited On", Storage:="_NOTEEditedOn", DbType:="DateTime")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTE Last Edited By", Storage:="_NOTELastEditedBy", DbType:="NVarChar(128)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTE Note", Storage:="_NOTENote", DbType:="NVarChar(MAX)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTE Note Date", Storage:="_NOTENoteDate", DbType:="SmallDateTime")>  _
    Public Property NOTENoteDate() As System.Nullable(Of Date)
        Get
            Return Me._NOTENoteDate
        End Get
        Set
            If (Me._NOTENoteDate.Equals(value) = false) Then
                Me._NOTENoteDate = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTE NOTEID", Storage:="_NOTENOTEID", DbType:="UniqueIdentifier")>  _
    Public Property NOTENOTEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._NOTENOTEID
        End Get
        Set
            If (Me._NOTENOTEID.Equals(value) = false) Then
                Me._NOTENOTEID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTE NOTETYPEID", Storage:="_NOTENOTETYPEID", DbType:="SmallInt")>  _
    Public Property NOTENOTETYPEID() As System.Nullable(Of Short)
        Get
            Return Me._NOTENOTETYPEID
        End Get
        Set
            If (Me._NOTENOTETYPEID.Equals(value) = false) Then
                Me._NOTENOTETYPEID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTE Private Note", Storage:="_NOTEPrivateNote", DbType:="TinyInt")>  _
    Public Property NOTEPrivateNote() As System.Nullable(Of Byte)
        Get
            Return Me._NOTEPrivateNote
        End Get
        Set
            If (Me._NOTEPrivateNote.Equals(value) = false) Then
                Me._NOTEPrivateNote = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTE Record Creator", Storage:="_NOTERecordCreator", DbType:="NVarChar(128)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTE Record Manager", Storage:="_NOTERecordManager", DbType:="NVarChar(128)")>  _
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
End Class
