' Holds one row of a result set with two nullable GUID columns. LINQ to SQL matches each property
' to a column through its ColumnAttribute Name and writes the private field named in Storage
' directly. A NULL column value arrives as Nothing.
Imports System.Data.SqlClient
Imports Act.Framework.Common.DataAccess
Imports Act.Framework.Common
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient
Imports System.Data.Linq.Mapping
Public Class JALTAREX_OPPORTUNITY_NOTEResult

    Private _OPPORTUNITYNOTENOTEID As Nullable(Of System.Guid)

    Private _OPPORTUNITYNOTEOPPORTUNITYID As Nullable(Of System.Guid)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY NOTE NOTEID", Storage:="_OPPORTUNITYNOTENOTEID", DbType:="UniqueIdentifier")>
    Public Property OPPORTUNITYNOTENOTEID() As Nullable(Of System.Guid)
        Get
            Return Me._OPPORTUNITYNOTENOTEID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            ' Nullable Equals treats two Nothing values as equal and a value against Nothing as
            ' different, so the field is written only when the GUID actually changes.
            If (Me._OPPORTUNITYNOTENOTEID.Equals(value) = False) Then
                Me._OPPORTUNITYNOTENOTEID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY NOTE OPPORTUNITYID", Storage:="_OPPORTUNITYNOTEOPPORTUNITYID", DbType:="UniqueIdentifier")>
    Public Property OPPORTUNITYNOTEOPPORTUNITYID() As Nullable(Of System.Guid)
        Get
            Return Me._OPPORTUNITYNOTEOPPORTUNITYID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            If (Me._OPPORTUNITYNOTEOPPORTUNITYID.Equals(value) = False) Then
                Me._OPPORTUNITYNOTEOPPORTUNITYID = value
            End If
        End Set
    End Property

End Class
