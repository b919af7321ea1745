' A Windows form demonstrates several ways of reading contact data and shows each result in one
' grid. Clicking a radio button only shows a description and clears the grid. The action button
' then runs the query for the checked option. Three options log on to the shared framework object,
' read through it, and log off again. The fourth option bypasses the framework and queries a SQL
' table directly through a LINQ to SQL context.
Imports System.Data.Linq
Imports Act.Framework
Imports Act.Framework.Contacts
Imports Act.Framework.Lookups
Imports Act.Shared.Collections

Public Class Form1

  ''' <summary>
  ''' One framework instance lives as long as the form. Each action opens its own session with LogOn
  ''' and closes it with LogOff, so no session carries over between clicks.
  ''' </summary>
  Dim framework As ActFramework = New ActFramework()
  Dim ACTUserName As String = "Pat Sample"
  Dim ACTUserPassword As String = ""
  Dim PADFile As String = "C:\Users\Public\Documents\ACT\ACT Data\Databases\ACT2012Demo.PAD"

  Private Sub rbShowDataReader_Click(sender As System.Object, e As System.EventArgs) Handles rbShowDataReader.Click
    ShowExplanation("rbShowDataReader")
  End Sub

  Private Sub rbContactList_Click(sender As System.Object, e As System.EventArgs) Handles rbContactList.Click
    ShowExplanation("rbContactList")
  End Sub

  Private Sub rbLookup_Click(sender As System.Object, e As System.EventArgs) Handles rbLookup.Click
    ShowExplanation("rbLookup")
  End Sub

  Private Sub rbPickList_Click(sender As System.Object, e As System.EventArgs) Handles rbPickList.Click
    ShowExplanation("rbPickList")
  End Sub

  ''' <summary>
  ''' The label and the grid's data source are cleared first so that results from a previous action
  ''' never stay beside a new description. A key that matches no case leaves the label blank.
  ''' </summary>
  Private Sub ShowExplanation(ByVal rbOption As String)
    lblExplanation.Text = String.Empty
    DataGridView1.DataSource = Nothing
    Select Case rbOption
      Case "rbShowDataReader"
        lblExplanation.Text = "Displays the TBL_ATTACHMENT table from the ACT2012Demo database using the ACTDataReader SQL login. Assumes this has been created in the ACT7 database instance after the database was installed. The account that installed the ACT7 instance is automatically granted sysadmin (sa) rights."
      Case "rbContactList"
        lblExplanation.Text = "Displays the contact list available for view by Pat Sample in ACT2012Demo, the administrator of the database."
      Case "rbLookup"
        lblExplanation.Text = "Displays the contact list available for view by Pat Sample in ACT2012 Demo with an address in Los Angeles, CA. Demonstrates a lookup for State equal CA which is subsequently narrowed to the City field equals Los Angeles, sorted by Last Name ascending then First Name ascending. For those contacts in the resulting lookup, changes field USER10 to the current data and time if it is blank and Pat Sample is the Record Manager for that contact."
      Case "rbPickList"
        lblExplanation.Text = "Displays the picklist contents for the City field."
    End Select
  End Sub

  ''' <summary>
  ''' The key strings must match the ones ShowExplanation and the button handler use. An unmatched
  ''' key reports itself in the label instead of querying.
  ''' </summary>
  Private Sub PerformSelectedAction(ByVal rbOption As String)
    Select Case rbOption
      Case "rbContactList"
        framework.LogOn(PADFile, ACTUserName, ACTUserPassword)
        ' The second argument selects the table-qualified column name, COMPANYNAME. Below,
        ' MOBILE_PHONE is read by its logical name through FieldNameType.Logical instead; both
        ' addressing styles are used side by side.
        Dim descriptor = framework.Contacts.GetFieldDescriptor("TBL_CONTACT.COMPANYNAME", True)
        Dim sort(0) As Act.Shared.Collections.SortCriteria
        sort(0) = New Act.Shared.Collections.SortCriteria(descriptor, System.ComponentModel.ListSortDirection.Ascending)
        Dim contactList = framework.Contacts.GetContacts(sort)
        Dim contactDataSource As List(Of ContactIdentity) = New List(Of ContactIdentity)
        Dim anItem As ContactIdentity
        ' Each contact is copied into a ContactIdentity so that the grid binds to a plain list.
        ' City and State are never set on this path and stay Nothing.
        For index = 0 To contactList.Count - 1
          anItem = New ContactIdentity With {.CompanyName = contactList(index).Company, .FirstName = contactList(index).FirstName, .LastName = contactList(index).LastName, .Phone = CType(contactList(index).Fields("TBL_CONTACT.BUSINESS_PHONE", True), String), .MobilePhone = CType(contactList(index).Fields("MOBILE_PHONE", Act.Framework.MutableEntities.FieldNameType.Logical), String)}
          contactDataSource.Add(anItem)
        Next
        ' LogOff runs before binding because the copied list no longer depends on the session.
        framework.LogOff()
        DataGridView1.DataSource = contactDataSource
      Case "rbShowDataReader"
        ' This branch needs no framework logon, because the context connects with the named
        ' connection string instead.
        Dim context As ACT2012Demo = New ACT2012Demo(GetConnectionString()) 'Assumes the ACTDataReader SQL login in App.config has been set up
        ' ToList runs the query once, ordered by display name, and hands the grid an in-memory
        ' list rather than a deferred query.
        Dim attachments = (From item In context.TBL_ATTACHMENT
                           Order By
                             item.DISPLAYNAME
                           Select
                             item).ToList
        DataGridView1.DataSource = attachments
      Case "rbLookup"
        framework.LogOn(PADFile, ACTUserName, ACTUserPassword)
        ' The Finally block makes LogOff run even if a lookup, field read or Update throws.
        Try
          Dim criteriaColumn = framework.Lookups.GetCriteriaColumn("TBL_CONTACT", "BUSINESS_STATE", True)
          Dim criteria(0) As Criteria
          Dim operationEnum = OperatorEnum.IsExactly
          Dim sValue = "CA"
          ' This builds a single criterion, BUSINESS_STATE exactly equal to "CA", with no logical
          ' operator to join it to others.
          criteria(0) = New Criteria(LogicalOperator.None, CByte(0), CByte(0), criteriaColumn, operationEnum, sValue)
          Dim contactLookup = framework.Lookups.LookupContactsReplace(criteria, True, True)
          ' Passing Nothing fetches the matches without sort criteria. The narrowing step then
          ' filters this base set by city instead of running a new lookup.
          Dim baseLookup = contactLookup.GetContacts(Nothing)
          criteriaColumn = framework.Lookups.GetCriteriaColumn("TBL_CONTACT", "BUSINESS_CITY", True)
          Dim aContactSource = framework.Lookups.LookupContactsNarrow(baseLookup, "Los Angeles", OperatorEnum.IsExactly, criteriaColumn)
          Dim lastNameField = framework.Contacts.GetFieldDescriptor("TBL_CONTACT.LASTNAME", True)
          Dim firstNameField = framework.Contacts.GetFieldDescriptor("TBL_CONTACT.FIRSTNAME", True)
          Dim userField10 = framework.Contacts.GetFieldDescriptor("TBL_CONTACT.USER10", True)
          ' Sorting is by last name, and ties are broken by first name. For example, Smith Bob,
          ' Adams Zed and Smith Ann come out as Adams Zed, Smith Ann, Smith Bob.
          Dim sortedContacts = aContactSource.GetContacts(New Act.Shared.Collections.SortCriteria() {New Act.Shared.Collections.SortCriteria(lastNameField, System.ComponentModel.ListSortDirection.Ascending),
                                                                                                        New Act.Shared.Collections.SortCriteria(firstNameField, System.ComponentModel.ListSortDirection.Ascending)})
          Dim dataSource As List(Of ContactIdentity) = New List(Of ContactIdentity)
          Dim anItem As ContactIdentity
          For index = 0 To sortedContacts.Count - 1
            anItem = New ContactIdentity With {.CompanyName = sortedContacts(index).Company, .LastName = sortedContacts(index).LastName, .FirstName = sortedContacts(index).FirstName, .City = CType(sortedContacts(index).Fields("CITY", Act.Framework.MutableEntities.FieldNameType.Logical), String), .State = CType(sortedContacts(index).Fields("STATE", Act.Framework.MutableEntities.FieldNameType.Logical), String), .Phone = CType(sortedContacts(index).Fields("PHONE", Act.Framework.MutableEntities.FieldNameType.Logical), String), .MobilePhone = CType(sortedContacts(index).Fields("MOBILE_PHONE", Act.Framework.MutableEntities.FieldNameType.Logical), String)}
            dataSource.Add(anItem)
            ' A contact is written only when USER10 is empty and the logged-on user is its record
            ' manager, so values already filled are never overwritten. The row has already been
            ' added to the grid list, which has no USER10 column.
            If sortedContacts(index).Fields("USER10", Act.Framework.MutableEntities.FieldNameType.Logical) = String.Empty AndAlso sortedContacts(index).IsRequestingUserRecordManager Then
              ' The timestamp is stored as text in the current culture's format, then Update saves
              ' the changed contact.
              userField10.SetValue(sortedContacts(index), Now.ToString)
              sortedContacts(index).Update()
            End If
          Next
          DataGridView1.DataSource = dataSource
        Finally
          framework.LogOff()
        End Try
      Case "rbPickList"
        framework.LogOn(PADFile, ACTUserName, ACTUserPassword)
        Dim picklistField = framework.Contacts.GetFieldDescriptor("TBL_CONTACT.BUSINESS_CITY", True)
        Dim picklist = framework.PickLists.GetPickList(picklistField)
        ' The grid binds directly to the picklist's Items collection, and LogOff happens after
        ' binding.
        DataGridView1.DataSource = picklist.Items
        framework.LogOff()
      Case Else
        lblExplanation.Text = "Selection Not Implemented"
    End Select
  End Sub

  Private Function GetConnectionString() As String
    ' The value is looked up by name in the application configuration. If no entry has that name,
    ' the lookup returns Nothing and reading ConnectionString throws.
    Return System.Configuration.ConfigurationManager.ConnectionStrings("ACT2012Demo").ConnectionString 'The ACTDataReader SQL login and its password are set in App.config
  End Function

  Private Sub btnPerformSelectedAction_Click(sender As System.Object, e As System.EventArgs) Handles btnPerformSelectedAction.Click
    ' Each option is tested separately rather than with ElseIf, so every checked button runs its
    ' action in this order.
    If rbShowDataReader.Checked Then
      PerformSelectedAction("rbShowDataReader")
    End If
    If rbContactList.Checked Then
      PerformSelectedAction("rbContactList")
    End If
    If rbLookup.Checked Then
      PerformSelectedAction("rbLookup")
    End If
    If rbPickList.Checked Then
      PerformSelectedAction("rbPickList")
    End If
  End Sub

  ''' <summary>
  ''' ContactIdentity is a flat holder whose public properties become the grid's columns when it
  ''' binds the list.
  ''' </summary>
  Public Class ContactIdentity
    Public Property CompanyName As String
    Public Property FirstName As String
    Public Property LastName As String
    Public Property Phone As String
    Public Property MobilePhone As String
    Public Property City As String
    Public Property State As String
  End Class

End Class
