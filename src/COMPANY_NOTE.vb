' Maps rows of dbo.COMPANY_NOTE, each pairing a company key with a note key, for LINQ to SQL. The
' two Guid fields are set through Storage on load, and the setters skip unchanged values.
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.COMPANY_NOTE")> _
Public Class COMPANY_NOTE
    
    Private _COMPANYID As System.Guid
    
    Private _NOTEID As System.Guid
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Neither key carries IsPrimaryKey, so LINQ to SQL allows reading these rows but refuses to
    ''' insert, update or delete them through this class.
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTEID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property NOTEID() As System.Guid
        Get
            Return Me._NOTEID
        End Get
        Set
            If ((Me._NOTEID = value)  _
                        = false) Then
                Me._NOTEID = value
            End If
        End Set
    End Property
    
End Class
