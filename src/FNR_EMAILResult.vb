' Holds one result row with an e-mail GUID and an e-mail address string. Both columns load into
' private fields by Storage name.
Imports System

Public Class FNR_EMAILResult

	Public Sub New()
		MyBase.New()
	End Sub

	Private _EMAILID As Nullable(Of System.Guid)
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EMAILID", DbType:="UniqueIdentifier")> _
	Public Property EMAILID() As Nullable(Of System.Guid)
		Get
			Return Me._EMAILID
		End Get
		Set
			If (Me._EMAILID.Equals(Value) = false) Then
				Me._EMAILID = Value
			End If
		End Set
	End Property

	Private _E_MAIL As String
	''' <summary>
	''' The Name setting maps the column "E-MAIL", which is not a valid identifier, onto the
	''' property E_MAIL. Renaming the property leaves the mapping intact only while Name stays.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="E-MAIL", Storage:="_E_MAIL", DbType:="NVarChar(256)")> _
	Public Property E_MAIL() As String
		Get
			Return Me._E_MAIL
		End Get
		Set
			If (String.Equals(Me._E_MAIL, Value) = false) Then
				Me._E_MAIL = Value
			End If
		End Set
	End Property
End Class
