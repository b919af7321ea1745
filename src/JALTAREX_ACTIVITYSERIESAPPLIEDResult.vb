' Carries one row of a query result with three values: an identifier, a creation date and a
' creating user's identifier, each able to hold Nothing. LINQ to SQL fills the private fields
' named as Storage in each ColumnAttribute, and the setters assign only when the new value
' differs.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


Public Class JALTAREX_ACTIVITYSERIESAPPLIEDResult
    
    Private _ACTIVITYSERIESAPPLIEDACTIVITYSERIESAPPLIEDID As System.Nullable(Of System.Guid)
    
    Private _ACTIVITYSERIESAPPLIEDCreateDate As System.Nullable(Of Date)
    
    Private _ACTIVITYSERIESAPPLIEDCREATEUSERID As System.Nullable(Of System.Guid)
    
    ''' <summary>
    ''' LINQ to SQL uses this parameterless constructor to create each row object before filling its
    ''' Storage fields.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Name keeps the exact column "ACTIVITYSERIESAPPLIED ACTIVITYSERIESAPPLIEDID", with no spaces
    ''' inside the first word, unlike "ACTIVITY SERIES APPLIED Create Date", so each Name must be
    ''' copied exactly rather than built from one pattern.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITYSERIESAPPLIED ACTIVITYSERIESAPPLIEDID", Storage:="_ACTIVITYSERIESAPPLIEDACTIVITYSERIESAPPLIEDID", DbType:="UniqueIdentifier")>  _
    Public Property ACTIVITYSERIESAPPLIEDACTIVITYSERIESAPPLIEDID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACTIVITYSERIESAPPLIEDACTIVITYSERIESAPPLIEDID
        End Get
        Set
            If (Me._ACTIVITYSERIESAPPLIEDACTIVITYSERIESAPPLIEDID.Equals(value) = false) Then
                Me._ACTIVITYSERIESAPPLIEDACTIVITYSERIESAPPLIEDID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY SERIES APPLIED Create Date", Storage:="_ACTIVITYSERIESAPPLIEDCreateDate", DbType:="DateTime")>  _
    Public Property ACTIVITYSERIESAPPLIEDCreateDate() As System.Nullable(Of Date)
        Get
            Return Me._ACTIVITYSERIESAPPLIEDCreateDate
        End Get
        Set
            If (Me._ACTIVITYSERIESAPPLIEDCreateDate.Equals(value) = false) Then
                Me._ACTIVITYSERIESAPPLIEDCreateDate = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Holds a user identifier as a plain Guid; no lookup of the user is made through this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ACTIVITY SERIES APPLIED CREATEUSERID", Storage:="_ACTIVITYSERIESAPPLIEDCREATEUSERID", DbType:="UniqueIdentifier")>  _
    Public Property ACTIVITYSERIESAPPLIEDCREATEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACTIVITYSERIESAPPLIEDCREATEUSERID
        End Get
        Set
            If (Me._ACTIVITYSERIESAPPLIEDCREATEUSERID.Equals(value) = false) Then
                Me._ACTIVITYSERIESAPPLIEDCREATEUSERID = value
            End If
        End Set
    End Property

End Class
