' Holds one row of a LINQ to SQL result that describes an entity: its type and key, the key as
' read from XML, a parent type and key, access and privacy bytes, and a record manager id. Each
' Column attribute gives a camelCase Name, so the database column names differ from the PascalCase
' property names. Renaming a property therefore leaves the mapping intact, while changing a Name
' breaks it. The private fields are filled through Storage, as in the other result rows.
Imports System.Data.Linq.Mapping

Public Class PRC_dtSearch_FILTER_HITSResult1

    Private _EntityType As String
    <Column(Name:="entityType", Storage:="_EntityType", DbType:="NVarChar(128)")>
    Public Property EntityType() As String
        Get
            Return Me._EntityType
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._EntityType, value) Then
                Me._EntityType = value
            End If
        End Set
    End Property

    Private _EntityKeyFromXML As String
    ''' <summary>
    ''' EntityKeyFromXML is VarChar(255) text while EntityKey is a Guid. The class keeps both and
    ''' never converts or checks one against the other.
    ''' </summary>
    <Column(Name:="entityKeyFromXML", Storage:="_EntityKeyFromXML", DbType:="VarChar(255)")>
    Public Property EntityKeyFromXML() As String
        Get
            Return Me._EntityKeyFromXML
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._EntityKeyFromXML, value) Then
                Me._EntityKeyFromXML = value
            End If
        End Set
    End Property

    Private _EntityKey As System.Nullable(Of Guid)
    <Column(Name:="entityKey", Storage:="_EntityKey", DbType:="UniqueIdentifier")>
    Public Property EntityKey() As System.Nullable(Of Guid)
        Get
            Return Me._EntityKey
        End Get
        Set(ByVal value As System.Nullable(Of Guid))
            If Not Me._EntityKey.Equals(value) Then
                Me._EntityKey = value
            End If
        End Set
    End Property

    Private _ParentType As String
    ''' <summary>
    ''' ParentType and ParentKey are nullable independently, so a row may have one without the
    ''' other.
    ''' </summary>
    <Column(Name:="parentType", Storage:="_ParentType", DbType:="NVarChar(128)")>
    Public Property ParentType() As String
        Get
            Return Me._ParentType
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._ParentType, value) Then
                Me._ParentType = value
            End If
        End Set
    End Property

    Private _ParentKey As System.Nullable(Of Guid)
    <Column(Name:="parentKey", Storage:="_ParentKey", DbType:="UniqueIdentifier")>
    Public Property ParentKey() As System.Nullable(Of Guid)
        Get
            Return Me._ParentKey
        End Get
        Set(ByVal value As System.Nullable(Of Guid))
            If Not Me._ParentKey.Equals(value) Then
                Me._ParentKey = value
            End If
        End Set
    End Property

    Private _Access As System.Nullable(Of Byte)
    ''' <summary>
    ''' TinyInt maps to Byte, with a range of 0 to 255. Unlike the Bit-based IS_PRIVATE in the
    ''' workflow definition row, IsPrivate here is a Byte, so any value in that range can appear,
    ''' not only 0 and 1.
    ''' </summary>
    <Column(Name:="access", Storage:="_Access", DbType:="TinyInt")>
    Public Property Access() As System.Nullable(Of Byte)
        Get
            Return Me._Access
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            If Not Me._Access.Equals(value) Then
                Me._Access = value
            End If
        End Set
    End Property

    Private _IsPrivate As System.Nullable(Of Byte)
    <Column(Name:="isPrivate", Storage:="_IsPrivate", DbType:="TinyInt")>
    Public Property IsPrivate() As System.Nullable(Of Byte)
        Get
            Return Me._IsPrivate
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            If Not Me._IsPrivate.Equals(value) Then
                Me._IsPrivate = value
            End If
        End Set
    End Property

    Private _RecordManager As System.Nullable(Of Guid)
    <Column(Name:="recordManager", Storage:="_RecordManager", DbType:="UniqueIdentifier")>
    Public Property RecordManager() As System.Nullable(Of Guid)
        Get
            Return Me._RecordManager
        End Get
        Set(ByVal value As System.Nullable(Of Guid))
            If Not Me._RecordManager.Equals(value) Then
                Me._RecordManager = value
            End If
        End Set
    End Property
End Class
