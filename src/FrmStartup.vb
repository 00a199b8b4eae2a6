''' <summary>
''' Searches a word table through an OLE DB connection and shows each match as "word-value" text in
''' a grid that holds five matches per row. The pattern modes build one LIKE query from the search
''' text, plus optional value and length filters, and read it straight into the grid. The two
''' anagram modes hand over to Anagram2 instead. Anagram2 empties the Anagram_Match table, scans
''' candidate rows and inserts each match, then reads that table back in the chosen order. Both
''' paths share DataBaseConnector (opened when needed and left open), the progress bar, the feedback
''' label and ReportSQLStmt, which the report window opened by Print relies on. The radio handlers
''' keep the filter group enabled only in the pattern modes.
''' </summary>
Public Class FrmStartup
   ''' <summary>
   ''' End stops the whole application at once, without raising the form's closing events.
   ''' </summary>
   Private Sub KBtn_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KBtn_Exit.Click
      End
   End Sub
   ''' <summary>
   ''' Sets the same defaults that Clear restores: exact match, no value or length filter ("ALL"
   ''' with "Equal"), and alphabetical order.
   ''' </summary>
   Private Sub FrmStartup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
      Try
         KTxt_SearchFor.Text = ""
         KRb_Exact.Checked = True
         KCbo_LengthValue.Text = "ALL"
         KCbo_WordValue.Text = "ALL"
         Krb_Alphabetical.Checked = True
         Krb_SOWPODS.Checked = True
         ' The title bar shows the application's product version after three spaces.
         Text = "SOWPODS (Scrabble) Dictionary" & Space(3) & Application.ProductVersion
         ProgressBar.Visible = False
         KLabel_FeedBack.Text = ""
         Kcbo_WordLengthCondition.Text = "Equal"
         Kcbo_WordValueCondition.Text = "Equal"
      Catch ex As Exception
         Cursor.Current = Cursors.Default
         MsgBox(ex.Message)
      End Try
   End Sub
   ''' <summary>
   ''' Checks the input, builds a SELECT from the chosen mode, sort and filters, then fills the grid
   ''' five cells per row until the reader runs out, and shows the count.
   ''' </summary>
   Private Sub KBtn_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KBtn_Search.Click
      Dim cmd As OleDb.OleDbCommand
      Dim rdr As OleDb.OleDbDataReader
      Dim j As Integer
      Dim SQLStmt As String
      Dim SelectWord As String
      Dim ConditionSt As String
      Dim OrderSt As String
      Dim WordValueCdnStr As String
      Dim WordLengthCdnStr As String
      Dim RowIndex As Integer

      Try
         KLabel_FeedBack.Text = ""
         KDGV_Matches.Rows.Clear()
         ' The text box itself is normalised to trimmed upper case, so the query and the later
         ' Print check both see the same text.
         KTxt_SearchFor.Text = UCase(Trim(KTxt_SearchFor.Text))
         ' Only 1 to 15 characters are accepted after trimming; input made only of spaces trims to
         ' length 0 and is rejected.
         If KTxt_SearchFor.TextLength = 0 Or KTxt_SearchFor.TextLength > 15 Then
            MsgBox("Scrabble Word must contain at least 1 letter and not more than 15 letters!", MsgBoxStyle.Critical, "Input word error")
            Exit Sub
         ElseIf (Not IsAlphabetic(KTxt_SearchFor.Text) And krb_Anagram.Checked) Or (Not IsAlphabetic(KTxt_SearchFor.Text) And Krb_AnagramPlus.Checked) Then
            MsgBox("Search string for Anagram must not contain non-alphabetic characters!", MsgBoxStyle.Critical, "Input word error")
            Exit Sub
         Else
            'Build SQL statement, based on user's selection and then execute
            SQLStmt = ""
            SelectWord = ""
            ConditionSt = ""
            OrderSt = ""
            WordValueCdnStr = ""
            WordLengthCdnStr = ""
            ' The three opening parentheses are closed by the "))" at the start of OrderSt, so the
            ' value and length fragments land inside them, e.g. WHERE (((Word) Like 'QU%' AND
            ' (WordLength) =3)) ORDER BY Word;
            SelectWord = "SELECT Word, WordValue, WordLength FROM (SOWPODS2) WHERE (((Word) "
            'Build condition string from search string
            If KRb_Exact.Checked Then
               ' Single quotes are doubled so the text stays inside the SQL literal, e.g. O'K
               ' becomes 'O''K'. Without a % the pattern must match the whole word, apart from any
               ' user wildcards.
               ConditionSt = "Like '" & Replace(UCase(Trim(KTxt_SearchFor.Text)), "'", "''") & "'"
            ElseIf Kbr_BeginsWith.Checked Then
               ' Begins-with appends %, so QU gives Like 'QU%'; ends-with and contains below put %
               ' in front, or on both sides.
               ConditionSt = "Like '" & Replace(UCase(Trim(KTxt_SearchFor.Text)), "'", "''") & "%'"
            ElseIf Krb_EndsWith.Checked Then
               ConditionSt = "Like '%" & Replace(UCase(Trim(KTxt_SearchFor.Text)), "'", "''") & "'"
            ElseIf Kbr_Contains.Checked Then
               ConditionSt = "Like '%" & Replace(UCase(Trim(KTxt_SearchFor.Text)), "'", "''") & "%'"
            ElseIf krb_Anagram.Checked Then
               ' The anagram modes skip the SQL builder entirely: flag 1 asks for words with
               ' exactly the same letters, flag 2 for words built from some of them. Anagram2
               ' fills the grid itself.
               Call Anagram2(Trim(KTxt_SearchFor.Text), 1)
               Cursor = Cursors.Default
               Exit Sub
            ElseIf Krb_AnagramPlus.Checked Then
               Call Anagram2(Trim(KTxt_SearchFor.Text), 2)
               Cursor = Cursors.Default
               Exit Sub
            End If
            'Replace search ? wildcard with the correct wildcard for access, ie _
            'Replace search * wildcard with the correct wildcard for access, ie %
            ConditionSt = Replace(Replace(ConditionSt, "?", "_"), "*", "%")
            'Build order by string, alphabetical or word value sort order
            If Krb_Alphabetical.Checked Then
               OrderSt = ")) ORDER BY Word;"
            End If
            If Krb_WordValue.Checked Then
               ' Word-value order lists the highest values first.
               OrderSt = ")) ORDER BY WordValue DESC;"
            End If

            'Build condition string for WordValue (dependent on Comboboxes and OptionGroups)
            Dim ConditionCmp As String
            ' A value filter is added only when the combo is not "ALL". Non-numeric text makes
            ' CInt throw, and the outer handler shows that message. Condition text other than the
            ' three cases leaves the fragment empty, so there is no filter. Example: 10 with
            ' "Greater Than" gives " AND (WordValue) >10".
            If KCbo_WordValue.Text <> "ALL" Then
               ConditionCmp = Kcbo_WordValueCondition.Text
               Select Case ConditionCmp
                  Case "Equal"
                     WordValueCdnStr = " AND (WordValue) =" & CInt(KCbo_WordValue.Text)
                  Case "Less Than"
                     WordValueCdnStr = " AND (WordValue) <" & CInt(KCbo_WordValue.Text)
                  Case "Greater Than"
                     WordValueCdnStr = " AND (WordValue) >" & CInt(KCbo_WordValue.Text)
               End Select
            Else
               WordValueCdnStr = ""
            End If

            'Build condition string for Wordlength (dependent on Comboboxes and OptionGroups)
            Dim ConditionSize As String
            ' Same scheme for length: 3 with "Less Than" gives " AND (WordLength) <3".
            If KCbo_LengthValue.Text <> "ALL" Then
               ConditionSize = Kcbo_WordLengthCondition.Text
               Select Case ConditionSize
                  Case "Equal"
                     WordLengthCdnStr = " AND (WordLength) =" & CInt(KCbo_LengthValue.Text)
                  Case "Less Than"
                     WordLengthCdnStr = " AND (WordLength) <" & CInt(KCbo_LengthValue.Text)
                  Case "Greater Than"
                     WordLengthCdnStr = " AND (WordLength) >" & CInt(KCbo_LengthValue.Text)
               End Select
            Else
               WordLengthCdnStr = ""
            End If

            'Assemble sql stmt fragments into full sql stmt
            SQLStmt = SelectWord & ConditionSt & WordValueCdnStr & WordLengthCdnStr & OrderSt

            ' Kept for the report window, so Print reproduces exactly this query.
            ReportSQLStmt = SQLStmt
            KDGV_Matches.Rows.Clear()
            Cursor.Current = Cursors.WaitCursor
            ' The shared connection is opened only when closed and is not closed here, so later
            ' queries reuse it.
            If DataBaseConnector.State = ConnectionState.Closed Then
               DataBaseConnector.Open()
            End If
            cmd = New OleDb.OleDbCommand(SQLStmt, DataBaseConnector)
            rdr = cmd.ExecuteReader()
            KLabel_FeedBack.Text = ""
            ProgressBar.Minimum = 0
            ' The bar's maximum is fixed and does not depend on the result size; the counter wraps
            ' to 0 when it reaches the maximum, so it never goes out of range.
            ProgressBar.Maximum = 267751
            ProgressBar.Value = 0
            Try
               ' Each pass adds a grid row and fills up to five cells from the reader. When Read
               ' fails, the count is RowIndex*5+j. With 7 words, row 1 holds 2 and fails at j=2,
               ' so 1*5+2=7. With 5 words, an empty row 1 is added and fails at j=0, giving 5.
               ' With none, the single empty row 0 gives 0.
               Do
                  ProgressBar.Visible = True
                  RowIndex = KDGV_Matches.Rows.Add
                  For j = 0 To 4
                     If rdr.Read Then
                        KDGV_Matches.Rows(RowIndex).Cells(j).Value = rdr("Word") & "-" & rdr("WordValue")
                        ProgressBar.Value += 1
                        If ProgressBar.Value > (ProgressBar.Maximum - 1) Then
                           ProgressBar.Value = 0
                        End If
                     Else
                        ProgressBar.Visible = False
                        ' This branch is where the search normally ends: the reader is closed, the
                        ' count is shown, and the sub is left.
                        KLabel_FeedBack.Text = (RowIndex * 5 + j) & " word(s) found!"
                        rdr.Close()
                        Exit Sub
                     End If
                  Next
               Loop While rdr.HasRows
            Catch ex As Exception
               ' A read error closes the reader, reports the message and leaves, without a count,
               ' so Print will refuse.
               rdr.Close()
               MsgBox(ex.Message)
               Exit Sub
            End Try
         End If
         rdr.Close()
         Cursor.Current = Cursors.Default
      Catch ex As Exception
         Cursor.Current = Cursors.Default
         MsgBox(ex.Message)
      End Try
   End Sub
   ''' <summary>
   ''' Restores the Load defaults and also clears the grid and puts the cursor back in the search
   ''' box.
   ''' </summary>
   Private Sub KBtn_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KBtn_Clear.Click
      Try
         KDGV_Matches.Rows.Clear()
         KRb_Exact.Checked = True
         KCbo_LengthValue.Text = "ALL"
         KCbo_WordValue.Text = "ALL"
         Krb_Alphabetical.Checked = True
         Krb_SOWPODS.Checked = True
         ProgressBar.Visible = False
         KTxt_SearchFor.Text = ""
         KLabel_FeedBack.Text = ""
         Kcbo_WordLengthCondition.Text = "Equal"
         Kcbo_WordValueCondition.Text = "Equal"
         KTxt_SearchFor.Focus()
      Catch ex As Exception
         Cursor.Current = Cursors.Default
         MsgBox(ex.Message)
      End Try
   End Sub
   ''' <summary>
   ''' Runs in three phases: empty Anagram_Match, scan SOWPODS2 candidates filtered by length and
   ''' insert each match, then read Anagram_Match back in the chosen order into the grid. Flag 1
   ''' needs the same letters in the same counts; flag 2 lets a candidate use each search letter at
   ''' most once.
   ''' </summary>
   Private Sub Anagram2(ByRef WordToCheck As String, ByRef Flag As Integer)
      Dim cmd, cmd1, cmd2 As OleDb.OleDbCommand
      Dim SQLstmt As String
      Dim j1 As Integer
      Dim MatchFlag As Boolean
      Dim kLoc As Integer
      Dim rdr, rdr3 As OleDb.OleDbDataReader
      Dim Sorted_WordToCheck, Sort_Word, strSQL, Add, Value As String
      Dim RowIndex, i As Integer

      Try
         Cursor.Current = Cursors.WaitCursor
         WordToCheck = Trim(WordToCheck)

         ' Clearing first keeps matches from earlier anagram searches out of this result.
         SQLstmt = "DELETE Anagram_Match.* FROM Anagram_Match;"
         If DataBaseConnector.State = ConnectionState.Closed Then
            DataBaseConnector.Open()
         End If
         cmd1 = New OleDb.OleDbCommand(SQLstmt, DataBaseConnector)
         cmd1.ExecuteNonQuery()
         'For ANAGRAM select words in the dictionary with same length as the PresentWord
         If Flag = 1 Then
            ' A true anagram must have the same length, so only words of that length are fetched.
            SQLstmt = "SELECT Word, WordValue, WordLength From SOWPODS2 Where (WordLength = " & Len(WordToCheck) & ") ORDER BY Word;"
            'For ANAGRAM+ select words in the dictionary having length <= Len(PresentWord)
         Else
            ' A word that uses each letter at most once cannot be longer than the search word, so
            ' longer rows are not fetched.
            SQLstmt = "SELECT Word, WordValue, WordLength From SOWPODS2 Where (WordLength <= " & Len(WordToCheck) & ") ORDER BY Word;"
         End If
         ProgressBar.Minimum = 0
         ProgressBar.Maximum = 267751
         ProgressBar.Value = 0
         ProgressBar.Visible = True
         If DataBaseConnector.State = ConnectionState.Closed Then
            DataBaseConnector.Open()
         End If
         cmd = New OleDb.OleDbCommand(SQLstmt, DataBaseConnector)
         rdr = cmd.ExecuteReader()
         KLabel_FeedBack.Text = ""
         cmd2 = New OleDb.OleDbCommand
         Do While rdr.Read()
            ' Recomputed for every candidate because the flag-2 branch removes letters from
            ' Sorted_WordToCheck as it matches them; this resets the letter pool for the next
            ' word.
            Sorted_WordToCheck = Sort(WordToCheck)
            If Flag = 1 Then
               ' A candidate matches when Sort gives the same string for it as for the search
               ' word.
               If Sorted_WordToCheck = Sort(Trim(rdr("Word"))) Then
                  'Store matched word in Anagram_Match table
                  Add = "(Word, WordValue, WordLength)"
                  ' OLE DB parameters are positional ? markers, so the @ names are only labels;
                  ' the AddWithValue calls must follow the column order Word, WordValue,
                  ' WordLength.
                  Value = "(?, ?, ?);"
                  strSQL = "INSERT INTO [Anagram_Match] " & Add & " VALUES " & Value
                  If DataBaseConnector.State = ConnectionState.Closed Then
                     DataBaseConnector.Open()
                  End If
                  cmd2 = New OleDb.OleDbCommand(strSQL, DataBaseConnector)
                  cmd2.Parameters.AddWithValue("@Word", rdr("Word"))
                  cmd2.Parameters.AddWithValue("@WordValue", rdr("WordValue"))
                  cmd2.Parameters.AddWithValue("@WordLength", rdr("WordLength"))
                  cmd2.ExecuteNonQuery()
               End If
               'Anagram+ so look for words in the dictionary made from the letters in WordToCheck
            Else
               ' Each candidate letter is looked up, ignoring case, in the remaining pool and
               ' removes one occurrence when found. With a pool of A, E, L, P, P, the word PEP
               ' matches, but PEEP fails on its second E.
               Sort_Word = Sort(Trim(rdr("Word")))
               'Check if the letters in the word being examined match those of the WordToCheck
               MatchFlag = False
               For kLoc = 1 To Len(Sort_Word)
                  j1 = InStr(1, Sorted_WordToCheck, Mid(Sort_Word, kLoc, 1), CompareMethod.Text)
                  If j1 > 0 Then
                     MatchFlag = True
                     'This code deletes a letter from the WordToCheck once a match has been found
                     'This way each letter in WordToCheck can be matched only once
                     If Len(Sorted_WordToCheck) > 1 Then
                        Sorted_WordToCheck = Strings.Left(Sorted_WordToCheck, j1 - 1) & Mid(Sorted_WordToCheck, j1 + 1)
                     Else
                        Exit For
                     End If
                  Else
                     ' A letter missing from the pool rejects the candidate at once.
                     MatchFlag = False
                     Exit For
                  End If
               Next kLoc
               'Store matched word in Anagram_Match table
               If MatchFlag Then
                  Add = "(Word, WordValue, WordLength)"
                  Value = "(?, ?, ?);"
                  strSQL = "INSERT INTO [Anagram_Match] " & Add & " VALUES " & Value
                  If DataBaseConnector.State = ConnectionState.Closed Then
                     DataBaseConnector.Open()
                  End If
                  cmd2 = New OleDb.OleDbCommand(strSQL, DataBaseConnector)
                  cmd2.Parameters.AddWithValue("@Word", rdr("Word"))
                  cmd2.Parameters.AddWithValue("@WordValue", rdr("WordValue"))
                  cmd2.Parameters.AddWithValue("@WordLength", rdr("WordLength"))
                  cmd2.ExecuteNonQuery()
               End If
            End If
            ' Advances once per candidate scanned, whether it matched or not.
            ProgressBar.Value += 1
         Loop

         rdr.Close()

         'THIS PORTION DISPLAYS THE ANAGRAM MATCHES TO THE USER
         'Select words in the anagram match dictionary using the requested sort order
         If Krb_Alphabetical.Checked Then
            ' The display query follows the sort choice and is stored in ReportSQLStmt, so Print
            ' reports the Anagram_Match contents.
            SQLstmt = "SELECT Anagram_Match.Word, Anagram_Match.WordValue, Anagram_Match.WordLength From Anagram_Match ORDER BY Anagram_Match.Word;"
         End If
         If Krb_WordValue.Checked Then
            SQLstmt = "SELECT Anagram_Match.Word, Anagram_Match.WordValue, Anagram_Match.WordLength From Anagram_Match ORDER BY Anagram_Match.WordValue DESC;"
         End If
         ReportSQLStmt = SQLstmt
         If DataBaseConnector.State = ConnectionState.Closed Then
            DataBaseConnector.Open()
         End If
         cmd1 = New OleDb.OleDbCommand(SQLstmt, DataBaseConnector)
         rdr3 = cmd1.ExecuteReader()
         KLabel_FeedBack.Text = ""
         ProgressBar.Minimum = 0
         ProgressBar.Maximum = 267751
         ProgressBar.Value = 0
         KDGV_Matches.Rows.Clear()
         Try
            ' Same five-per-row fill and RowIndex*5+i count as the pattern search, ended through
            ' the Else branch when Read fails.
            Do
               ProgressBar.Visible = True
               RowIndex = KDGV_Matches.Rows.Add
               For i = 0 To 4
                  If rdr3.Read Then
                     KDGV_Matches.Rows(RowIndex).Cells(i).Value = rdr3("Word") & "-" & rdr3("WordValue")
                     ProgressBar.Value += 1
                     If ProgressBar.Value > (ProgressBar.Maximum - 1) Then
                        ProgressBar.Value = 0
                     End If
                  Else
                     ProgressBar.Visible = False
                     KLabel_FeedBack.Text = (RowIndex * 5 + i) & " word(s) found!"
                     Cursor.Current = Cursors.Default
                     rdr3.Close()
                     Exit Sub
                  End If
               Next
            Loop While rdr3.HasRows
         Catch ex As Exception
            ' Read errors close the reader, restore the cursor and hide the bar before leaving.
            rdr3.Close()
            MsgBox(ex.Message)
            Cursor.Current = Cursors.Default
            ProgressBar.Visible = False
            Exit Sub
         End Try
         rdr3.Close()

         ProgressBar.Visible = False
         Cursor.Current = Cursors.Default
      Catch ex As Exception
         Cursor.Current = Cursors.Default
         MsgBox(ex.Message)
         ProgressBar.Visible = False
      End Try

   End Sub
   Private Sub KTxt_SearchFor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KTxt_SearchFor.KeyPress
      Try
      Catch ex As Exception
         Cursor.Current = Cursors.Default
         MsgBox(ex.Message)
      End Try
   End Sub
   Private Sub KTxt_SearchFor_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles KTxt_SearchFor.LostFocus
      Try
         ' Keeps the box in trimmed upper case as soon as the user leaves it.
         KTxt_SearchFor.Text = UCase(Trim(KTxt_SearchFor.Text))
      Catch ex As Exception
         Cursor.Current = Cursors.Default
         MsgBox(ex.Message)
      End Try
   End Sub
   Private Sub KryptonLinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonLinkLabel1.LinkClicked
      Try
         Cursor.Current = Cursors.WaitCursor
         ' Opens the link with the system's default handler; a failure is reported and also closes
         ' an open database connection.
         Process.Start("http://www.renlatixlabs.example")
      Catch ex As Exception
         Cursor.Current = Cursors.Default
         MsgBox(ex.Message)
         If DataBaseConnector.State = ConnectionState.Open Then DataBaseConnector.Close()
      End Try
   End Sub
   Private Sub KCbo_WordValue_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles KCbo_WordValue.LostFocus
      Try
         ' Resetting the value to "ALL" also resets its condition to "Equal", matching the
         ' defaults set by Load and Clear.
         If KCbo_WordValue.Text = "ALL" Then
            Kcbo_WordValueCondition.Text = "Equal"
         End If
      Catch ex As Exception
         Cursor.Current = Cursors.Default
         MsgBox(ex.Message)
      End Try
   End Sub
   Private Sub KCbo_LengthValue_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles KCbo_LengthValue.LostFocus
      Try
         ' Same reset for the length filter pair.
         If KCbo_LengthValue.Text = "ALL" Then
            Kcbo_WordLengthCondition.Text = "Equal"
         End If
      Catch ex As Exception
         Cursor.Current = Cursors.Default
         MsgBox(ex.Message)
      End Try
   End Sub
   Private Sub KBtn_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KBtn_Help.Click
      Try
         FrmHelp.ShowDialog()
      Catch ex As Exception
         Cursor.Current = Cursors.Default
         MsgBox(ex.Message)
      End Try
   End Sub
   Private Sub KBtn_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KBtn_Print.Click
      Try
         ' The feedback label is filled only when a search finishes reading, and Load, Clear and
         ' each new search empty it, so Print works only after a search has completed.
         If Trim(KTxt_SearchFor.Text) = "" Or KLabel_FeedBack.Text = "" Then
            MsgBox("Nothing to print!", MsgBoxStyle.Critical, "Print error")
            Exit Sub
         Else
            Cursor.Current = Cursors.WaitCursor
            'Display Show Search Results
            FrmDisplayReport.ShowDialog()
            Cursor.Current = Cursors.Default
         End If
      Catch ex As Exception
         Cursor.Current = Cursors.Default
         MsgBox(ex.Message)
      End Try
   End Sub
   Private Sub KRb_Exact_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KRb_Exact.CheckedChanged
      Try
         If KRb_Exact.Checked Then
            ' The pattern modes use the value and length filters, so they re-enable the group that
            ' the anagram modes disable.
            GroupBox_Filter.Enabled = True
         End If
      Catch ex As Exception
         Cursor.Current = Cursors.Default
         MsgBox(ex.Message)
      End Try
   End Sub
   Private Sub Kbr_BeginsWith_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kbr_BeginsWith.CheckedChanged
      Try
         If Kbr_BeginsWith.Checked Then
            GroupBox_Filter.Enabled = True
         End If
      Catch ex As Exception
         Cursor.Current = Cursors.Default
         MsgBox(ex.Message)
      End Try
   End Sub
   Private Sub Krb_EndsWith_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Krb_EndsWith.CheckedChanged
      Try
         If Krb_EndsWith.Checked Then
            GroupBox_Filter.Enabled = True
         End If
      Catch ex As Exception
         Cursor.Current = Cursors.Default
         MsgBox(ex.Message)
      End Try
   End Sub
   Private Sub Kbr_Contains_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kbr_Contains.CheckedChanged
      Try
         If Kbr_Contains.Checked Then
            GroupBox_Filter.Enabled = True
         End If
      Catch ex As Exception
         Cursor.Current = Cursors.Default
         MsgBox(ex.Message)
      End Try
   End Sub
   Private Sub krb_Anagram_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krb_Anagram.CheckedChanged
      Try
         If krb_Anagram.Checked Then
            ' Anagram2 ignores the filters, so they are reset to "ALL"/"Equal" and locked while
            ' this mode is selected.
            KCbo_LengthValue.Text = "ALL"
            KCbo_WordValue.Text = "ALL"
            Kcbo_WordLengthCondition.Text = "Equal"
            Kcbo_WordValueCondition.Text = "Equal"
            GroupBox_Filter.Enabled = False
         End If
      Catch ex As Exception
         Cursor.Current = Cursors.Default
         MsgBox(ex.Message)
      End Try
   End Sub
   Private Sub Krb_AnagramPlus_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Krb_AnagramPlus.CheckedChanged
      Try
         If Krb_AnagramPlus.Checked Then
            ' Same filter reset and lock for the anagram-plus mode.
            KCbo_LengthValue.Text = "ALL"
            KCbo_WordValue.Text = "ALL"
            Kcbo_WordLengthCondition.Text = "Equal"
            Kcbo_WordValueCondition.Text = "Equal"
            GroupBox_Filter.Enabled = False
         End If
      Catch ex As Exception
         Cursor.Current = Cursors.Default
         MsgBox(ex.Message)
      End Try
   End Sub
End Class
