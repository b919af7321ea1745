' Carries one result row pairing two nullable GUIDs under the OPPORTUNITY PRODUCTSERVICE column
' names, and does nothing beyond storing what LINQ to SQL or a caller assigns.
Imports System.Data.SqlClient
Imports Act.Framework.Common.DataAccess
Imports Act.Framework.Common
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient
Imports System.Data.Linq.Mapping
Public Class JALTAREX_OPPORTUNITY_PRODUCTSERVICEResult

    Private _OPPORTUNITYPRODUCTSERVICEOPPORTUNITYID As Nullable(Of System.Guid)

    Private _OPPORTUNITYPRODUCTSERVICEPRODUCTSERVICEID As Nullable(Of System.Guid)

    ''' <summary>
    ''' The public parameterless constructor lets LINQ to SQL create an instance before filling its
    ''' fields, and every field starts as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY PRODUCTSERVICE OPPORTUNITYID", Storage:="_OPPORTUNITYPRODUCTSERVICEOPPORTUNITYID", DbType:="UniqueIdentifier")>
    Public Property OPPORTUNITYPRODUCTSERVICEOPPORTUNITYID() As Nullable(Of System.Guid)
        Get
            Return Me._OPPORTUNITYPRODUCTSERVICEOPPORTUNITYID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            If (Me._OPPORTUNITYPRODUCTSERVICEOPPORTUNITYID.Equals(value) = False) Then
                Me._OPPORTUNITYPRODUCTSERVICEOPPORTUNITYID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Name, spaces included, must match the result column exactly, and the property name plays
    ''' no part in the mapping, so renaming the property is harmless but editing Name breaks the
    ''' fill.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY PRODUCTSERVICE PRODUCTSERVICEID", Storage:="_OPPORTUNITYPRODUCTSERVICEPRODUCTSERVICEID", DbType:="UniqueIdentifier")>
    Public Property OPPORTUNITYPRODUCTSERVICEPRODUCTSERVICEID() As Nullable(Of System.Guid)
        Get
            Return Me._OPPORTUNITYPRODUCTSERVICEPRODUCTSERVICEID
        End Get
        Set(ByVal value As Nullable(Of System.Guid))
            If (Me._OPPORTUNITYPRODUCTSERVICEPRODUCTSERVICEID.Equals(value) = False) Then
                Me._OPPORTUNITYPRODUCTSERVICEPRODUCTSERVICEID = value
            End If
        End Set
    End Property

End Class
