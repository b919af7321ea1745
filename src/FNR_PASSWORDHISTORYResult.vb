' Holds one LINQ to SQL result row with an id GUID, a creation date and a creating-user GUID, each
' mapped to its private field by the Storage argument of a ColumnAttribute. Each setter assigns
' only when Nullable Equals reports a difference.
Imports System.Data.Linq

Public Class FNR_PASSWORDHISTORYResult

	
	Private _PASSWORDHISTORYID As Nullable(Of System.Guid)
	
	Private _CREATE_DATE As Nullable(Of Date)
	
	Private _CREATEUSERID As Nullable(Of System.Guid)
	
	Public Sub New()
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PASSWORDHISTORYID", DbType:="UniqueIdentifier")>  _
	Public Property PASSWORDHISTORYID() As Nullable(Of System.Guid)
		Get
			Return Me._PASSWORDHISTORYID
		End Get
		Set
			If (Me._PASSWORDHISTORYID.Equals(Value) = false) Then
				Me._PASSWORDHISTORYID = Value
			End If
		End Set
	End Property
	
	''' <summary>
	''' The DateTime column maps to Nullable(Of Date), so a NULL creation date is held as Nothing
	''' rather than as Date's default value.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime")>  _
	Public Property CREATE_DATE() As Nullable(Of Date)
		Get
			Return Me._CREATE_DATE
		End Get
		Set
			If (Me._CREATE_DATE.Equals(Value) = false) Then
				Me._CREATE_DATE = Value
			End If
		End Set
	End Property
	
	''' <summary>
	''' CREATEUSERID is only stored here; the class does not check it against any user record.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier")>  _
	Public Property CREATEUSERID() As Nullable(Of System.Guid)
		Get
			Return Me._CREATEUSERID
		End Get
		Set
			If (Me._CREATEUSERID.Equals(Value) = false) Then
				Me._CREATEUSERID = Value
			End If
		End Set
	End Property
End Class
