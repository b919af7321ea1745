' Maps rows of dbo.TBL_SYSATTACHMENT to objects through LINQ to SQL attributes, with one property
' per column backed by a private field. It raises no change events, so edits to these properties
' are not reported to listeners. Each setter writes only when the value differs, and the identity
' column is filled in by the database rather than by callers.
Imports System.Data.Linq.Mapping
<Table(Name:="dbo.TBL_SYSATTACHMENT")> _
Public Class TBL_SYSATTACHMENT

    ''' <summary>
    ''' Byte matches the TinyInt column, so the identity values this type can hold run from 0 to
    ''' 255.
    ''' </summary>
    Private _ROWINT As Byte

    Private _SYSATTACHMENTID As System.Nullable(Of System.Guid)

    Private _TABLENAME As String

    Private _KEYNAME As String

    Private _SUBENTITY As String

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' With IsDbGenerated and AutoSync.Always, the DataContext writes the database-assigned value
    ''' back into this property after inserts and updates, so any value a caller sets is replaced.
    ''' </summary>
    <Column(Storage:="_ROWINT", AutoSync:=AutoSync.Always, DbType:="TinyInt NOT NULL IDENTITY", IsDbGenerated:=True)> _
    Public Property ROWINT() As Byte
        Get
            Return Me._ROWINT
        End Get
        Set(ByVal value As Byte)
            If ((Me._ROWINT = value) _
            = False) Then
                Me._ROWINT = value
            End If
        End Set
    End Property

    <Column(Storage:="_SYSATTACHMENTID", DbType:="UniqueIdentifier")> _
    Public Property SYSATTACHMENTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYSATTACHMENTID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            ' Nullable.Equals treats two empty values as equal, so assigning Nothing when the id
            ' is already empty leaves the field untouched.
            If (Me._SYSATTACHMENTID.Equals(value) = False) Then
                Me._SYSATTACHMENTID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The 32-character limit comes from the column type and is enforced by the database, not by
    ''' this setter.
    ''' </summary>
    <Column(Storage:="_TABLENAME", DbType:="NVarChar(32)")> _
    Public Property TABLENAME() As String
        Get
            Return Me._TABLENAME
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._TABLENAME, value) = False) Then
                Me._TABLENAME = value
            End If
        End Set
    End Property

    <Column(Storage:="_KEYNAME", DbType:="NVarChar(64)")> _
    Public Property KEYNAME() As String
        Get
            Return Me._KEYNAME
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._KEYNAME, value) = False) Then
                Me._KEYNAME = value
            End If
        End Set
    End Property

    <Column(Storage:="_SUBENTITY", DbType:="NVarChar(64)")> _
    Public Property SUBENTITY() As String
        Get
            Return Me._SUBENTITY
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SUBENTITY, value) = False) Then
                Me._SUBENTITY = value
            End If
        End Set
    End Property

End Class
