' Carries one row of a LINQ to SQL function result with a HISTORYID Guid, a CONTACTID Guid, three
' name columns, a company name and two BigInt values. Its layout matches the note contacts result
' type apart from the first Guid column. LINQ to SQL fills the private Storage fields directly.
' Every setter assigns only when the incoming value differs.
Imports Act.Framework
Imports System
Imports System.Data

Public Partial Class FNC_GET_HISTORYCONTACTSResult

Private _HISTORYID As System.Nullable(Of System.Guid)

Private _CONTACTID As System.Nullable(Of System.Guid)

Private _FULLNAME As String

Private _LASTNAME As String

Private _FIRSTNAME As String

    Private _COMPANYNAME As String

Private _RN As System.Nullable(Of Long)

''' <summary>
''' SECURED_RECORD_COUNT is a BigInt held as a nullable Long, so NULL stays Nothing rather than
''' zero.
''' </summary>
Private _SECURED_RECORD_COUNT As System.Nullable(Of Long)

<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HISTORYID", DbType:="UniqueIdentifier")>  _
Public Property HISTORYID() As System.Nullable(Of System.Guid)
Get
Return Me._HISTORYID
End Get
Set(ByVal value As System.Nullable(Of System.Guid))
' Nothing equals Nothing under Nullable Equals, so clearing an already empty HISTORYID does
' nothing, while setting a Guid over Nothing stores it.
If (Me._HISTORYID.Equals(value) = false) Then
	Me._HISTORYID = value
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
''' FULLNAME is declared NVarChar(131) here, wider than the 128 used by the activity contact result
''' type, but the property limits no length.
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
    ''' The comparison is ordinal and accepts Nothing on either side, so a Nothing company name
    ''' replaced by an empty string counts as a change.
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
' For example, with RN at 10, assigning 10 skips the store, while assigning 11 or Nothing replaces
' it.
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
