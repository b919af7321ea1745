Imports Xunit

' "Show City Picklist" through Form1 and the framework's stand-in (stubs/Act.Framework).
Public Class PickListTests

  <Fact>
  Public Sub ShowsTheItemsOfThePicklistOnBusinessCity()
    ' Items are inserted with San Diego first, plus one item on a different picklist that must not
    ' appear. 'Other' is deleted before it is re-inserted, so its INSERT...SELECT adds a single
    ' row.
    TestDatabase.Execute("DELETE FROM TBL_PICKLISTITEM; DELETE FROM TBL_PICKLIST WHERE NAME = 'Other'; " &
      "INSERT INTO TBL_PICKLIST (NAME) VALUES ('Other'); " &
      "INSERT INTO TBL_PICKLISTITEM (PICKLISTID, NAME, DESCRIPTION) SELECT PICKLISTID, 'San Diego', NULL FROM TBL_PICKLIST WHERE NAME = 'City'; " &
      "INSERT INTO TBL_PICKLISTITEM (PICKLISTID, NAME, DESCRIPTION) SELECT PICKLISTID, 'Los Angeles', 'Southern California' FROM TBL_PICKLIST WHERE NAME = 'City'; " &
      "INSERT INTO TBL_PICKLISTITEM (PICKLISTID, NAME, DESCRIPTION) SELECT PICKLISTID, 'Not a city', NULL FROM TBL_PICKLIST WHERE NAME = 'Other';")
    Using driver As New FormDriver()
      driver.Click("rbPickList")
      driver.Click("btnPerformSelectedAction")
      ' Only the City picklist's items are shown, sorted by name. 'Not a city' belongs to the
      ' 'Other' picklist.
      Assert.Equal({"Los Angeles", "San Diego"}, driver.Column("Name"))
      ' San Diego's NULL description shows as an empty cell, which Column reports as Nothing.
      Assert.Equal({"Southern California", Nothing}, driver.Column("Description"))
    End Using
  End Sub

End Class
