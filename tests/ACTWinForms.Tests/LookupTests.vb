Imports System.Linq
Imports Xunit

' "Lookup Subset & Update Field" through Form1 and the framework's stand-in (stubs/Act.Framework).
Public Class LookupTests

  ''' <summary>
  ''' Subquery that resolves Pat Sample's USERID by login. It supplies MANAGEUSERID in the INSERT
  ''' below.
  ''' </summary>
  Private Const PatSample = "(SELECT USERID FROM TBL_USER WHERE USERLOGIN = 'Pat Sample')"
  Private Const OtherUser = "(SELECT USERID FROM TBL_USER WHERE USERLOGIN = 'Other User')"

  ''' <summary>
  ''' Maps "LASTNAME FIRSTNAME" to USER10 for every contact, sorted so two snapshots compare key by
  ''' key. ToDictionary throws on duplicate names, so the seeded names must be unique (Lee Ann and
  ''' Lee Aaron differ).
  ''' </summary>
  Private Shared Function User10ByName() As SortedDictionary(Of String, String)
    Return New SortedDictionary(Of String, String)(TestDatabase.Query("SELECT CONCAT(LASTNAME, ' ', FIRSTNAME), USER10 FROM TBL_CONTACT").ToDictionary(Function(row) row(0), Function(row) row(1)))
  End Function

  <Fact>
  Public Sub ShowsLosAngelesCaliforniaContactsAndFillsBlankUser10OfOwnContacts()
    ' Four contacts are in Los Angeles, CA. Cruz is excluded by city and Diaz by state (TX).
    ' USER10 takes the values NULL, 'kept' and '' to cover blank and non-blank cases, and Adams
    ' belongs to Other User.
    TestDatabase.Execute("DELETE FROM TBL_CONTACT; DELETE FROM TBL_USER WHERE USERLOGIN = 'Other User'; " &
      "INSERT INTO TBL_USER (USERLOGIN, PASSWORD) VALUES ('Other User', 'secret'); " &
      "INSERT INTO TBL_CONTACT (FIRSTNAME, LASTNAME, BUSINESS_CITY, BUSINESS_STATE, BUSINESS_PHONE, MOBILE_PHONE, USER10, MANAGEUSERID) VALUES " &
      "('Ann', 'Lee', 'Los Angeles', 'CA', '555-0101', '555-0201', NULL, " & PatSample & "), " &
      "('Aaron', 'Lee', 'Los Angeles', 'CA', '555-0102', NULL, 'kept', " & PatSample & "), " &
      "('Zoe', 'Adams', 'Los Angeles', 'CA', NULL, '555-0203', '', " & OtherUser & "), " &
      "('Bo', 'Baker', 'Los Angeles', 'CA', '555-0104', '555-0204', '', " & PatSample & "), " &
      "('Cy', 'Cruz', 'San Diego', 'CA', '555-0105', NULL, NULL, " & PatSample & "), " &
      "('Di', 'Diaz', 'Los Angeles', 'TX', '555-0106', NULL, NULL, " & PatSample & ");")
    Dim before = User10ByName()
    Using driver As New FormDriver()
      driver.Click("rbLookup")
      driver.Click("btnPerformSelectedAction")
      ' The rows are sorted by last name and then first name, so Lee Aaron comes before Lee Ann.
      Assert.Equal({"Adams", "Baker", "Lee", "Lee"}, driver.Column("LastName"))
      Assert.Equal({"Zoe", "Bo", "Aaron", "Ann"}, driver.Column("FirstName"))
      Assert.Equal(Enumerable.Repeat("Los Angeles", 4), driver.Column("City"))
      Assert.Equal(Enumerable.Repeat("CA", 4), driver.Column("State"))
      Assert.Equal({Nothing, "555-0104", "555-0102", "555-0101"}, driver.Column("Phone"))
      Assert.Equal({"555-0203", "555-0204", Nothing, "555-0201"}, driver.Column("MobilePhone"))

      Dim after = User10ByName()
      ' Only Baker Bo and Lee Ann are both Pat Sample's and blank in the result set. Lee Aaron
      ' keeps 'kept', Adams is Other User's, and Cruz and Diaz fall outside the lookup.
      For Each name In {"Baker Bo", "Lee Ann"}
        Assert.False(String.IsNullOrEmpty(after(name)), name)
        after(name) = before(name)
      Next
      ' With those two entries put back to their old values, the whole map must equal the
      ' snapshot, so no other contact was written.
      Assert.Equal(before, after)

      ' The filled values are no longer blank, so a second run, a second later, writes nothing.
      after = User10ByName()
      ' Waits just over a second, so the second run happens in a later second than the first.
      Threading.Thread.Sleep(1100)
      driver.Click("btnPerformSelectedAction")
      Assert.Equal(after, User10ByName())
    End Using
  End Sub

  ' A lookup call that fails still ends the framework session.
  <Fact>
  Public Sub FailingLookupStillLogsOff()
    Using driver As New FormDriver()
      driver.Click("rbLookup")
      Try
        ' Renaming the catalogue entry for BUSINESS_STATE makes the lookup fail after the session
        ' has been opened.
        TestDatabase.Execute("UPDATE TBL_SYSCOLUMN SET COLUMNNAME = 'BUSINESS_STATE_' WHERE COLUMNNAME = 'BUSINESS_STATE'")
        Assert.Throws(Of ArgumentException)(Sub() driver.Click("btnPerformSelectedAction"))
      Finally
        ' Puts the catalogue name back whatever the assertion did.
        TestDatabase.Execute("UPDATE TBL_SYSCOLUMN SET COLUMNNAME = 'BUSINESS_STATE' WHERE COLUMNNAME = 'BUSINESS_STATE_'")
      End Try
      ' The framework refuses calls with InvalidOperationException, which shows that its session
      ' was ended despite the failure.
      Assert.Throws(Of InvalidOperationException)(Sub() driver.Framework.Contacts.GetFieldDescriptor("TBL_CONTACT.LASTNAME", True))
    End Using
  End Sub

End Class
