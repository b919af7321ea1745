' Holds one LINQ to SQL result row with session counters, a session DateTime, ids, and two Xml
' columns held as XElement. LINQ to SQL writes each value into the field named by Storage,
' bypassing the setters. The value-type setters compare with Nullable Equals. The two XElement
' setters use Object.Equals, which for XElement compares references, not XML content. Only the Xml
' columns carry CanBeNull:=true, and both can hold Nothing.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Xml.Linq

Public Class FNR_SYNCDBMAP_SESSIONResult
    
    Private _SYNCDBMAPID As System.Nullable(Of Short)
    
    Private _SESSIONID As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' An Xml column parsed into an XElement. It is a mutable reference, so changes made through
    ''' the returned object show up in this instance without any setter running.
    ''' </summary>
    Private _ATTACHMENT_ACCESS As XElement
    
    ''' <summary>
    ''' The NUMBER_ columns are nullable Int counts. No range check is made, so any Integer,
    ''' including a negative one, is accepted.
    ''' </summary>
    Private _NUMBER_ACTIVE_MEMBERS As System.Nullable(Of Integer)
    
    Private _NUMBER_DELETED_MEMBERS As System.Nullable(Of Integer)
    
    Private _NUMBER_DELETED_ROWS As System.Nullable(Of Integer)
    
    Private _NUMBER_NEW_MEMBERS As System.Nullable(Of Integer)
    
    Private _NUMBER_NEW_ROWS As System.Nullable(Of Integer)
    
    Private _SESSION_DATE_TIME As System.Nullable(Of Date)
    
    Private _SYNC_USER As XElement
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPID", DbType:="SmallInt")>  _
    Public Property SYNCDBMAPID() As System.Nullable(Of Short)
        Get
            Return Me._SYNCDBMAPID
        End Get
        Set
            If ((Me._SYNCDBMAPID.Equals(value) = false)) Then
                Me._SYNCDBMAPID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SESSIONID", DbType:="Int")>  _
    Public Property SESSIONID() As System.Nullable(Of Integer)
        Get
            Return Me._SESSIONID
        End Get
        Set
            If ((Me._SESSIONID.Equals(value) = false)) Then
                Me._SESSIONID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' CanBeNull:=true lets a NULL Xml column load as Nothing; reading ATTACHMENT_ACCESS can
    ''' therefore return Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ATTACHMENT_ACCESS", DbType:="Xml", CanBeNull:=true)>  _
    Public Property ATTACHMENT_ACCESS() As XElement
        Get
            Return Me._ATTACHMENT_ACCESS
        End Get
        Set
            ' XElement does not override Equals, so two separate elements with identical XML are
            ' unequal here and the new reference is stored. Only the same instance, or Nothing
            ' against Nothing, is skipped.
            If (Object.Equals(Me._ATTACHMENT_ACCESS, value) = false) Then
                Me._ATTACHMENT_ACCESS = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NUMBER_ACTIVE_MEMBERS", DbType:="Int")>  _
    Public Property NUMBER_ACTIVE_MEMBERS() As System.Nullable(Of Integer)
        Get
            Return Me._NUMBER_ACTIVE_MEMBERS
        End Get
        Set
            ' Stored 0, new 0: skipped. Stored Nothing, new 0: stored, so a NULL count is kept
            ' apart from zero.
            If ((Me._NUMBER_ACTIVE_MEMBERS.Equals(value) = false)) Then
                Me._NUMBER_ACTIVE_MEMBERS = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NUMBER_DELETED_MEMBERS", DbType:="Int")>  _
    Public Property NUMBER_DELETED_MEMBERS() As System.Nullable(Of Integer)
        Get
            Return Me._NUMBER_DELETED_MEMBERS
        End Get
        Set
            If ((Me._NUMBER_DELETED_MEMBERS.Equals(value) = false)) Then
                Me._NUMBER_DELETED_MEMBERS = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NUMBER_DELETED_ROWS", DbType:="Int")>  _
    Public Property NUMBER_DELETED_ROWS() As System.Nullable(Of Integer)
        Get
            Return Me._NUMBER_DELETED_ROWS
        End Get
        Set
            If ((Me._NUMBER_DELETED_ROWS.Equals(value) = false)) Then
                Me._NUMBER_DELETED_ROWS = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NUMBER_NEW_MEMBERS", DbType:="Int")>  _
    Public Property NUMBER_NEW_MEMBERS() As System.Nullable(Of Integer)
        Get
            Return Me._NUMBER_NEW_MEMBERS
        End Get
        Set
            If ((Me._NUMBER_NEW_MEMBERS.Equals(value) = false)) Then
                Me._NUMBER_NEW_MEMBERS = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NUMBER_NEW_ROWS", DbType:="Int")>  _
    Public Property NUMBER_NEW_ROWS() As System.Nullable(Of Integer)
        Get
            Return Me._NUMBER_NEW_ROWS
        End Get
        Set
            If ((Me._NUMBER_NEW_ROWS.Equals(value) = false)) Then
                Me._NUMBER_NEW_ROWS = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' DateTime column held as Nullable(Of Date). The equality check compares ticks and ignores
    ''' Kind.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SESSION_DATE_TIME", DbType:="DateTime")>  _
    Public Property SESSION_DATE_TIME() As System.Nullable(Of Date)
        Get
            Return Me._SESSION_DATE_TIME
        End Get
        Set
            If ((Me._SESSION_DATE_TIME.Equals(value) = false)) Then
                Me._SESSION_DATE_TIME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNC_USER", DbType:="Xml", CanBeNull:=true)>  _
    Public Property SYNC_USER() As XElement
        Get
            Return Me._SYNC_USER
        End Get
        Set
            ' Reference comparison again: assigning a freshly parsed copy of the same XML replaces
            ' the stored element.
            If (Object.Equals(Me._SYNC_USER, value) = false) Then
                Me._SYNC_USER = value
            End If
        End Set
    End Property
End Class
