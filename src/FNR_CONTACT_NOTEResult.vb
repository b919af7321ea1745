' Pairs a contact GUID with a note GUID for one result row. LINQ to SQL writes the private fields
' directly by Storage name, bypassing the setters.
Imports System

Public Class FNR_CONTACT_NOTEResult

	Public Sub New()
		MyBase.New()
	End Sub

	Private _CONTACTID As Nullable(Of System.Guid)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier")> _
	Public Property CONTACTID() As Nullable(Of System.Guid)
		Get
			Return Me._CONTACTID
		End Get
		Set
			If (Me._CONTACTID.Equals(Value) = false) Then
				Me._CONTACTID = Value
			End If
		End Set
	End Property

	Private _NOTEID As Nullable(Of System.Guid)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NOTEID", DbType:="UniqueIdentifier")> _
	Public Property NOTEID() As Nullable(Of System.Guid)
		Get
			Return Me._NOTEID
		End Get
		Set
			' An empty value is stored over a filled one, because Nothing and a GUID are unequal.
			If (Me._NOTEID.Equals(Value) = false) Then
				Me._NOTEID = Value
			End If
		End Set
	End Property
End Class
