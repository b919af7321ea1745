Imports System.Collections.Generic
Imports System.Linq
Imports System.Windows.Forms
Imports Xunit

Public Class Form1Tests

  ''' <summary>
  ''' Single throws unless exactly one Form1 is open. This depends on each FormDriver closing its
  ''' form when disposed.
  ''' </summary>
  Private Shared Function OpenForm1() As Form1
    Return Application.OpenForms.OfType(Of Form1)().Single()
  End Function

  ''' <summary>
  ''' The four option buttons in their on-screen order. Find with True searches nested containers as
  ''' well.
  ''' </summary>
  Private Shared Function Options(form As Form1) As List(Of RadioButton)
    Return {"rbShowDataReader", "rbContactList", "rbLookup", "rbPickList"}.Select(Function(name) DirectCast(form.Controls.Find(name, True).Single(), RadioButton)).ToList()
  End Function

  <Fact>
  Public Sub WindowOpensWithItsFourOptions()
    Using driver As New FormDriver()
      Dim form = OpenForm1()
      Assert.True(form.Visible)
      ' In WinForms an '&' marks a mnemonic, so "&&" is needed for a literal '&' in the caption.
      Assert.Equal({"Data Reader via LINQ-to-SQL", "Contact List via Framework", "Lookup Subset && Update Field", "Show City Picklist"},
                   Options(form).Select(Function(rb) rb.Text))
      Assert.Equal("Perform Selected Action", form.Controls.Find("btnPerformSelectedAction", True).Single().Text)
    End Using
  End Sub

  <Fact>
  Public Sub ClickingAnOptionShowsItsExplanationAndEmptiesTheGrid()
    ' Pairs of option and the start of its explanation. StartsWith allows each explanation to go
    ' on past the quoted text.
    Dim expected = {
      ("rbShowDataReader", "Displays the TBL_ATTACHMENT table from the ACT2012Demo database using the ACTDataReader SQL login"),
      ("rbContactList", "Displays the contact list available for view by Pat Sample in ACT2012Demo, the administrator"),
      ("rbLookup", "Displays the contact list available for view by Pat Sample in ACT2012 Demo with an address in Los Angeles, CA."),
      ("rbPickList", "Displays the picklist contents for the City field.")}
    Using driver As New FormDriver()
      For Each item In expected
        ' The grid is given a stale result first, so the test can show that the option click
        ' removes it.
        driver.Grid.DataSource = New List(Of String) From {"earlier result"}
        Assert.Equal(1, driver.Grid.Rows.Count)
        driver.Click(item.Item1)
        Assert.StartsWith(item.Item2, driver.Explanation)
        ' Selecting an option unbinds the grid instead of leaving the previous result in place.
        Assert.Null(driver.Grid.DataSource)
        Assert.Equal(0, driver.Grid.Rows.Count)
      Next
    End Using
  End Sub

  <Fact>
  Public Sub PerformWithNoOptionCheckedChangesNothing()
    Using driver As New FormDriver()
      For Each rb In Options(OpenForm1())
        ' With every option unchecked, Perform has no action to run.
        rb.Checked = False
      Next
      Dim earlier = New List(Of String) From {"earlier result"}
      driver.Grid.DataSource = earlier
      Dim explanation = driver.Explanation
      driver.Click("btnPerformSelectedAction")
      Assert.Equal(explanation, driver.Explanation)
      ' Same requires the very same list instance, not just an equal one.
      Assert.Same(earlier, driver.Grid.DataSource)
      Assert.Equal(1, driver.Grid.Rows.Count)
    End Using
  End Sub

End Class
