Option Strict Off
Option Explicit On

Public Class JALTAREX_NOTETYPEResult
    
    Private _NOTETYPESActive As System.Nullable(Of Boolean)
    
    Private _NOTETYPESCreatedOn As System.Nullable(Of Date)
    
    Private _NOTETYPESCustom As System.Nullable(Of Boolean)
    
    Private _NOTETYPESDescription As String
    
    Private _NOTETYPESEditedOn As System.Nullable(Of Date)
    
    Private _NOTETYPESName As String
    
    Private _NOTETYPENOTETYPEGUID As System.Nullable(Of System.Guid)
    
    Private _NOTETYPENOTETYPEID As System.Nullable(Of Short)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTE TYPES Active", Storage:="_NOTETYPESActive", DbType:="Bit")>  _
    Public Property NOTETYPESActive() As System.Nullable(Of Boolean)
        Get
            Return Me._NOTETYPESActive
        End Get
        Set
            If (Me._NOTETYPESActive.Equals(value) = false) Then
                Me._NOTETYPESActive = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTE TYPES Created On", Storage:="_NOTETYPESCreatedOn", DbType:="DateTime")>  _
    Public Property NOTETYPESCreatedOn() As System.Nullable(Of Date)
        Get
            Return Me._NOTETYPESCreatedOn
        End Get
        Set
            If (Me._NOTETYPESCreatedOn.Equals(value) = false) Then
                Me._NOTETYPESCreatedOn = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTE TYPES Custom", Storage:="_NOTETYPESCustom", DbType:="Bit")>  _
    Public Property NOTETYPESCustom() As System.Nullable(Of Boolean)
        Get
            Return Me._NOTETYPESCustom
        End Get
        Set
            If (Me._NOTETYPESCustom.Equals(value) = false) Then
                Me._NOTETYPESCustom = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTE TYPES Description", Storage:="_NOTETYPESDescription", DbType:="NVarChar(128)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTE TYPES Edited On", Storage:="_NOTETYPESEditedOn", DbType:="DateTime")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTE TYPES Name", Storage:="_NOTETYPESName", DbType:="NVarChar(64)")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTETYPE NOTETYPEGUID", Storage:="_NOTETYPENOTETYPEGUID", DbType:="UniqueIdentifier")>  _
    Public Property NOTETYPENOTETYPEGUID() As System.Nullable(Of System.Guid)
        Get
            Return Me._NOTETYPENOTETYPEGUID
        End Get
        Set
            If (Me._NOTETYPENOTETYPEGUID.Equals(value) = false) Then
                Me._NOTETYPENOTETYPEGUID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="NOTETYPE NOTETYPEID", Storage:="_NOTETYPENOTETYPEID", DbType:="SmallInt")>  _
    Public Property NOTETYPENOTETYPEID() As System.Nullable(Of Short)
        Get
            Return Me._NOTETYPENOTETYPEID
        End Get
        Set
            If (Me._NOTETYPENOTETYPEID.Equals(value) = false) Then
                Me._NOTETYPENOTETYPEID = value
            End If
        End Set
    End Property
End Class
