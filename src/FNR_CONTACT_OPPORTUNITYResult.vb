' Pairs a contact GUID with an opportunity GUID in one result row. Each column maps to its private
' field by Storage name, and a NULL column becomes Nothing.
Imports System

Public Class FNR_CONTACT_OPPORTUNITYResult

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

	Private _OPPORTUNITYID As Nullable(Of System.Guid)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPPORTUNITYID", DbType:="UniqueIdentifier")> _
	Public Property OPPORTUNITYID() As Nullable(Of System.Guid)
		Get
			Return Me._OPPORTUNITYID
		End Get
		Set
			' Equal GUIDs are skipped and no event is raised either way, so callers cannot observe
			' whether an assignment changed anything.
			If (Me._OPPORTUNITYID.Equals(Value) = false) Then
				Me._OPPORTUNITYID = Value
			End If
		End Set
	End Property
End Class
