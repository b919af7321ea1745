' Keeps one result row of five nullable columns: creation and edit timestamps, the GUIDs beside
' them, and an identifier GUID. LINQ to SQL builds the object through the parameterless
' constructor and writes each column straight into the field named by Storage. The setters
' therefore run only when other code assigns a property.
Imports System.Data.SqlClient
Imports Act.Framework.Common.DataAccess
Imports Act.Framework.Common
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient
Imports System.Data.Linq.Mapping
Public Class JALTAREX_PERMISSIONResult

    Private _PERMISSIONCreateDate As Nullable(Of System.DateTime)

    Private _PERMISSIONCREATEUSERID As Nullable(Of System.Guid)

    Private _PERMISSIONEditDate As Nullable(Of System.DateTime)

    Private _PERMISSIONEDITUSERID As Nullable(Of System.Guid)

    Private _PERMISSIONPERMISSIONID As Nullable(Of System.Guid)

    ''' <summary>
    ''' Every field stays Nothing until a column value or a property assignment fills it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PERMISSION Create Date", Storage:="_PERMISSIONCreateDate", DbType:="DateTime")>
    Public Property PERMISSIONCreateDate() As Nullable(Of System.DateTime)
        Get
            Return Me._PERMISSIONCreateDate
        End Get
        Set(ByVal value As Nullable(Of System.DateTime))
            ' Nullable Equals boxes the incoming value. When the current field is Nothing it
            ' reports equality only for an incoming Nothing, so the first real date is always
            ' stored.
            If (Me._PERMISSIONCreateDate.Equals(value) = False) Then
                Me._PERMISSIONCreateDate = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PERMISSION CREATEUSERID", Storage:="_PERMISSIONCREATEUSERID", DbType:="UniqueIdentifier")>
    Public Property PERMISSIONCREATEUSERID() As Nullable(Of System.Guid)
        Get
            Return Me._PERMISSIONCREATEUSERID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            If (Me._PERMISSIONCREATEUSERID.Equals(value) = False) Then
                Me._PERMISSIONCREATEUSERID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Edit Date and Create Date are independent, and neither property reads or updates the other,
    ''' so an edit date earlier than the create date is held without complaint.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PERMISSION Edit Date", Storage:="_PERMISSIONEditDate", DbType:="DateTime")>
    Public Property PERMISSIONEditDate() As Nullable(Of System.DateTime)
        Get
            Return Me._PERMISSIONEditDate
        End Get
        Set(ByVal value As Nullable(Of System.DateTime))
            If (Me._PERMISSIONEditDate.Equals(value) = False) Then
                Me._PERMISSIONEditDate = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PERMISSION EDITUSERID", Storage:="_PERMISSIONEDITUSERID", DbType:="UniqueIdentifier")>
    Public Property PERMISSIONEDITUSERID() As Nullable(Of System.Guid)
        Get
            Return Me._PERMISSIONEDITUSERID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            If (Me._PERMISSIONEDITUSERID.Equals(value) = False) Then
                Me._PERMISSIONEDITUSERID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' UniqueIdentifier maps to Guid, and Guid.Empty is a real value rather than Nothing, so it
    ''' compares unequal to an unset field.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PERMISSION PERMISSIONID", Storage:="_PERMISSIONPERMISSIONID", DbType:="UniqueIdentifier")>
    Public Property PERMISSIONPERMISSIONID() As Nullable(Of System.Guid)
        Get
            Return Me._PERMISSIONPERMISSIONID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            If (Me._PERMISSIONPERMISSIONID.Equals(value) = False) Then
                Me._PERMISSIONPERMISSIONID = value
            End If
        End Set
    End Property

End Class
