' Holds one row that pairs a company identifier with a history identifier. The mapper fills the
' private fields named in Storage, which bypasses the setters.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping



Public Class JALTAREX_COMPANY_HISTORYResult
    
    Private _COMPANYHISTORYCOMPANYID As System.Nullable(Of Global.System.Guid)
    
    Private _COMPANYHISTORYHISTORYID As System.Nullable(Of Global.System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY HISTORY COMPANYID", Storage:="_COMPANYHISTORYCOMPANYID", DbType:="UniqueIdentifier")>  _
    Public Property COMPANYHISTORYCOMPANYID() As System.Nullable(Of Global.System.Guid)
        Get
            Return Me._COMPANYHISTORYCOMPANYID
        End Get
        Set
            ' Nullable(Of Guid).Equals boxes the argument, and an unset value boxes to Nothing.
            ' Unset against unset is therefore equal, while set against unset is not.
            If (Me._COMPANYHISTORYCOMPANYID.Equals(value) = false) Then
                Me._COMPANYHISTORYCOMPANYID = value
                
            End If
            
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY HISTORY HISTORYID", Storage:="_COMPANYHISTORYHISTORYID", DbType:="UniqueIdentifier")>  _
    Public Property COMPANYHISTORYHISTORYID() As System.Nullable(Of Global.System.Guid)
        Get
            Return Me._COMPANYHISTORYHISTORYID
        End Get
        Set
            If (Me._COMPANYHISTORYHISTORYID.Equals(value) = false) Then
                Me._COMPANYHISTORYHISTORYID = value
                
            End If
            
        End Set
    End Property
End Class
