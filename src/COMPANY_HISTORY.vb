' Maps rows of dbo.COMPANY_HISTORY, each joining a company key to a history key, for LINQ to SQL.
' Loads write the two Guid fields through Storage, while the setters assign only when the new key
' differs.
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.COMPANY_HISTORY")> _
Public Class COMPANY_HISTORY
    
    Private _COMPANYID As System.Guid
    
    Private _HISTORYID As System.Guid
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Without IsPrimaryKey on either column, LINQ to SQL can read rows through this class but will
    ''' not insert, update or delete them.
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYID", DbType:="UniqueIdentifier NOT NULL")>  _
    Public Property HISTORYID() As System.Guid
        Get
            Return Me._HISTORYID
        End Get
        Set
            If ((Me._HISTORYID = value)  _
                        = false) Then
                Me._HISTORYID = value
            End If
        End Set
    End Property
    
End Class
