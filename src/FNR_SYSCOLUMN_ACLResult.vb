' Pairs a column Guid with an accessor Guid, one object per result row, which LINQ to SQL
' materializes through the Storage-mapped fields.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class FNR_SYSCOLUMN_ACLResult
	
	Private _COLUMNID As System.Nullable(Of Guid)
	
	Private _ACCESSORID As System.Nullable(Of Guid)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNID", DbType:="UniqueIdentifier")>  _
	Public Property COLUMNID() As System.Nullable(Of Guid)
		Get
			Return Me._COLUMNID
		End Get
		Set
			' An empty Nullable and a stored Guid never compare equal, so clearing either ID to
			' Nothing always assigns.
			If (Me._COLUMNID.Equals(value) = false) Then
				Me._COLUMNID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORID", DbType:="UniqueIdentifier")>  _
	Public Property ACCESSORID() As System.Nullable(Of Guid)
		Get
			Return Me._ACCESSORID
		End Get
		Set
			If (Me._ACCESSORID.Equals(value) = false) Then
				Me._ACCESSORID = value
			End If
		End Set
	End Property
End Class
