Imports System.Collections.Generic
Imports System.Diagnostics
Imports System.IO
Imports System.Text
Imports System.Windows.Forms

' Tests drive one form at a time on the test thread; nothing here may run in parallel.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The ACT2012Demo database as MariaDB's root sees it, through the `mariadb` client (SQL on stdin).
''' </summary>
Public Module TestDatabase

  ''' <summary>Runs SQL in database ACT2012Demo; throws when the client reports a failure.</summary>
  Public Sub Execute(sql As String)
    Run(sql)
  End Sub

  ''' <summary>Rows of tab-separated columns; SQL NULL comes back as Nothing.</summary>
  Public Function Query(sql As String) As List(Of String())
    Dim rows As New List(Of String())
    Dim output = Run(sql)
    If output.EndsWith(vbLf) Then output = output.Substring(0, output.Length - 1)
    If output.Length = 0 Then Return rows
    For Each line In output.Split(ControlChars.Lf)
      Dim row = line.Split(ControlChars.Tab)
      For index = 0 To row.Length - 1
        row(index) = If(row(index) = "NULL", Nothing, Unescape(row(index)))
      Next
      rows.Add(row)
    Next
    Return rows
  End Function

  Private Function Run(sql As String) As String
    Dim info As New ProcessStartInfo("mariadb", "--batch --skip-column-names --default-character-set=utf8mb4 ACT2012Demo") With {
      .UseShellExecute = False,
      .RedirectStandardInput = True,
      .RedirectStandardOutput = True,
      .RedirectStandardError = True,
      .StandardOutputEncoding = New UTF8Encoding(False),
      .StandardErrorEncoding = New UTF8Encoding(False)}
    Using client = Global.System.Diagnostics.Process.Start(info)
      Dim output = client.StandardOutput.ReadToEndAsync()
      Dim errors = client.StandardError.ReadToEndAsync()
      Dim bytes = New UTF8Encoding(False).GetBytes(sql)
      client.StandardInput.BaseStream.Write(bytes, 0, bytes.Length)
      client.StandardInput.Close()
      client.WaitForExit()
      If client.ExitCode <> 0 Then
        Throw New InvalidOperationException("mariadb failed (" & client.ExitCode & "): " & errors.Result & vbLf & sql)
      End If
      Return output.Result
    End Using
  End Function

  ' Batch output escapes backslash, tab, newline and NUL inside values.
  Private Function Unescape(value As String) As String
    If value.IndexOf("\"c) < 0 Then Return value
    Dim text As New StringBuilder()
    Dim index = 0
    While index < value.Length
      Dim c = value(index)
      If c = "\"c AndAlso index + 1 < value.Length Then
        index += 1
        Select Case value(index)
          Case "t"c : text.Append(ControlChars.Tab)
          Case "n"c : text.Append(ControlChars.Lf)
          Case "0"c : text.Append(ControlChars.NullChar)
          Case Else : text.Append(value(index))
        End Select
      Else
        text.Append(c)
      End If
      index += 1
    End While
    Return text.ToString()
  End Function

End Module

''' <summary>
''' Form1 as the program opens it (a new Form1, shown), driven by control names.
''' </summary>
Public Class FormDriver
  Implements IDisposable

  Private ReadOnly form As Form1

  Public Sub New()
    form = New Form1()
    form.Show()
    Application.DoEvents()
  End Sub

  ''' <summary>PerformClick on the RadioButton or Button of that name, then lets the form process events.</summary>
  Public Sub Click(controlName As String)
    Dim target = Find(controlName)
    If TypeOf target Is RadioButton Then
      DirectCast(target, RadioButton).PerformClick()
    Else
      DirectCast(target, Button).PerformClick()
    End If
    Application.DoEvents()
  End Sub

  Public ReadOnly Property Grid As DataGridView
    Get
      Return DirectCast(Find("DataGridView1"), DataGridView)
    End Get
  End Property

  ''' <summary>The framework that Form1 signs in with (its private field).</summary>
  Public ReadOnly Property Framework As Act.Framework.ActFramework
    Get
      Return DirectCast(GetType(Form1).GetField("framework", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form), Act.Framework.ActFramework)
    End Get
  End Property

  Public ReadOnly Property Explanation As String
    Get
      Return Find("lblExplanation").Text
    End Get
  End Property

  ''' <summary>
  ''' The grid's cells of the column whose DataPropertyName or Name is given, top to bottom, as
  ''' text; an empty cell (no value or an empty string) is Nothing.
  ''' </summary>
  Public Function Column(name As String) As List(Of String)
    Dim found As DataGridViewColumn = Nothing
    For Each candidate As DataGridViewColumn In Grid.Columns
      If candidate.DataPropertyName = name OrElse candidate.Name = name Then
        found = candidate
        Exit For
      End If
    Next
    If found Is Nothing Then Throw New ArgumentException("The grid has no column " & name)
    Dim cells As New List(Of String)
    For Each row As DataGridViewRow In Grid.Rows
      Dim value = row.Cells(found.Index).Value
      Dim text = If(value Is Nothing OrElse TypeOf value Is DBNull, Nothing, Convert.ToString(value))
      cells.Add(If(String.IsNullOrEmpty(text), Nothing, text))
    Next
    Return cells
  End Function

  Private Function Find(controlName As String) As Control
    Dim found = form.Controls.Find(controlName, True)
    If found.Length = 0 Then Throw New ArgumentException("Form1 has no control " & controlName)
    Return found(0)
  End Function

  Public Sub Dispose() Implements IDisposable.Dispose
    form.Close()
    form.Dispose()
    Application.DoEvents()
  End Sub

End Class
