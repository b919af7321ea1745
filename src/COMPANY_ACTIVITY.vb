' Maps rows of dbo.COMPANY_ACTIVITY, each pairing a company key with an activity key, for LINQ to
' SQL. The DataContext fills both Guid fields through Storage, and the setters assign only on a
' change.
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.COMPANY_ACTIVITY")> _
Public Class COMPANY_ACTIVITY
    
    Private _COMPANYID As System.Guid
    
    Private _ACTIVITYID As System.Guid
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Neither column is marked IsPrimaryKey, so LINQ to SQL can query rows through this class but
    ''' refuses to insert, update or delete them through it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property COMPANYID() As System.Guid
        Get
            Return Me._COMPANYID
        End Get
        Set
            If ((Me._COMPANYID = value)  _
                        = false) Then
                Me._COMPANYID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property ACTIVITYID() As System.Guid
        Get
            Return Me._ACTIVITYID
        End Get
        Set
            If ((Me._ACTIVITYID = value)  _
                        = false) Then
                Me._ACTIVITYID = value
            End If
        End Set
    End Property
    
End Class
