' Holds rows read through LINQ to SQL, with one plain class for each result shape and no link
' between the classes. Each ColumnAttribute maps a result column, whose name may contain spaces,
' to a CLR property, and its Storage setting names the private field behind that property. Because
' of Storage, LINQ to SQL fills the fields directly when it builds an object, so the setters run
' only when other code assigns a property. Every column is nullable, so a SQL NULL arrives as
' Nothing rather than as an empty Guid, False or a default date.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


''' <summary>
''' Carries the company id and note id columns as a pair. The class has no key or identity
''' attribute, so two objects with equal ids are still separate objects.
''' </summary>
Public Class JALTAREX_COMPANY_NOTEResult
    
    ''' <summary>
    ''' Filled directly by LINQ to SQL through the Storage name in the attribute below, so renaming
    ''' this field also requires updating that Storage string.
    ''' </summary>
    Private _COMPANYNOTECOMPANYID As System.Nullable(Of System.Guid)
    
    Private _COMPANYNOTENOTEID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY NOTE COMPANYID", Storage:="_COMPANYNOTECOMPANYID", DbType:="UniqueIdentifier")>  _
    Public Property COMPANYNOTECOMPANYID As System.Nullable(Of System.Guid)
        Get
            Return Me._COMPANYNOTECOMPANYID
        End Get
        Set
            ' Nullable.Equals treats two Nothing values as equal and a Nothing value as unequal to
            ' any Guid. Setting Nothing over Nothing therefore skips the assignment, while setting
            ' a Guid over Nothing stores it. There is no change notification, so the only effect
            ' of skipping is one fewer write.
            If (Me._COMPANYNOTECOMPANYID.Equals(value) = false) Then
                Me._COMPANYNOTECOMPANYID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY NOTE NOTEID", Storage:="_COMPANYNOTENOTEID", DbType:="UniqueIdentifier")>  _
    Public Property COMPANYNOTENOTEID As System.Nullable(Of System.Guid)
        Get
            Return Me._COMPANYNOTENOTEID
        End Get
        Set
            If (Me._COMPANYNOTENOTEID.Equals(value) = false) Then
                Me._COMPANYNOTENOTEID = value
            End If
        End Set
    End Property
End Class


''' <summary>
''' Links a company id and an opportunity id, with one Boolean column carried alongside them.
''' </summary>
Public Class JALTAREX_COMPANY_OPPORTUNITYResult
    
    Private _COMPANYOPPORTUNITYCOMPANYID As System.Nullable(Of System.Guid)
    
    ''' <summary>
    ''' Mapped from a Bit column. NULL becomes Nothing, which stays distinct from False, so callers
    ''' that need a plain Boolean must decide how to treat Nothing, for example with
    ''' GetValueOrDefault.
    ''' </summary>
    Private _COMPANYOPPORTUNITYISMEMBER As System.Nullable(Of Boolean)
    
    Private _COMPANYOPPORTUNITYOPPORTUNITYID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY OPPORTUNITY COMPANYID", Storage:="_COMPANYOPPORTUNITYCOMPANYID", DbType:="UniqueIdentifier")>  _
    Public Property COMPANYOPPORTUNITYCOMPANYID As System.Nullable(Of System.Guid)
        Get
            Return Me._COMPANYOPPORTUNITYCOMPANYID
        End Get
        Set
            If (Me._COMPANYOPPORTUNITYCOMPANYID.Equals(value) = false) Then
                Me._COMPANYOPPORTUNITYCOMPANYID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY OPPORTUNITY ISMEMBER", Storage:="_COMPANYOPPORTUNITYISMEMBER", DbType:="Bit")>  _
    Public Property COMPANYOPPORTUNITYISMEMBER As System.Nullable(Of Boolean)
        Get
            Return Me._COMPANYOPPORTUNITYISMEMBER
        End Get
        Set
            ' Assigning False when the field holds Nothing makes Equals return False, so the value
            ' is stored. Assigning False again afterwards is skipped because the two values are
            ' now equal.
            If (Me._COMPANYOPPORTUNITYISMEMBER.Equals(value) = false) Then
                Me._COMPANYOPPORTUNITYISMEMBER = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANY OPPORTUNITY OPPORTUNITYID", Storage:="_COMPANYOPPORTUNITYOPPORTUNITYID", DbType:="UniqueIdentifier")>  _
    Public Property COMPANYOPPORTUNITYOPPORTUNITYID As System.Nullable(Of System.Guid)
        Get
            Return Me._COMPANYOPPORTUNITYOPPORTUNITYID
        End Get
        Set
            If (Me._COMPANYOPPORTUNITYOPPORTUNITYID.Equals(value) = false) Then
                Me._COMPANYOPPORTUNITYOPPORTUNITYID = value
            End If
        End Set
    End Property
End Class


