' Describes one row of dbo.VRP_GROUP_OPPORTUNITY for LINQ to SQL as two UniqueIdentifier IDs and a
' Bit flag, each mapped by a Column attribute to a private field. Without an IsPrimaryKey member
' the rows are read-only to LINQ to SQL.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Table(Name:="dbo.VRP_GROUP_OPPORTUNITY")> _
Public Class VRP_GROUP_OPPORTUNITY
	Inherits Object

	#Region "Private Fields"
	Private _GROUPOPPORTUNITYGROUPID As System.Guid

	Private _GROUPOPPORTUNITYISMEMBER As Boolean

	Private _GROUPOPPORTUNITYOPPORTUNITYID As System.Guid
	#End Region

	Public Sub New()
		MyBase.New()
	End Sub

	''' <summary>
	''' Column names with spaces need an explicit Name.
	''' </summary>
	<Column(Name:="GROUP OPPORTUNITY GROUPID", Storage:="_GROUPOPPORTUNITYGROUPID", DbType:="UniqueIdentifier NOT NULL")> _
	Public Property GROUPOPPORTUNITYGROUPID() As System.Guid
		Get
			Return Me._GROUPOPPORTUNITYGROUPID
		End Get
		Set(ByVal value As System.Guid)
			If ((Me._GROUPOPPORTUNITYGROUPID = value)  _
						= false) Then
				Me._GROUPOPPORTUNITYGROUPID = value
			End If
		End Set
	End Property

	''' <summary>
	''' The Bit NOT NULL column maps to Boolean, so it reads back as True or False, never NULL.
	''' </summary>
	<Column(Name:="GROUP OPPORTUNITY ISMEMBER", Storage:="_GROUPOPPORTUNITYISMEMBER", DbType:="Bit NOT NULL")> _
	Public Property GROUPOPPORTUNITYISMEMBER() As Boolean
		Get
			Return Me._GROUPOPPORTUNITYISMEMBER
		End Get
		Set(ByVal value As Boolean)
			' The class raises no change events, so this check only avoids rewriting an equal
			' value.
			If ((Me._GROUPOPPORTUNITYISMEMBER = value)  _
						= false) Then
				Me._GROUPOPPORTUNITYISMEMBER = value
			End If
		End Set
	End Property

	<Column(Name:="GROUP OPPORTUNITY OPPORTUNITYID", Storage:="_GROUPOPPORTUNITYOPPORTUNITYID", DbType:="UniqueIdentifier NOT NULL")> _
	Public Property GROUPOPPORTUNITYOPPORTUNITYID() As System.Guid
		Get
			Return Me._GROUPOPPORTUNITYOPPORTUNITYID
		End Get
		Set(ByVal value As System.Guid)
			If ((Me._GROUPOPPORTUNITYOPPORTUNITYID = value)  _
						= false) Then
				Me._GROUPOPPORTUNITYOPPORTUNITYID = value
			End If
		End Set
	End Property


End Class
