' Links a domain ID to an operator ID, both TinyInt Bytes, one object per LINQ to SQL result row.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class FNR_SYSDOMAIN_SYSOPERATORResult
	
	Private _DOMAINID As System.Nullable(Of Byte)
	
	Private _OPERATORID As System.Nullable(Of Byte)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' This class does not check either ID against any other data.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DOMAINID", DbType:="TinyInt")>  _
	Public Property DOMAINID() As System.Nullable(Of Byte)
		Get
			Return Me._DOMAINID
		End Get
		Set
			If (Me._DOMAINID.Equals(value) = false) Then
				Me._DOMAINID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPERATORID", DbType:="TinyInt")>  _
	Public Property OPERATORID() As System.Nullable(Of Byte)
		Get
			Return Me._OPERATORID
		End Get
		Set
			' Nothing and 0 are distinct here: setting 0 over Nothing stores 0.
			If (Me._OPERATORID.Equals(value) = false) Then
				Me._OPERATORID = value
			End If
		End Set
	End Property
End Class
