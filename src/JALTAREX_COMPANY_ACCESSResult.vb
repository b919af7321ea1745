' Carries one row that pairs a company identifier with an access-level string. Both are filled by
' column name through the Storage fields, so the setters run only on later assignment.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class JALTAREX_COMPANY_ACCESSResult
    
    Private _COMPANYACCESSAccessLevel As String
    
    Private _COMPANYACCESSCompanyid As System.Nullable(Of Global.System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' NVarChar(7) limits the column to seven characters, but the property does not check length,
    ''' so a longer string is held as given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY ACCESS Access Level", Storage:="_COMPANYACCESSAccessLevel", DbType:="NVarChar(7)")>  _
    Public Property COMPANYACCESSAccessLevel() As String
        Get
            Return Me._COMPANYACCESSAccessLevel
        End Get
        Set
            If (String.Equals(Me._COMPANYACCESSAccessLevel, value) = false) Then
                Me._COMPANYACCESSAccessLevel = value
                
            End If
            
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY ACCESS Companyid", Storage:="_COMPANYACCESSCompanyid", DbType:="UniqueIdentifier")>  _
    Public Property COMPANYACCESSCompanyid() As System.Nullable(Of Global.System.Guid)
        Get
            Return Me._COMPANYACCESSCompanyid
        End Get
        Set
            ' An unset value against an unset value counts as equal and skips the write; GUIDs
            ' that are set compare by value.
            If (Me._COMPANYACCESSCompanyid.Equals(value) = false) Then
                Me._COMPANYACCESSCompanyid = value
                
            End If
            
        End Set
    End Property
End Class
