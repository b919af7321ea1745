' Holds one row of a LINQ to SQL query result with four columns: a description string, two flags
' and a Guid identifier. Each property's ColumnAttribute names the database column and the private
' field behind it. The column names contain spaces, so they are given in full in Name rather than
' taken from the property name. Every value type is Nullable, so a NULL column stays Nothing
' instead of turning into False or Guid.Empty.
Imports System
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class JALTAREX_TEAMResult
    
    Private _TEAMDESCRIPTION As String
    
    Private _TEAMISDISPLAYED As System.Nullable(Of Boolean)
    
    Private _TEAMISSYSTEM As System.Nullable(Of Boolean)
    
    Private _TEAMTEAMID As System.Nullable(Of System.Guid)
    
    ''' <summary>
    ''' LINQ to SQL needs a parameterless constructor to create the object before filling its fields
    ''' from a row.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="TEAM DESCRIPTION", Storage:="_TEAMDESCRIPTION", DbType:="NVarChar(128)")>  _
    Public Property TEAMDESCRIPTION() As String
        Get
            Return Me._TEAMDESCRIPTION
        End Get
        Set
            ' The two-argument String.Equals accepts Nothing on either side. Nothing over Nothing
            ' counts as equal, so the write is skipped. "Sales" over "sales" differs under the
            ' ordinal comparison, so it is stored. The NVarChar(128) length is not checked by this
            ' setter.
            If (String.Equals(Me._TEAMDESCRIPTION, value) = false) Then
                Me._TEAMDESCRIPTION = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="TEAM ISDISPLAYED", Storage:="_TEAMISDISPLAYED", DbType:="Bit")>  _
    Public Property TEAMISDISPLAYED() As System.Nullable(Of Boolean)
        Get
            Return Me._TEAMISDISPLAYED
        End Get
        Set
            If (Me._TEAMISDISPLAYED.Equals(value) = false) Then
                Me._TEAMISDISPLAYED = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="TEAM ISSYSTEM", Storage:="_TEAMISSYSTEM", DbType:="Bit")>  _
    Public Property TEAMISSYSTEM() As System.Nullable(Of Boolean)
        Get
            Return Me._TEAMISSYSTEM
        End Get
        Set
            If (Me._TEAMISSYSTEM.Equals(value) = false) Then
                Me._TEAMISSYSTEM = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="TEAM TEAMID", Storage:="_TEAMTEAMID", DbType:="UniqueIdentifier")>  _
    Public Property TEAMTEAMID() As System.Nullable(Of System.Guid)
        Get
            Return Me._TEAMTEAMID
        End Get
        Set
            If (Me._TEAMTEAMID.Equals(value) = false) Then
                Me._TEAMTEAMID = value
            End If
        End Set
    End Property
End Class
