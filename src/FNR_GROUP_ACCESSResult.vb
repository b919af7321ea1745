' Holds one result row pairing an access-level string with a group GUID. Both columns load into
' private fields by Storage name, bypassing the setters.
Imports System

Public Class FNR_GROUP_ACCESSResult

	Public Sub New()
		MyBase.New()
	End Sub

	Private _ACCESS_LEVEL As String
	''' <summary>
	''' The column type allows up to seven characters. The property does not check length or
	''' content, and the comparison below is case-sensitive.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESS_LEVEL", DbType:="NVarChar(7)")> _
	Public Property ACCESS_LEVEL() As String
		Get
			Return Me._ACCESS_LEVEL
		End Get
		Set
			If (String.Equals(Me._ACCESS_LEVEL, Value) = false) Then
				Me._ACCESS_LEVEL = Value
			End If
		End Set
	End Property

	Private _GROUP_ACCESS_GROUPID As Nullable(Of System.Guid)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GROUP_ACCESS_GROUPID", DbType:="UniqueIdentifier")> _
	Public Property GROUP_ACCESS_GROUPID() As Nullable(Of System.Guid)
		Get
			Return Me._GROUP_ACCESS_GROUPID
		End Get
		Set
			If (Me._GROUP_ACCESS_GROUPID.Equals(Value) = false) Then
				Me._GROUP_ACCESS_GROUPID = Value
			End If
		End Set
	End Property
End Class
