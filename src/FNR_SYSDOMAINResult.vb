' Holds one domain row from a LINQ to SQL result: a TinyInt DOMAINID with the creation date and
' the creating user's Guid, all Nullable so that NULL columns read as Nothing.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class FNR_SYSDOMAINResult
	
	Private _DOMAINID As System.Nullable(Of Byte)
	
	Private _CREATE_DATE As System.Nullable(Of Date)
	
	Private _CREATEUSERID As System.Nullable(Of Guid)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' The Byte type limits DOMAINID to 0 to 255, which matches the TinyInt database type.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DOMAINID", DbType:="TinyInt")>  _
	Public Property DOMAINID() As System.Nullable(Of Byte)
		Get
			Return Me._DOMAINID
		End Get
		Set
			' Under Nullable Byte equality, Nothing equals only Nothing, so 0 and Nothing are
			' different values and a switch between them assigns.
			If (Me._DOMAINID.Equals(value) = false) Then
				Me._DOMAINID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATE_DATE", DbType:="DateTime")>  _
	Public Property CREATE_DATE() As System.Nullable(Of Date)
		Get
			Return Me._CREATE_DATE
		End Get
		Set
			If (Me._CREATE_DATE.Equals(value) = false) Then
				Me._CREATE_DATE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CREATEUSERID", DbType:="UniqueIdentifier")>  _
	Public Property CREATEUSERID() As System.Nullable(Of Guid)
		Get
			Return Me._CREATEUSERID
		End Get
		Set
			If (Me._CREATEUSERID.Equals(value) = false) Then
				Me._CREATEUSERID = value
			End If
		End Set
	End Property
End Class
