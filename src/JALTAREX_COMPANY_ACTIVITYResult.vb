' Holds one row that pairs an activity identifier with a company identifier. Both are nullable
' GUIDs filled by column name through the Storage fields, so the setters matter only when other
' code reassigns them.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping




Public Class JALTAREX_COMPANY_ACTIVITYResult
    
    Private _COMPANYACTIVITYACTIVITYID As System.Nullable(Of Global.System.Guid)
    
    Private _COMPANYACTIVITYCOMPANYID As System.Nullable(Of Global.System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY ACTIVITY ACTIVITYID", Storage:="_COMPANYACTIVITYACTIVITYID", DbType:="UniqueIdentifier")>  _
    Public Property COMPANYACTIVITYACTIVITYID() As System.Nullable(Of Global.System.Guid)
        Get
            Return Me._COMPANYACTIVITYACTIVITYID
        End Get
        Set
            ' Equals on a Nullable Guid returns True when neither side has a value, so assigning
            ' Nothing to an unset property writes nothing.
            If (Me._COMPANYACTIVITYACTIVITYID.Equals(value) = false) Then
                Me._COMPANYACTIVITYACTIVITYID = value
                
            End If
            
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY ACTIVITY COMPANYID", Storage:="_COMPANYACTIVITYCOMPANYID", DbType:="UniqueIdentifier")>  _
    Public Property COMPANYACTIVITYCOMPANYID() As System.Nullable(Of Global.System.Guid)
        Get
            Return Me._COMPANYACTIVITYCOMPANYID
        End Get
        Set
            If (Me._COMPANYACTIVITYCOMPANYID.Equals(value) = false) Then
                Me._COMPANYACTIVITYCOMPANYID = value
                
            End If
            
        End Set
    End Property
End Class
