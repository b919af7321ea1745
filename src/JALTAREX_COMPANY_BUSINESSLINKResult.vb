' Holds one row with a company identifier, a nullable flag and a 50-character text column, each
' matched to its result column by the Name in its ColumnAttribute. The mapper writes the Storage
' fields directly, and the setters only compare values before assigning them.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping



Public Class JALTAREX_COMPANY_BUSINESSLINKResult
    
    Private _COMPANYBUSINESSLINKCompanyid As System.Nullable(Of Global.System.Guid)
    
    Private _COMPANYBUSINESSLINKVWT_COMPANY_BUSINESSLINK_IS_ABL_LINKED As System.Nullable(Of Boolean)
    
    Private _COMPANYBUSINESSLINKSomeCompanyNameRt As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY BUSINESSLINK Companyid", Storage:="_COMPANYBUSINESSLINKCompanyid", DbType:="UniqueIdentifier")>  _
    Public Property COMPANYBUSINESSLINKCompanyid() As System.Nullable(Of Global.System.Guid)
        Get
            Return Me._COMPANYBUSINESSLINKCompanyid
        End Get
        Set
            If (Me._COMPANYBUSINESSLINKCompanyid.Equals(value) = false) Then
                Me._COMPANYBUSINESSLINKCompanyid = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' The Bit column maps to Nullable(Of Boolean), giving three states: True, False, or Nothing
    ''' when the row holds NULL. Assigning False over Nothing counts as a change and is written.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY BUSINESSLINK VWT_COMPANY_BUSINESSLINK_IS_ABL_LINKED", Storage:="_COMPANYBUSINESSLINKVWT_COMPANY_BUSINESSLINK_IS_ABL_LINKED", DbType:="Bit")>  _
    Public Property COMPANYBUSINESSLINKVWT_COMPANY_BUSINESSLINK_IS_ABL_LINKED() As System.Nullable(Of Boolean)
        Get
            Return Me._COMPANYBUSINESSLINKVWT_COMPANY_BUSINESSLINK_IS_ABL_LINKED
        End Get
        Set
            If (Me._COMPANYBUSINESSLINKVWT_COMPANY_BUSINESSLINK_IS_ABL_LINKED.Equals(value) = false) Then
                Me._COMPANYBUSINESSLINKVWT_COMPANY_BUSINESSLINK_IS_ABL_LINKED = value
                
            End If
            
        End Set
    End Property
    
    ''' <summary>
    ''' The column holds at most 50 characters, yet the property accepts any length. Comparison uses
    ''' the shared String.Equals, which is ordinal and case-sensitive and also accepts Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY BUSINESSLINK Some Company Name Rt", Storage:="_COMPANYBUSINESSLINKSomeCompanyNameRt", DbType:="NVarChar(50)")>  _
    Public Property COMPANYBUSINESSLINKSomeCompanyNameRt() As String
        Get
            Return Me._COMPANYBUSINESSLINKSomeCompanyNameRt
        End Get
        Set
            If (String.Equals(Me._COMPANYBUSINESSLINKSomeCompanyNameRt, value) = false) Then
                Me._COMPANYBUSINESSLINKSomeCompanyNameRt = value
                
            End If
            
        End Set
    End Property
End Class
