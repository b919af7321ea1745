' Carries one row of a LINQ to SQL function result that holds an ACTIVITYID Guid and a CONTACTID
' Guid, three name columns, a company name and two BigInt values. LINQ to SQL sets the private
' fields directly through each Storage name, so reading a row does not run the setters. Every
' property is either nullable or a String, so any NULL column arrives as Nothing. The setters
' write only when the incoming value differs.
Imports Act.Framework
Imports System
Imports System.Data

Public Partial Class FNC_GET_ACTIVITYCONTACTIDResult

Private _ACTIVITYID As System.Nullable(Of System.Guid)

Private _CONTACTID As System.Nullable(Of System.Guid)

Private _FULLNAME As String

Private _LASTNAME As String

Private _FIRSTNAME As String

    Private _COMPANYNAME As String

''' <summary>
''' BigInt matches the 64-bit Long, so no narrowing happens when a row is read.
''' </summary>
Private _RN As System.Nullable(Of Long)

    Private _SECURED_CONTACT_COUNT As System.Nullable(Of Long)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYID", DbType:="UniqueIdentifier")> _
    Public Property ACTIVITYID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACTIVITYID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            ' Nullable Equals treats Nothing as equal to Nothing, so assigning Nothing again
            ' leaves the field as it is. Any Guid compared with Nothing counts as different and is
            ' stored.
            If (Me._ACTIVITYID.Equals(value) = False) Then
                Me._ACTIVITYID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier")> _
    Public Property CONTACTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACTID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._CONTACTID.Equals(value) = False) Then
                Me._CONTACTID = value
            End If
        End Set
    End Property

''' <summary>
''' FULLNAME is declared NVarChar(128) here, while the history and note contact result types declare
''' NVarChar(131); the property itself limits no length.
''' </summary>
<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FULLNAME", DbType:="NVarChar(128)")> _
Public Property FULLNAME() As String
Get
Return Me._FULLNAME
End Get
Set(ByVal value As String)
If (String.Equals(Me._FULLNAME, value) = False) Then
	Me._FULLNAME = value
End If
End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LASTNAME", DbType:="NVarChar(128)")> _
Public Property LASTNAME() As String
Get
Return Me._LASTNAME
End Get
Set(ByVal value As String)
If (String.Equals(Me._LASTNAME, value) = False) Then
	Me._LASTNAME = value
End If
End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FIRSTNAME", DbType:="NVarChar(64)")> _
Public Property FIRSTNAME() As String
Get
Return Me._FIRSTNAME
End Get
Set(ByVal value As String)
If (String.Equals(Me._FIRSTNAME, value) = False) Then
	Me._FIRSTNAME = value
End If
End Set
End Property

    ''' <summary>
    ''' COMPANYNAME uses the same ordinal comparison as the other string properties, and that
    ''' comparison accepts Nothing on either side.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYNAME", DbType:="NVarChar(128)")> _
    Public Property COMPANYNAME() As String
        Get
            Return Me._COMPANYNAME
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYNAME, value) = False) Then
                Me._COMPANYNAME = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RN", DbType:="BigInt")> _
    Public Property RN() As System.Nullable(Of Long)
        Get
            Return Me._RN
        End Get
        Set(ByVal value As System.Nullable(Of Long))
            ' For example, with RN at 3, assigning 3 skips the store, while assigning 4 or Nothing
            ' replaces it.
            If (Me._RN.Equals(value) = False) Then
                Me._RN = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' SECURED_CONTACT_COUNT maps a BigInt to a nullable Long, so a NULL count stays Nothing
    ''' instead of becoming zero.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECURED_CONTACT_COUNT", DbType:="BigInt")> _
    Public Property SECURED_CONTACT_COUNT() As System.Nullable(Of Long)
        Get
            Return Me._SECURED_CONTACT_COUNT
        End Get
        Set(ByVal value As System.Nullable(Of Long))
            If (Me._SECURED_CONTACT_COUNT.Equals(value) = False) Then
                Me._SECURED_CONTACT_COUNT = value
            End If
        End Set
    End Property

End Class
