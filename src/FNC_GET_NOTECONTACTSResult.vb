' Carries one row of a LINQ to SQL function result with a NOTEID Guid, a CONTACTID Guid, three
' name columns, a company name and two BigInt values. It mirrors the history contacts result type
' apart from the first Guid column. LINQ to SQL writes the private Storage fields directly. The
' setters replace a field only when the value differs.
Imports Act.Framework
Imports System
Imports System.Data

Public Partial Class FNC_GET_NOTECONTACTSResult

Private _NOTEID As System.Nullable(Of System.Guid)

Private _CONTACTID As System.Nullable(Of System.Guid)

Private _FULLNAME As String

Private _LASTNAME As String

Private _FIRSTNAME As String

    Private _COMPANYNAME As String

Private _RN As System.Nullable(Of Long)

''' <summary>
''' SECURED_RECORD_COUNT maps a BigInt to a nullable Long, so a NULL count stays Nothing.
''' </summary>
Private _SECURED_RECORD_COUNT As System.Nullable(Of Long)

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTEID", DbType:="UniqueIdentifier")>  _
Public Property NOTEID() As System.Nullable(Of System.Guid)
Get
Return Me._NOTEID
End Get
Set(ByVal value As System.Nullable(Of System.Guid))
' Nullable Equals counts Nothing and Nothing as equal, so only a real change of NOTEID is written.
If (Me._NOTEID.Equals(value) = false) Then
	Me._NOTEID = value
End If
End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier")>  _
Public Property CONTACTID() As System.Nullable(Of System.Guid)
Get
Return Me._CONTACTID
End Get
Set(ByVal value As System.Nullable(Of System.Guid))
If (Me._CONTACTID.Equals(value) = false) Then
	Me._CONTACTID = value
End If
End Set
End Property

''' <summary>
''' FULLNAME is declared NVarChar(131), and the property accepts any length.
''' </summary>
<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FULLNAME", DbType:="NVarChar(131)")>  _
Public Property FULLNAME() As String
Get
Return Me._FULLNAME
End Get
Set(ByVal value As String)
If (String.Equals(Me._FULLNAME, value) = false) Then
	Me._FULLNAME = value
End If
End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LASTNAME", DbType:="NVarChar(128)")>  _
Public Property LASTNAME() As String
Get
Return Me._LASTNAME
End Get
Set(ByVal value As String)
If (String.Equals(Me._LASTNAME, value) = false) Then
	Me._LASTNAME = value
End If
End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FIRSTNAME", DbType:="NVarChar(64)")>  _
Public Property FIRSTNAME() As String
Get
Return Me._FIRSTNAME
End Get
Set(ByVal value As String)
If (String.Equals(Me._FIRSTNAME, value) = false) Then
	Me._FIRSTNAME = value
End If
End Set
End Property

    ''' <summary>
    ''' COMPANYNAME uses ordinal comparison, so a case-only edit is stored.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYNAME", DbType:="NVarChar(128)")> _
    Public Property COMPANYNAME() As String
        Get
            Return Me._COMPANYNAME
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._COMPANYNAME, value) = false) Then
                Me._COMPANYNAME = value
            End If
        End Set
    End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RN", DbType:="BigInt")>  _
Public Property RN() As System.Nullable(Of Long)
Get
Return Me._RN
End Get
Set(ByVal value As System.Nullable(Of Long))
' For example, with RN at 2, assigning 2 is skipped, while assigning Nothing clears it.
If (Me._RN.Equals(value) = false) Then
	Me._RN = value
End If
End Set
End Property

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SECURED_RECORD_COUNT", DbType:="BigInt")>  _
Public Property SECURED_RECORD_COUNT() As System.Nullable(Of Long)
Get
Return Me._SECURED_RECORD_COUNT
End Get
Set(ByVal value As System.Nullable(Of Long))
If (Me._SECURED_RECORD_COUNT.Equals(value) = false) Then
	Me._SECURED_RECORD_COUNT = value
End If
End Set
End Property
End Class
