' Stand-in for the host CRM's framework (which can't be had here): contacts (TBL_CONTACT), their
' fields, field descriptors and sort criteria. Only the members that Form1 calls.
Imports System.Text

Namespace Act.Framework.Contacts

  Public Class ContactManager

    Friend Const ContactTable = "TBL_CONTACT"
    Private ReadOnly framework As ActFramework

    Friend Sub New(framework As ActFramework)
      Me.framework = framework
    End Sub

    ''' <summary>The contact field named "TBL_CONTACT.COLUMN" (tableQualified) or by its logical name.</summary>
    Public Function GetFieldDescriptor(name As String, tableQualified As Boolean) As ContactFieldDescriptor
      Return New ContactFieldDescriptor(framework.CurrentSession.ColumnName(ContactTable, name, tableQualified))
    End Function

    ''' <summary>The contacts that the signed-in user may see, ordered by the sort criteria in turn.</summary>
    Public Function GetContacts(sort As Global.Act.Shared.Collections.SortCriteria()) As ContactList
      Return ContactList.Fetch(framework.CurrentSession, New List(Of KeyValuePair(Of String, Object)), Nothing, sort)
    End Function

  End Class

  Public Class ContactFieldDescriptor

    Friend ReadOnly Table As String = ContactManager.ContactTable
    Friend ReadOnly Column As String

    Friend Sub New(column As String)
      Me.Column = column
    End Sub

    ''' <summary>Sets the field on the contact; Contact.Update saves it.</summary>
    Public Sub SetValue(contact As Contact, value As Object)
      contact.SetField(Column, value)
    End Sub

  End Class

  Public Class ContactList

    Private ReadOnly contacts As List(Of Contact)

    Private Sub New(contacts As List(Of Contact))
      Me.contacts = contacts
    End Sub

    Public ReadOnly Property Count As Integer
      Get
        Return contacts.Count
      End Get
    End Property

    Default Public ReadOnly Property Item(index As Integer) As Contact
      Get
        Return contacts(index)
      End Get
    End Property

    ''' <summary>
    ''' Reads, with all their values, the contacts that the session's user may see (not private,
    ''' or managed by that user) whose columns equal the filters' values and, unless ids is
    ''' Nothing, whose CONTACTID is one of ids; ordered by the sort criteria in turn, or as stored.
    ''' </summary>
    Friend Shared Function Fetch(session As Session, filters As List(Of KeyValuePair(Of String, Object)), ids As List(Of Object), sort As Global.Act.Shared.Collections.SortCriteria()) As ContactList
      Dim result As New List(Of Contact)
      If ids IsNot Nothing AndAlso ids.Count = 0 Then Return New ContactList(result)
      Dim values As New List(Of Object) From {session.UserId}
      Dim parameter = Function(value As Object) As String
                        values.Add(value)
                        Return "@p" & (values.Count - 1)
                      End Function
      Dim sql As New StringBuilder("SELECT * FROM TBL_CONTACT WHERE (ISPRIVATE = 0 OR MANAGEUSERID = @p0)")
      For Each condition In filters
        sql.Append(" AND [" & condition.Key & "] = " & parameter(condition.Value))
      Next
      If ids IsNot Nothing Then
        sql.Append(" AND CONTACTID IN (" & String.Join(", ", ids.ConvertAll(Function(id) parameter(id))) & ")")
      End If
      If sort IsNot Nothing AndAlso sort.Length > 0 Then
        sql.Append(" ORDER BY " & String.Join(", ", Array.ConvertAll(sort, Function(criteria) "[" & criteria.Descriptor.Column & "]" & If(criteria.Direction = ComponentModel.ListSortDirection.Descending, " DESC", " ASC"))))
      End If
      Using command = session.NewCommand(sql.ToString(), values.ToArray()), reader = command.ExecuteReader()
        While reader.Read()
          Dim fields As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
          For index = 0 To reader.FieldCount - 1
            fields(reader.GetName(index)) = If(reader.IsDBNull(index), Nothing, reader.GetValue(index))
          Next
          result.Add(New Contact(session, fields))
        End While
      End Using
      Return New ContactList(result)
    End Function

  End Class

  ''' <summary>A contact's values as read when its list was fetched; SQL NULL is Nothing.</summary>
  Public Class Contact

    Private ReadOnly session As Session
    Private ReadOnly values As Dictionary(Of String, Object)
    Private ReadOnly changed As New List(Of String)

    Friend Sub New(session As Session, values As Dictionary(Of String, Object))
      Me.session = session
      Me.values = values
    End Sub

    Public ReadOnly Property Company As String
      Get
        Return CStr(values("COMPANYNAME"))
      End Get
    End Property

    Public ReadOnly Property FirstName As String
      Get
        Return CStr(values("FIRSTNAME"))
      End Get
    End Property

    Public ReadOnly Property LastName As String
      Get
        Return CStr(values("LASTNAME"))
      End Get
    End Property

    Public ReadOnly Property Fields(name As String, tableQualified As Boolean) As Object
      Get
        Return values(session.ColumnName(ContactManager.ContactTable, name, tableQualified))
      End Get
    End Property

    Public ReadOnly Property Fields(name As String, nameType As Global.Act.Framework.MutableEntities.FieldNameType) As Object
      Get
        Return Fields(name, False)
      End Get
    End Property

    Friend ReadOnly Property Id As Object
      Get
        Return values("CONTACTID")
      End Get
    End Property

    ''' <summary>True when the contact's record manager (MANAGEUSERID) is the signed-in user.</summary>
    Public ReadOnly Property IsRequestingUserRecordManager As Boolean
      Get
        Return Object.Equals(values("MANAGEUSERID"), session.UserId)
      End Get
    End Property

    Friend Sub SetField(column As String, value As Object)
      values(column) = value
      If Not changed.Contains(column) Then changed.Add(column)
    End Sub

    ''' <summary>Writes the fields set since the last update to the database, by CONTACTID.</summary>
    Public Sub Update()
      If changed.Count = 0 Then Return
      Dim assignments = changed.ConvertAll(Function(column) "[" & column & "] = @p" & changed.IndexOf(column))
      Dim parameters = changed.ConvertAll(Function(column) values(column))
      parameters.Add(Id)
      Using command = session.NewCommand("UPDATE TBL_CONTACT SET " & String.Join(", ", assignments) & " WHERE CONTACTID = @p" & changed.Count, parameters.ToArray())
        command.ExecuteNonQuery()
      End Using
      changed.Clear()
    End Sub

  End Class

End Namespace

Namespace Act.Framework.MutableEntities

  ''' <summary>How a field is named: Logical is its ALIASNAME, or its COLUMNNAME where it has none.</summary>
  Public Enum FieldNameType
    Logical
  End Enum

End Namespace

Namespace Act.Shared.Collections

  Public Class SortCriteria

    Friend ReadOnly Descriptor As Global.Act.Framework.Contacts.ContactFieldDescriptor
    Friend ReadOnly Direction As System.ComponentModel.ListSortDirection

    Public Sub New(descriptor As Global.Act.Framework.Contacts.ContactFieldDescriptor, direction As System.ComponentModel.ListSortDirection)
      Me.Descriptor = descriptor
      Me.Direction = direction
    End Sub

  End Class

End Namespace
