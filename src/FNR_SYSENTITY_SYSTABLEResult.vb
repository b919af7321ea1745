' Links an entity Guid to a table Guid with an ISPRIMARYTABLE flag, one object per LINQ to SQL
' result row, all Nullable so that NULL columns read as Nothing.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Public Class FNR_SYSENTITY_SYSTABLEResult
	
	Private _ENTITYID As System.Nullable(Of Guid)
	
	Private _TABLEID As System.Nullable(Of Guid)
	
	Private _ISPRIMARYTABLE As System.Nullable(Of Boolean)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ENTITYID", DbType:="UniqueIdentifier")>  _
	Public Property ENTITYID() As System.Nullable(Of Guid)
		Get
			Return Me._ENTITYID
		End Get
		Set
			If (Me._ENTITYID.Equals(value) = false) Then
				Me._ENTITYID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLEID", DbType:="UniqueIdentifier")>  _
	Public Property TABLEID() As System.Nullable(Of Guid)
		Get
			Return Me._TABLEID
		End Get
		Set
			If (Me._TABLEID.Equals(value) = false) Then
				Me._TABLEID = value
			End If
		End Set
	End Property
	
	''' <summary>
	''' Nothing, True and False are three distinct states, and nothing here limits how many rows for
	''' one entity carry True.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISPRIMARYTABLE", DbType:="Bit")>  _
	Public Property ISPRIMARYTABLE() As System.Nullable(Of Boolean)
		Get
			Return Me._ISPRIMARYTABLE
		End Get
		Set
			' Nothing and False compare unequal, so a change in either direction is written.
			If (Me._ISPRIMARYTABLE.Equals(value) = false) Then
				Me._ISPRIMARYTABLE = value
			End If
		End Set
	End Property
End Class
