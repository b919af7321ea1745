' Holds one row that links a company identifier to a contact identifier. Both are nullable GUIDs,
' so either can be Nothing when the row's column is NULL.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping




Public Class JALTAREX_COMPANY_CONTACTResult
    
    Private _COMPANYCONTACTCOMPANYID As System.Nullable(Of Global.System.Guid)
    
    Private _COMPANYCONTACTCONTACTID As System.Nullable(Of Global.System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY CONTACT COMPANYID", Storage:="_COMPANYCONTACTCOMPANYID", DbType:="UniqueIdentifier")>  _
    Public Property COMPANYCONTACTCOMPANYID() As System.Nullable(Of Global.System.Guid)
        Get
            Return Me._COMPANYCONTACTCOMPANYID
        End Get
        Set
            ' Comparison is by value, so assigning a Guid equal to the stored one skips the write
            ' even when it comes from a different variable.
            If (Me._COMPANYCONTACTCOMPANYID.Equals(value) = false) Then
                Me._COMPANYCONTACTCOMPANYID = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' The contact identifier is independent of the company identifier. Nothing here requires both
    ''' to be set.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY CONTACT CONTACTID", Storage:="_COMPANYCONTACTCONTACTID", DbType:="UniqueIdentifier")>  _
    Public Property COMPANYCONTACTCONTACTID() As System.Nullable(Of Global.System.Guid)
        Get
            Return Me._COMPANYCONTACTCONTACTID
        End Get
        Set
            If (Me._COMPANYCONTACTCONTACTID.Equals(value) = false) Then
                Me._COMPANYCONTACTCONTACTID = value
                
            End If
            
        End Set
    End Property
End Class
