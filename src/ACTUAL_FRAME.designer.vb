Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Partial Public Class FNR_COMPANY_ACTIVITYResult
	
	Private _COMPANYID As System.Nullable(Of System.Guid)
	
	Private _ACTIVITYID As System.Nullable(Of System.Guid)

	Public Sub New()
	
		MyBase.New
		
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYID", DbType:="UniqueIdentifier")>  _
	Public Property COMPANYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._COMPANYID
        End Get
        Set
            If (Me._COMPANYID.Equals(value) = false) Then
                Me._COMPANYID = value
				
            End If
			
        End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYID", DbType:="UniqueIdentifier")>  _
	Public Property ACTIVITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACTIVITYID
        End Get
        Set
            If (Me._ACTIVITYID.Equals(value) = false) Then
                Me._ACTIVITYID = value
				
            End If
			
        End Set
	End Property
	
End Class

Partial Public Class FNR_COMPANY_CONTACTResult
	
	Private _COMPANYID As System.Nullable(Of System.Guid)
	
	Private _CONTACTID As System.Nullable(Of System.Guid)

	Public Sub New()
	
		MyBase.New
		
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYID", DbType:="UniqueIdentifier")>  _
	Public Property COMPANYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._COMPANYID
        End Get
        Set
            If (Me._COMPANYID.Equals(value) = false) Then
                Me._COMPANYID = value
				
            End If
			
        End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier")>  _
	Public Property CONTACTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACTID
        End Get
        Set
            If (Me._CONTACTID.Equals(value) = false) Then
                Me._CONTACTID = value
				
            End If
			
        End Set
	End Property
	
End Class

Partial Public Class FNR_COMPANY_HISTORYResult
	
	Private _COMPANYID As System.Nullable(Of System.Guid)
	
	Private _HISTORYID As System.Nullable(Of System.Guid)

	Public Sub New()
	
		MyBase.New
		
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYID", DbType:="UniqueIdentifier")>  _
	Public Property COMPANYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._COMPANYID
        End Get
        Set
            If (Me._COMPANYID.Equals(value) = false) Then
                Me._COMPANYID = value
				
            End If
			
        End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYID", DbType:="UniqueIdentifier")>  _
	Public Property HISTORYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._HISTORYID
        End Get
        Set
            If (Me._HISTORYID.Equals(value) = false) Then
                Me._HISTORYID = value
				
            End If
			
        End Set
	End Property
	
End Class

Partial Public Class FNR_COMPANY_NOTEResult
	
	Private _COMPANYID As System.Nullable(Of System.Guid)
	
	Private _NOTEID As System.Nullable(Of System.Guid)

	Public Sub New()
	
		MyBase.New
		
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYID", DbType:="UniqueIdentifier")>  _
	Public Property COMPANYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._COMPANYID
        End Get
        Set
            If (Me._COMPANYID.Equals(value) = false) Then
                Me._COMPANYID = value
				
            End If
			
        End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTEID", DbType:="UniqueIdentifier")>  _
	Public Property NOTEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._NOTEID
        End Get
        Set
            If (Me._NOTEID.Equals(value) = false) Then
                Me._NOTEID = value
				
            End If
			
        End Set
	End Property
	
End Class

Partial Public Class FNR_COMPANY_OPPORTUNITYResult
	
	Private _COMPANYID As System.Nullable(Of System.Guid)
	
	Private _OPPORTUNITYID As System.Nullable(Of System.Guid)

	Public Sub New()
	
		MyBase.New
		
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYID", DbType:="UniqueIdentifier")>  _
	Public Property COMPANYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._COMPANYID
        End Get
        Set
            If (Me._COMPANYID.Equals(value) = false) Then
                Me._COMPANYID = value
				
            End If
			
        End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPORTUNITYID", DbType:="UniqueIdentifier")>  _
	Public Property OPPORTUNITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._OPPORTUNITYID
        End Get
        Set
            If (Me._OPPORTUNITYID.Equals(value) = false) Then
                Me._OPPORTUNITYID = value
				
            End If
			
        End Set
	End Property
	
End Class

Partial Public Class FNR_COMPANYCONTACT_MAPResult
	
	Private _COMPANY_COLUMNID As System.Nullable(Of System.Guid)
	
	Private _CONTACT_COLUMNID As System.Nullable(Of System.Guid)
	
	Private _CREATE_DATE As System.Nullable(Of Date)
	
	Private _CREATEUSERID As System.Nullable(Of System.Guid)
	
	Private _EDIT_DATE As System.Nullable(Of Date)
	
	Private _EDITUSERID As System.Nullable(Of System.Guid)

	Public Sub New()
	
		MyBase.New
		
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANY_COLUMNID", DbType:="UniqueIdentifier")>  _
	Public Property COMPANY_COLUMNID() As System.Nullable(Of System.Guid)
        Get
            Return Me._COMPANY_COLUMNID
        End Get
        Set
            If (Me._COMPANY_COLUMNID.Equals(value) = false) Then
                Me._COMPANY_COLUMNID = value
				
            End If
			
        End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACT_COLUMNID", DbType:="UniqueIdentifier")>  _
	Public Property CONTACT_COLUMNID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACT_COLUMNID
        End Get
        Set
            If (Me._CONTACT_COLUMNID.Equals(value) = false) Then
                Me._CONTACT_COLUMNID = value
				
            End If
			
        End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime")>  _
	Public Property CREATE_DATE() As System.Nullable(Of Date)
        Get
            Return Me._CREATE_DATE
        End Get
        Set
            If (Me._CREATE_DATE.Equals(value) = false) Then
                Me._CREATE_DATE = value
				
            End If
			
        End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier")>  _
	Public Property CREATEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CREATEUSERID
        End Get
        Set
            If (Me._CREATEUSERID.Equals(value) = false) Then
                Me._CREATEUSERID = value
				
            End If
			
        End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDIT_DATE", DbType:="DateTime")>  _
	Public Property EDIT_DATE() As System.Nullable(Of Date)
        Get
            Return Me._EDIT_DATE
        End Get
        Set
            If (Me._EDIT_DATE.Equals(value) = false) Then
                Me._EDIT_DATE = value
				
            End If
			
        End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EDITUSERID", DbType:="UniqueIdentifier")>  _
	Public Property EDITUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._EDITUSERID
        End Get
        Set
            If (Me._EDITUSERID.Equals(value) = false) Then
                Me._EDITUSERID = value
				
            End If
			
        End Set
	End Property
	
End Class

Partial Public Class FNR_COMPANYQUERYResult
	
	Private _COMPANYQUERYID As System.Nullable(Of System.Guid)

	Public Sub New()
	
		MyBase.New
		
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYQUERYID", DbType:="UniqueIdentifier")>  _
	Public Property COMPANYQUERYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._COMPANYQUERYID
        End Get
        Set
            If (Me._COMPANYQUERYID.Equals(value) = false) Then
                Me._COMPANYQUERYID = value

            End If

        End Set
    End Property


End Class
