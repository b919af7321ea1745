Imports System.Collections.Generic
Imports System.Data.SqlClient
Imports System.IO
Imports System.Text
Imports Xunit

' "Data Reader via LINQ-to-SQL" through Form1, the database server's stand-in (stubs/SqlServer)
' and MariaDB.
Public Class DataReaderTests

  ''' <summary>
  ''' Fixed HISTORYID that links budget.xlsx to the single history row. The HISTORYID column is
  ''' expected to show it.
  ''' </summary>
  Private Const HistoryId = "5d1c2f4e-0a7b-4c3d-9e8f-102030405060"

  ''' <summary>
  ''' Inserts three attachments in the order c, a, b, with display names Contract, agenda and
  ''' Budget. Only budget.xlsx references the history row. The history row runs from 09:30 to 10:15,
  ''' and UUID() fills its two user-id columns.
  ''' </summary>
  Private Shared Sub PrepareAttachments()
    TestDatabase.Execute("DELETE FROM TBL_ATTACHMENT; DELETE FROM TBL_HISTORY; " &
      "INSERT INTO TBL_HISTORY (HISTORYID, HISTORYTYPEID, ISPRIVATE, STARTTIME, ENDTIME, REGARDING, MANAGEUSERID, CREATEUSERID, CREATEDATE) VALUES " &
      "('" & HistoryId & "', 3, 1, '2024-03-04 09:30:00', '2024-03-04 10:15:00', 'Call about the budget', UUID(), UUID(), '2024-03-04 10:20:00'); " &
      "INSERT INTO TBL_ATTACHMENT (ATTACHMENTID, FILENAME, DISPLAYNAME, HISTORYID, MACHINENAME, FILEPATH) VALUES " &
      "('00000000-0000-0000-0000-00000000000c', 'contract.pdf', 'Contract', NULL, 'OFFICE-PC', '/share/contract.pdf'), " &
      "('00000000-0000-0000-0000-00000000000a', 'agenda.docx', 'agenda', NULL, NULL, NULL), " &
      "('00000000-0000-0000-0000-00000000000b', 'budget.xlsx', 'Budget', '" & HistoryId & "', NULL, '/share/budget.xlsx');")
  End Sub

  <Fact>
  Public Sub ListsEveryAttachmentByDisplayNameWithItsColumnsAndHistory()
    PrepareAttachments()
    Using driver As New FormDriver()
      driver.Click("rbShowDataReader")
      driver.Click("btnPerformSelectedAction")
      ' Lower-case 'agenda' sorts first, so the order ignores case. An ordinal sort would give
      ' Budget, Contract, agenda.
      Assert.Equal({"agenda", "Budget", "Contract"}, driver.Column("DISPLAYNAME"))
      Assert.Equal({"00000000-0000-0000-0000-00000000000a", "00000000-0000-0000-0000-00000000000b", "00000000-0000-0000-0000-00000000000c"}, driver.Column("ATTACHMENTID"))
      Assert.Equal({"agenda.docx", "budget.xlsx", "contract.pdf"}, driver.Column("FILENAME"))
      ' The grid shows the GUID as text. The two unlinked attachments have no value.
      Assert.Equal({Nothing, HistoryId, Nothing}, driver.Column("HISTORYID"))
      Assert.Equal({Nothing, Nothing, "OFFICE-PC"}, driver.Column("MACHINENAME"))
      Assert.Equal({Nothing, "/share/budget.xlsx", "/share/contract.pdf"}, driver.Column("FILEPATH"))
      ' The grid is bound directly to the list of TBL_ATTACHMENT entities, so their properties can
      ' be inspected.
      Dim rows = DirectCast(driver.Grid.DataSource, List(Of TBL_ATTACHMENT))
      ' NULL stays NULL rather than an empty value.
      Assert.Null(rows(0).MACHINENAME)
      ' HISTORYID is nullable, and a NULL key loads no associated history.
      Assert.False(rows(0).HISTORYID.HasValue)
      Assert.Null(rows(0).TBL_HISTORY)
      ' The history row comes through the parameterised association load.
      Dim history = rows(1).TBL_HISTORY
      ' rows(1) is Budget, the only attachment with a history.
      Assert.Equal("Call about the budget", history.REGARDING)
      Assert.Equal(3S, history.HISTORYTYPEID)
      Assert.Equal(CByte(1), history.ISPRIVATE)
      Assert.Equal(New Date(2024, 3, 4, 9, 30, 0), history.STARTTIME)
      ' 45 is the number of minutes from 09:30 to 10:15.
      Assert.Equal(45, history.DURATION.Value)
      ' DETAILS was never inserted, so it stays null.
      Assert.Null(history.DETAILS)
    End Using
  End Sub

  ' The stand-in signs in to MariaDB as the login itself, so a password MariaDB no longer takes is refused.
  <Fact>
  Public Sub PerformFailsWithLoginFailedWhenMariaDbRefusesThePassword()
    PrepareAttachments()
    Using driver As New FormDriver()
      driver.Click("rbShowDataReader")
      Try
        ' The password is changed for both host forms the login may connect from. ClearAllPools
        ' drops pooled connections that were opened with the old password, so the next click must
        ' sign in afresh.
        TestDatabase.Execute("ALTER USER 'ACTDataReader'@'localhost' IDENTIFIED BY 'changed', 'ACTDataReader'@'127.0.0.1' IDENTIFIED BY 'changed';")
        SqlConnection.ClearAllPools()
        Dim refused = Assert.Throws(Of SqlException)(Sub() driver.Click("btnPerformSelectedAction"))
        ' 18456 is SQL Server's error number for a failed login.
        Assert.Equal(18456, refused.Number)
      Finally
        ' Restores 'password' and clears the pools again, so that later tests connect with the
        ' working credentials.
        TestDatabase.Execute("ALTER USER 'ACTDataReader'@'localhost' IDENTIFIED BY 'password', 'ACTDataReader'@'127.0.0.1' IDENTIFIED BY 'password';")
        SqlConnection.ClearAllPools()
      End Try
    End Using
  End Sub

  ' The login's password is read from the program's configuration: neither the program file nor
  ' the explanation holds it.
  <Fact>
  Public Sub ThePasswordIsNeitherInTheProgramNorInTheExplanation()
    ' Code page 28591 is Latin-1, which maps each byte to exactly one character. That lets the
    ' whole assembly file be searched as a string.
    Dim latin1 = Encoding.GetEncoding(28591)
    Dim program = latin1.GetString(File.ReadAllBytes(GetType(Form1).Assembly.Location))
    ' String literals are stored in the assembly as UTF-16. Re-reading those bytes as Latin-1
    ' gives the pattern as it appears in the file.
    Assert.DoesNotContain(latin1.GetString(Encoding.Unicode.GetBytes("Password=password")), program)
    Using driver As New FormDriver()
      driver.Click("rbShowDataReader")
      ' The explanation text that selecting the option shows must not reveal the password either.
      Assert.DoesNotContain("password", driver.Explanation)
    End Using
  End Sub

End Class
