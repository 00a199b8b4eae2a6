Imports System.Data.OleDb

Module CommonRoutines
  Public ReportSQLStmt As String = ""
  Public DataBaseConnector As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;data source=" & System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\SOWPODS-Dictionary.accdb")

  ''' <summary>
  ''' NewWord is a copy, so the caller's string stays unchanged despite ByRef. For example, "TEA"
  ''' gives "AET".
  ''' </summary>
  Public Function Sort(ByRef InWord As String) As String
    'Simple sort routine (sorts the letters of the selected word into alphabetical order)-used for building rack (useful when the enthralling game of Scrabble is computerised)

    Dim I As Integer
    Dim J As Integer
    Dim tmpLetter As String
    Dim NewWord As String = InWord

    For I = 1 To Len(Trim(NewWord)) - 1
      For J = 1 To Len(Trim(NewWord)) - 1
        If Mid(NewWord, J, 1) > Mid(NewWord, J + 1, 1) Then
          tmpLetter = Mid(NewWord, J, 1)
          Mid(NewWord, J, 1) = Mid(NewWord, J + 1, 1)
          Mid(NewWord, J + 1, 1) = tmpLetter
        End If
      Next J
    Next I

    Return (NewWord)

  End Function

  Public Function IsAlphabetic(ByVal StrInput As String) As Boolean
    Dim I As Integer
    Dim WorkString As String

    Try
      ' Uppercasing lets lowercase letters pass, while accented letters still fail.
      StrInput = UCase(Trim(StrInput))

      WorkString = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"

      ' Empty or all-space input skips this loop, so it returns True.
      For I = 1 To Len(StrInput)
        If InStr(WorkString, (Mid(StrInput, I, 1))) = 0 Then
          Return (False)
        End If
      Next I

      Return (True)
    Catch EX As Exception
      IsAlphabetic = False
      MsgBox(EX.ToString)
    End Try
  End Function

End Module
