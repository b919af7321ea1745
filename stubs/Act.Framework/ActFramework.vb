' Stand-in for the host CRM's framework (which can't be had here): signs in to the database that
' a PAD file names, through System.Data.SqlClient, and hands out the contact, lookup and picklist
' managers. Only the members that Form1 calls.
Namespace Act.Framework

  Public Class ActFramework

    Private openSession As Session
    Private ReadOnly contactManager As Global.Act.Framework.Contacts.ContactManager
    Private ReadOnly lookupManager As Global.Act.Framework.Lookups.LookupManager
    Private ReadOnly pickListManager As PickListManager

    Public Sub New()
      contactManager = New Global.Act.Framework.Contacts.ContactManager(Me)
      lookupManager = New Global.Act.Framework.Lookups.LookupManager(Me)
      pickListManager = New PickListManager(Me)
    End Sub

    ''' <summary>
    ''' Opens the database that the PAD file names with the SQL login it names, and signs the user
    ''' in by login name and password (TBL_USER). A session still open is ended first.
    ''' </summary>
    Public Sub LogOn(padFile As String, userName As String, password As String)
      LogOff()
      Dim pad = ReadPadFile(MapDrivePath(padFile))
      Dim builder As New SqlConnectionStringBuilder With {.DataSource = pad("Server"), .InitialCatalog = pad("Database"), .UserID = pad("Login"), .Password = pad("Password")}
      Dim connection As New SqlConnection(builder.ConnectionString)
      Try
        connection.Open()
        Dim userId As Object = Nothing
        Dim storedPassword As String = Nothing
        Using command = Session.NewCommand(connection, "SELECT USERID, PASSWORD FROM TBL_USER WHERE USERLOGIN = @p0", userName), reader = command.ExecuteReader()
          If Not reader.Read() Then Throw New Security.Authentication.AuthenticationException("Unknown user: " & userName)
          userId = reader.GetValue(0)
          storedPassword = reader.GetString(1)
        End Using
        If Not String.Equals(storedPassword, If(password, String.Empty)) Then Throw New Security.Authentication.AuthenticationException("Wrong password for user " & userName)
        Dim catalogue As New List(Of String())
        Using command = Session.NewCommand(connection, "SELECT t.TABLENAME, c.COLUMNNAME, c.ALIASNAME FROM TBL_SYSCOLUMN c JOIN TBL_SYSTABLE t ON t.TABLEID = c.TABLEID"), reader = command.ExecuteReader()
          While reader.Read()
            catalogue.Add({reader.GetString(0), reader.GetString(1), If(reader.IsDBNull(2), Nothing, reader.GetString(2))})
          End While
        End Using
        openSession = New Session(connection, userId, catalogue)
      Catch
        connection.Dispose()
        Throw
      End Try
    End Sub

    ''' <summary>Ends the session; values already fetched stay readable.</summary>
    Public Sub LogOff()
      If openSession IsNot Nothing Then
        openSession.Connection.Dispose()
        openSession = Nothing
      End If
    End Sub

    Public ReadOnly Property Contacts As Global.Act.Framework.Contacts.ContactManager
      Get
        Return contactManager
      End Get
    End Property

    Public ReadOnly Property Lookups As Global.Act.Framework.Lookups.LookupManager
      Get
        Return lookupManager
      End Get
    End Property

    Public ReadOnly Property PickLists As PickListManager
      Get
        Return pickListManager
      End Get
    End Property

    Friend ReadOnly Property CurrentSession As Session
      Get
        If openSession Is Nothing Then Throw New InvalidOperationException("Not logged on.")
        Return openSession
      End Get
    End Property

    ''' <summary>
    ''' A Windows drive path ("C:\...") maps onto a folder of this machine: the drive letter's
    ''' folder under ACT_DRIVES, by default the "drives" folder beside this assembly. Other paths
    ''' stay as they are.
    ''' </summary>
    Friend Shared Function MapDrivePath(path As String) As String
      If path.Length < 3 OrElse path(1) <> ":"c OrElse Not Char.IsLetter(path(0)) Then Return path
      Dim root = Environment.GetEnvironmentVariable("ACT_DRIVES")
      If String.IsNullOrEmpty(root) Then root = IO.Path.Combine(IO.Path.GetDirectoryName(New Uri(GetType(ActFramework).Assembly.CodeBase).LocalPath), "drives")
      Return IO.Path.Combine(root, Char.ToUpperInvariant(path(0)) & path.Substring(2).Replace("\"c, IO.Path.DirectorySeparatorChar))
    End Function

    ''' <summary>The PAD file's "key=value" lines (Server, Database, Login, Password); "#" starts a comment.</summary>
    Private Shared Function ReadPadFile(path As String) As Dictionary(Of String, String)
      Dim settings As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
      For Each line In IO.File.ReadAllLines(path)
        Dim equals = line.IndexOf("="c)
        If line.StartsWith("#") OrElse equals < 0 Then Continue For
        settings(line.Substring(0, equals).Trim()) = line.Substring(equals + 1).Trim()
      Next
      Return settings
    End Function

  End Class

  ''' <summary>An open sign-in: the connection, the user's USERID and the field catalogue.</summary>
  Friend Class Session

    Public ReadOnly Connection As SqlConnection
    Public ReadOnly UserId As Object
    Private ReadOnly catalogue As List(Of String()) ' TABLENAME, COLUMNNAME, ALIASNAME

    Public Sub New(connection As SqlConnection, userId As Object, catalogue As List(Of String()))
      Me.Connection = connection
      Me.UserId = userId
      Me.catalogue = catalogue
    End Sub

    ''' <summary>
    ''' The column of a table's field, found in the catalogue (TBL_SYSTABLE, TBL_SYSCOLUMN): by
    ''' "TABLE.COLUMN" when tableQualified, else by logical name (ALIASNAME, or COLUMNNAME where
    ''' there is none).
    ''' </summary>
    Public Function ColumnName(table As String, name As String, tableQualified As Boolean) As String
      For Each entry In catalogue
        If Not String.Equals(entry(0), table, StringComparison.OrdinalIgnoreCase) Then Continue For
        Dim entryName = If(tableQualified, entry(0) & "." & entry(1), If(entry(2), entry(1)))
        If String.Equals(entryName, name, StringComparison.OrdinalIgnoreCase) Then Return entry(1)
      Next
      Throw New ArgumentException("Unknown field: " & name)
    End Function

    Public Function NewCommand(sql As String, ParamArray values() As Object) As SqlCommand
      Return NewCommand(Connection, sql, values)
    End Function

    ''' <summary>A command whose values are the parameters @p0, @p1, ... in turn.</summary>
    Public Shared Function NewCommand(connection As SqlConnection, sql As String, ParamArray values() As Object) As SqlCommand
      Dim command As New SqlCommand(sql, connection)
      For index = 0 To values.Length - 1
        command.Parameters.AddWithValue("@p" & index, If(values(index), DBNull.Value))
      Next
      Return command
    End Function

  End Class

  Public Class PickListManager

    Private ReadOnly framework As ActFramework

    Friend Sub New(framework As ActFramework)
      Me.framework = framework
    End Sub

    ''' <summary>The items of the picklist bound to the field's column (TBL_PICKLIST_SYSCOLUMN), by name.</summary>
    Public Function GetPickList(descriptor As Global.Act.Framework.Contacts.ContactFieldDescriptor) As PickList
      Dim items As New List(Of PickListItem)
      Dim found = False
      Using command = framework.CurrentSession.NewCommand("SELECT i.NAME, i.DESCRIPTION FROM TBL_PICKLIST_SYSCOLUMN pc JOIN TBL_SYSCOLUMN c ON c.COLUMNID = pc.COLUMNID JOIN TBL_SYSTABLE t ON t.TABLEID = c.TABLEID LEFT JOIN TBL_PICKLISTITEM i ON i.PICKLISTID = pc.PICKLISTID WHERE t.TABLENAME = @p0 AND c.COLUMNNAME = @p1 ORDER BY i.NAME", descriptor.Table, descriptor.Column), reader = command.ExecuteReader()
        While reader.Read()
          found = True
          If Not reader.IsDBNull(0) Then items.Add(New PickListItem(reader.GetString(0), If(reader.IsDBNull(1), Nothing, reader.GetString(1))))
        End While
      End Using
      If Not found Then Throw New InvalidOperationException("No picklist on field " & descriptor.Table & "." & descriptor.Column)
      Return New PickList(items)
    End Function

  End Class

  Public Class PickList

    Private ReadOnly itemList As List(Of PickListItem)

    Friend Sub New(items As List(Of PickListItem))
      itemList = items
    End Sub

    ''' <summary>A list of its own, so it stays valid after LogOff.</summary>
    Public ReadOnly Property Items As List(Of PickListItem)
      Get
        Return itemList
      End Get
    End Property

  End Class

  Public Class PickListItem

    Friend Sub New(name As String, description As String)
      Me.Name = name
      Me.Description = description
    End Sub

    Public ReadOnly Property Name As String
    Public ReadOnly Property Description As String

  End Class

End Namespace
