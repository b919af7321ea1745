' Holds one LINQ to SQL result row with two nullable GUIDs and three descriptive strings, each
' mapped to its private field through the Storage argument of a ColumnAttribute. Every setter
' assigns only when the new value differs, with GUIDs compared by Nullable Equals and strings by
' the case-sensitive ordinal String.Equals.
Imports System.Data.Linq

Public Class FNR_OPPORTUNITY_ASSOCIATED_DATAResult

	
	Private _ASSOCIATED_DATA_OPPORTUNITYID As Nullable(Of System.Guid)
	
	Private _ASSOCIATED_WITH As String
	
	Private _COMPANY As String
	
	Private _CONTACT As String
	
	Private _CONTACTID As Nullable(Of System.Guid)
	
	Public Sub New()
	End Sub
	
	''' <summary>
	''' A NULL in this uniqueidentifier column comes back as Nothing, which is why the type is
	''' Nullable(Of Guid) and not Guid.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ASSOCIATED_DATA_OPPORTUNITYID", DbType:="UniqueIdentifier")>  _
	Public Property ASSOCIATED_DATA_OPPORTUNITYID() As Nullable(Of System.Guid)
		Get
			Return Me._ASSOCIATED_DATA_OPPORTUNITYID
		End Get
		Set
			If (Me._ASSOCIATED_DATA_OPPORTUNITYID.Equals(Value) = false) Then
				Me._ASSOCIATED_DATA_OPPORTUNITYID = Value
			End If
		End Set
	End Property
	
	''' <summary>
	''' NVarChar(2000) is the widest bounded column in this row, and the setter does not trim or
	''' check length.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ASSOCIATED_WITH", DbType:="NVarChar(2000)")>  _
	Public Property ASSOCIATED_WITH() As String
		Get
			Return Me._ASSOCIATED_WITH
		End Get
		Set
			If (String.Equals(Me._ASSOCIATED_WITH, Value) = false) Then
				Me._ASSOCIATED_WITH = Value
			End If
		End Set
	End Property
	
	''' <summary>
	''' COMPANY and CONTACT share the NVarChar(450) type, but the class keeps them independent, so
	''' setting one never touches the other.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANY", DbType:="NVarChar(450)")>  _
	Public Property COMPANY() As String
		Get
			Return Me._COMPANY
		End Get
		Set
			If (String.Equals(Me._COMPANY, Value) = false) Then
				Me._COMPANY = Value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACT", DbType:="NVarChar(450)")>  _
	Public Property CONTACT() As String
		Get
			Return Me._CONTACT
		End Get
		Set
			If (String.Equals(Me._CONTACT, Value) = false) Then
				Me._CONTACT = Value
			End If
		End Set
	End Property
	
	''' <summary>
	''' CONTACTID is stored separately from the CONTACT string, and the class does not check that
	''' the two refer to the same record.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier")>  _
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
End Class
