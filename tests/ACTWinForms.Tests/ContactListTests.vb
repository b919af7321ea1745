Imports Xunit

' "Contact List via Framework" through Form1 and the framework's stand-in (stubs/Act.Framework).
Public Class ContactListTests

  ''' <summary>
  ''' Subquery that resolves Pat Sample's USERID by login. It is spliced into the INSERTs so that
  ''' MANAGEUSERID refers to an existing user row.
  ''' </summary>
  Private Const PatSample = "(SELECT USERID FROM TBL_USER WHERE USERLOGIN = 'Pat Sample')"
  Private Const OtherUser = "(SELECT USERID FROM TBL_USER WHERE USERLOGIN = 'Other User')"

  ''' <summary>
  ''' Makes four contacts, one for each pairing of owner (Pat Sample or Other User) with public or
  ''' private. 'Other User' is deleted before it is re-inserted, so the OtherUser subquery returns a
  ''' single value. The rows go in out of company order, which lets the sort be checked.
  ''' </summary>
  Private Shared Sub PrepareContacts()
    TestDatabase.Execute("DELETE FROM TBL_CONTACT; DELETE FROM TBL_USER WHERE USERLOGIN = 'Other User'; " &
      "INSERT INTO TBL_USER (USERLOGIN, PASSWORD) VALUES ('Other User', 'secret'); " &
      "INSERT INTO TBL_CONTACT (COMPANYNAME, FIRSTNAME, LASTNAME, BUSINESS_PHONE, MOBILE_PHONE, MANAGEUSERID, ISPRIVATE) VALUES " &
      "('Gamma Ltd', 'Gail', 'Grant', '555-0103', '555-0203', " & PatSample & ", 0), " &
      "('Alpha Inc', 'Al', 'Ames', '555-0101', NULL, " & OtherUser & ", 0), " &
      "('Delta Co', 'Dee', 'Dunn', '555-0104', '555-0204', " & OtherUser & ", 1), " &
      "('Beta LLC', 'Ben', 'Bell', NULL, '555-0202', " & PatSample & ", 1);")
  End Sub

  <Fact>
  Public Sub ListsVisibleContactsByCompanyWithBusinessAndMobilePhone()
    PrepareContacts()
    Using driver As New FormDriver()
      driver.Click("rbContactList")
      driver.Click("btnPerformSelectedAction")
      ' Delta Co is the only row left out, because it is private and managed by Other User. Beta
      ' LLC is private too, but it is Pat Sample's. The rows were inserted as Gamma, Alpha, Delta,
      ' Beta and come back sorted by company.
      Assert.Equal({"Alpha Inc", "Beta LLC", "Gamma Ltd"}, driver.Column("CompanyName"))
      Assert.Equal({"Al", "Ben", "Gail"}, driver.Column("FirstName"))
      Assert.Equal({"Ames", "Bell", "Grant"}, driver.Column("LastName"))
      ' NULL phone numbers in the table reach the grid as empty cells, which Column reports as
      ' Nothing.
      Assert.Equal({"555-0101", Nothing, "555-0103"}, driver.Column("Phone"))
      Assert.Equal({Nothing, "555-0202", "555-0203"}, driver.Column("MobilePhone"))
    End Using
  End Sub

  ' Sign-in fails for a wrong password, an unknown user and a PAD file that isn't there.
  <Fact>
  Public Sub LogOnFailsForWrongPasswordUnknownUserOrMissingPadFile()
    PrepareContacts()
    Using driver As New FormDriver()
      driver.Click("rbContactList")
      Try
        ' The Finally restores Pat Sample's password to empty, which is its normal state. Giving
        ' it one makes the sign-in fail.
        TestDatabase.Execute("UPDATE TBL_USER SET PASSWORD = 'secret' WHERE USERLOGIN = 'Pat Sample'")
        Assert.Throws(Of Security.Authentication.AuthenticationException)(Sub() driver.Click("btnPerformSelectedAction"))
        ' The password is empty again, but the login 'Pat Sample' now matches no row, so this
        ' covers the unknown-user case.
        TestDatabase.Execute("UPDATE TBL_USER SET PASSWORD = '', USERLOGIN = 'Pat Sampler' WHERE USERLOGIN = 'Pat Sample'")
        Assert.Throws(Of Security.Authentication.AuthenticationException)(Sub() driver.Click("btnPerformSelectedAction"))
      Finally
        ' Both changes are restored whichever step threw, matching the login under either name.
        TestDatabase.Execute("UPDATE TBL_USER SET PASSWORD = '', USERLOGIN = 'Pat Sample' WHERE USERLOGIN IN ('Pat Sample', 'Pat Sampler')")
      End Try
      ' ACT_DRIVES points at a new, empty temporary directory, so no PAD file can be found there.
      ' ThrowsAny also accepts subclasses such as FileNotFoundException.
      Dim emptyDrives = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
      Environment.SetEnvironmentVariable("ACT_DRIVES", emptyDrives)
      Try
        Assert.ThrowsAny(Of IO.IOException)(Sub() driver.Click("btnPerformSelectedAction"))
      Finally
        ' Cleared and deleted in a Finally so that later tests see the default environment.
        Environment.SetEnvironmentVariable("ACT_DRIVES", Nothing)
        IO.Directory.Delete(emptyDrives)
      End Try
      ' None of the three failed attempts bound anything to the grid.
      Assert.Null(driver.Grid.DataSource)
    End Using
  End Sub

  ' Fields are named through the catalogue: a field that it doesn't hold fails.
  <Fact>
  Public Sub FieldMissingFromTheCatalogueFails()
    PrepareContacts()
    Using driver As New FormDriver()
      driver.Click("rbContactList")
      Try
        ' Field names are resolved through TBL_SYSCOLUMN, so removing MOBILE_PHONE there makes the
        ' lookup of that field throw.
        TestDatabase.Execute("DELETE FROM TBL_SYSCOLUMN WHERE COLUMNNAME = 'MOBILE_PHONE'")
        Assert.Throws(Of ArgumentException)(Sub() driver.Click("btnPerformSelectedAction"))
      Finally
        ' Re-adds the catalogue row under TBL_CONTACT's TABLEID. It only does so if the row is
        ' still missing, so running it twice cannot duplicate it.
        TestDatabase.Execute("INSERT INTO TBL_SYSCOLUMN (TABLEID, COLUMNNAME) SELECT TABLEID, 'MOBILE_PHONE' FROM TBL_SYSTABLE WHERE TABLENAME = 'TBL_CONTACT' AND NOT EXISTS (SELECT 1 FROM TBL_SYSCOLUMN WHERE COLUMNNAME = 'MOBILE_PHONE')")
      End Try
    End Using
  End Sub

End Class