''' <summary>
''' Pairs two column ids with audit data: a create date and user id, and an edit date and user id.
''' Any of these may be Nothing independently, so a row can have an edit date without an edit user.
''' </summary>
Public Class JALTAREX_COMPANYCONTACT_MAPResult
    
    Private _COMPANYCONTACTMAPCOMPANY_COLUMNID As System.Nullable(Of System.Guid)
    
    Private _COMPANYCONTACTMAPCONTACT_COLUMNID As System.Nullable(Of System.Guid)
    
    ''' <summary>
    ''' Mapped from a DateTime column. Any Kind or offset is not stored with the value, so callers
    ''' must know what time zone the database uses.
    ''' </summary>
    Private _COMPANYCONTACTMAPCreateDate As System.Nullable(Of Date)
    
    Private _COMPANYCONTACTMAPCREATEUSERID As System.Nullable(Of System.Guid)
    
    Private _COMPANYCONTACTMAPEditDate As System.Nullable(Of Date)
    
    Private _COMPANYCONTACTMAPEDITUSERID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANYCONTACT MAP COMPANY_COLUMNID", Storage:="_COMPANYCONTACTMAPCOMPANY_COLUMNID", DbType:="UniqueIdentifier")>  _
    Public Property COMPANYCONTACTMAPCOMPANY_COLUMNID As System.Nullable(Of System.Guid)
        Get
            Return Me._COMPANYCONTACTMAPCOMPANY_COLUMNID
        End Get
        Set
            If (Me._COMPANYCONTACTMAPCOMPANY_COLUMNID.Equals(value) = false) Then
                Me._COMPANYCONTACTMAPCOMPANY_COLUMNID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANYCONTACT MAP CONTACT_COLUMNID", Storage:="_COMPANYCONTACTMAPCONTACT_COLUMNID", DbType:="UniqueIdentifier")>  _
    Public Property COMPANYCONTACTMAPCONTACT_COLUMNID As System.Nullable(Of System.Guid)
        Get
            Return Me._COMPANYCONTACTMAPCONTACT_COLUMNID
        End Get
        Set
            If (Me._COMPANYCONTACTMAPCONTACT_COLUMNID.Equals(value) = false) Then
                Me._COMPANYCONTACTMAPCONTACT_COLUMNID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANYCONTACT MAP Create Date", Storage:="_COMPANYCONTACTMAPCreateDate", DbType:="DateTime")>  _
    Public Property COMPANYCONTACTMAPCreateDate As System.Nullable(Of Date)
        Get
            Return Me._COMPANYCONTACTMAPCreateDate
        End Get
        Set
            ' DateTime equality compares only ticks and ignores Kind. Assigning a value with the
            ' same ticks but a different Kind is therefore skipped, and the field keeps its old
            ' Kind.
            If (Me._COMPANYCONTACTMAPCreateDate.Equals(value) = false) Then
                Me._COMPANYCONTACTMAPCreateDate = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANYCONTACT MAP CREATEUSERID", Storage:="_COMPANYCONTACTMAPCREATEUSERID", DbType:="UniqueIdentifier")>  _
    Public Property COMPANYCONTACTMAPCREATEUSERID As System.Nullable(Of System.Guid)
        Get
            Return Me._COMPANYCONTACTMAPCREATEUSERID
        End Get
        Set
            If (Me._COMPANYCONTACTMAPCREATEUSERID.Equals(value) = false) Then
                Me._COMPANYCONTACTMAPCREATEUSERID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANYCONTACT MAP Edit Date", Storage:="_COMPANYCONTACTMAPEditDate", DbType:="DateTime")>  _
    Public Property COMPANYCONTACTMAPEditDate As System.Nullable(Of Date)
        Get
            Return Me._COMPANYCONTACTMAPEditDate
        End Get
        Set
            ' Applies the same tick-only comparison as the create date, so a value that changes
            ' only in Kind is not stored.
            If (Me._COMPANYCONTACTMAPEditDate.Equals(value) = false) Then
                Me._COMPANYCONTACTMAPEditDate = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANYCONTACT MAP EDITUSERID", Storage:="_COMPANYCONTACTMAPEDITUSERID", DbType:="UniqueIdentifier")>  _
    Public Property COMPANYCONTACTMAPEDITUSERID As System.Nullable(Of System.Guid)
        Get
            Return Me._COMPANYCONTACTMAPEDITUSERID
        End Get
        Set
            If (Me._COMPANYCONTACTMAPEDITUSERID.Equals(value) = false) Then
                Me._COMPANYCONTACTMAPEDITUSERID = value
            End If
        End Set
    End Property
End Class


''' <summary>
''' Carries a single nullable Guid column from a result set that returns only this one value per
''' row.
''' </summary>
Public Class JALTAREX_COMPANYQUERYResult
    
    Private _COMPANYQUERYCOMPANYQUERYID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="COMPANYQUERY COMPANYQUERYID", Storage:="_COMPANYQUERYCOMPANYQUERYID", DbType:="UniqueIdentifier")>  _
    Public Property COMPANYQUERYCOMPANYQUERYID As System.Nullable(Of System.Guid)
        Get
            Return Me._COMPANYQUERYCOMPANYQUERYID
        End Get
        Set
            ' When the field and the value both hold the same Guid, Equals returns True and the
            ' field is left as it is.
            If (Me._COMPANYQUERYCOMPANYQUERYID.Equals(value) = false) Then
                Me._COMPANYQUERYCOMPANYQUERYID = value
            End If
        End Set
    End Property
End Class
