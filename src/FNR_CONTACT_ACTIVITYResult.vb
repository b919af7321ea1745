' Holds one result row of two nullable GUID columns. LINQ to SQL fills the row by writing the
' private fields named in each Storage setting, so loading a row skips the setters.
Imports System

Public Class FNR_CONTACT_ACTIVITYResult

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
			' Nullable Equals counts two empty values as equal, so assigning Nothing over Nothing,
			' or the same GUID again, changes nothing.
			If (Me._CONTACTID.Equals(Value) = false) Then
				Me._CONTACTID = Value
			End If
		End Set
	End Property

	Private _ACTIVITYID As Nullable(Of System.Guid)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACTIVITYID", DbType:="UniqueIdentifier")> _
	Public Property ACTIVITYID() As Nullable(Of System.Guid)
		Get
			Return Me._ACTIVITYID
		End Get
		Set
			If (Me._ACTIVITYID.Equals(Value) = false) Then
				Me._ACTIVITYID = Value
			End If
		End Set
	End Property
End Class
