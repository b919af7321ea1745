' Stand-in for the host CRM's framework (which can't be had here): contact lookups by criteria.
' Only the members that Form1 calls.
Imports Act.Framework.Contacts

Namespace Act.Framework.Lookups

  Public Enum LogicalOperator
    None
  End Enum

  ''' <summary>IsExactly is equality under the database's collation.</summary>
  Public Enum OperatorEnum
    IsExactly
  End Enum

  Public Class CriteriaColumn

    Friend ReadOnly Column As String

    Friend Sub New(column As String)
      Me.Column = column
    End Sub

  End Class

  ''' <summary>A column compared with a value; the logical operator and the bytes carry nothing here.</summary>
  Public Class Criteria

    Friend ReadOnly Column As CriteriaColumn
    Friend ReadOnly Value As Object

    Public Sub New(logicalOperator As LogicalOperator, openParentheses As Byte, closeParentheses As Byte, column As CriteriaColumn, operatorValue As OperatorEnum, value As Object)
      Me.Column = column
      Me.Value = value
    End Sub

  End Class

  Public Class LookupManager

    Private ReadOnly framework As ActFramework

    Friend Sub New(framework As ActFramework)
      Me.framework = framework
    End Sub

    ''' <summary>The column of a contact table named through the catalogue: by column name (byColumnName) or logical name.</summary>
    Public Function GetCriteriaColumn(table As String, column As String, byColumnName As Boolean) As CriteriaColumn
      Return New CriteriaColumn(framework.CurrentSession.ColumnName(table, If(byColumnName, table & "." & column, column), byColumnName))
    End Function

    ''' <summary>The contacts that the user may see and that meet every criterion.</summary>
    Public Function LookupContactsReplace(criteria As Criteria(), replaceLookup As Boolean, showResults As Boolean) As ContactLookup
      Dim filters As New List(Of KeyValuePair(Of String, Object))(Array.ConvertAll(criteria, Function(c) New KeyValuePair(Of String, Object)(c.Column.Column, c.Value)))
      Return New ContactLookup(framework.CurrentSession, filters, Nothing)
    End Function

    ''' <summary>Of the given contacts, those whose column matches the value.</summary>
    Public Function LookupContactsNarrow(contacts As ContactList, value As Object, operatorValue As OperatorEnum, column As CriteriaColumn) As ContactLookup
      Dim ids As New List(Of Object)
      For index = 0 To contacts.Count - 1
        ids.Add(contacts(index).Id)
      Next
      Return New ContactLookup(framework.CurrentSession, New List(Of KeyValuePair(Of String, Object)) From {New KeyValuePair(Of String, Object)(column.Column, value)}, ids)
    End Function

  End Class

  Public Class ContactLookup

    Private ReadOnly session As Session
    Private ReadOnly filters As List(Of KeyValuePair(Of String, Object))
    Private ReadOnly ids As List(Of Object)

    Friend Sub New(session As Session, filters As List(Of KeyValuePair(Of String, Object)), ids As List(Of Object))
      Me.session = session
      Me.filters = filters
      Me.ids = ids
    End Sub

    ''' <summary>The lookup's contacts, ordered by the sort criteria in turn; with Nothing, as stored.</summary>
    Public Function GetContacts(sort As Global.Act.Shared.Collections.SortCriteria()) As ContactList
      Return ContactList.Fetch(session, filters, ids, sort)
    End Function

  End Class

End Namespace
