Imports Xunit
Imports Microsoft.Reporting.WinForms
Imports System.Reflection

''' <summary>Tests of the program's features, each through the main window as the program starts it.</summary>
Public Class ProgramTests
    ''' <summary>
    ''' The exact message box texts for a refused search, compared with what Desktop collects from
    ''' each closed message box.
    ''' </summary>
    Private Const LengthMessage As String = "Scrabble Word must contain at least 1 letter and not more than 15 letters!"
    Private Const AnagramMessage As String = "Search string for Anagram must not contain non-alphabetic characters!"

    <Fact>
    Public Sub StartShowsTheWindowWithItsDefaults()
        Desktop.Run(
            Sub(Screen)
                Dim Main As FrmStartup = Screen.Main
                Assert.StartsWith("SOWPODS (Scrabble) Dictionary   ", Main.Text)
                Assert.NotNull(Main.Icon)
                Assert.NotNull(Main.PictureBox.Image)
                Assert.Equal("&Search", Main.KBtn_Search.Text)
                Assert.Equal("", Main.KTxt_SearchFor.Text)
                Assert.True(Main.KRb_Exact.Checked)
                Assert.Equal("ALL", Main.KCbo_LengthValue.Text)
                Assert.Equal("ALL", Main.KCbo_WordValue.Text)
                Assert.Equal("Equal", Main.Kcbo_WordLengthCondition.Text)
                Assert.Equal("Equal", Main.Kcbo_WordValueCondition.Text)
                Assert.True(Main.Krb_Alphabetical.Checked)
                Assert.True(Main.Krb_SOWPODS.Checked)
                Assert.False(Main.ProgressBar.Visible)
                Assert.Empty(Screen.Grid())
                Assert.Empty(Screen.Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub SearchMatchesExactBeginsEndsAndContains()
        Desktop.Run(
            Sub(Screen)
                Dim Main As FrmStartup = Screen.Main
                ' Values are the tile sums BuildDictionary stores: Q 10 plus I 1 gives 11. The
                ' padded lower-case text is searched as QI and written back that way.
                Assert.Equal({"QI-11"}, Screen.Search(" qi "))
                Assert.Equal("QI", Main.KTxt_SearchFor.Text)
                Assert.Equal("1 word(s) found!", Main.KLabel_FeedBack.Text)
                ' PreferredWidth is the width the whole text needs, so a narrower label would hide
                ' part of the count.
                Assert.True(Main.KLabel_FeedBack.Width >= Main.KLabel_FeedBack.PreferredWidth, "The count is cut off.")
                ' In exact mode ? takes one letter: CAT and CUT, both 3+1+1=5; with * the longer
                ' CART, 3+1+1+1=6, matches too.
                Assert.Equal({"CAT-5", "CUT-5"}, Screen.Search("C?T"))
                Assert.Equal({"CART-6", "CAT-5", "CUT-5"}, Screen.Search("C*T"))
                Assert.Empty(Screen.Search("XYZ"))
                Assert.Equal("0 word(s) found!", Main.KLabel_FeedBack.Text)
                Main.Kbr_BeginsWith.Checked = True
                ' ZYZZYVA sums 10+4+10+10+4+4+1=43; the S adds 1 for 44.
                Assert.Equal({"ZYZZYVA-43", "ZYZZYVAS-44"}, Screen.Search("ZYZ"))
                Main.Krb_EndsWith.Checked = True
                Assert.Equal({"EA-2", "TEA-3"}, Screen.Search("EA"))
                Main.Kbr_Contains.Checked = True
                ' Contains finds AT anywhere but not TA, so TA, TAE and TEA are left out.
                Assert.Equal({"AT-2", "ATE-3", "CAT-5", "EAT-3"}, Screen.Search("AT"))
                ' Five words a row: 14 words fill two rows and four cells of the third.
                Assert.Equal(14, Screen.Search("T").Count)
                Assert.Equal("14 word(s) found!", Main.KLabel_FeedBack.Text)
                ' Sorted, the 14 run AT ATE CART CAT CUT, EAT ET ETA TA TAE, TE TEA TEAS TEE, so
                ' row 0 ends with CUT, TEE is cell 3 of row 2, and cell 4 stays empty.
                Assert.Equal("CUT-5", Main.KDGV_Matches.Rows(0).Cells(4).Value)
                Assert.Equal("TEE-3", Main.KDGV_Matches.Rows(2).Cells(3).Value)
                Assert.Null(Main.KDGV_Matches.Rows(2).Cells(4).Value)
            End Sub)
    End Sub

    <Fact>
    Public Sub FiltersLimitLengthAndValue()
        Desktop.Run(
            Sub(Screen)
                Dim Main As FrmStartup = Screen.Main
                Main.Kbr_Contains.Checked = True
                Main.KCbo_LengthValue.Text = "3"
                Main.Kcbo_WordLengthCondition.Text = "Less Than"
                ' With length 3, Less Than keeps the four two-letter T words, Greater Than the two
                ' of four letters, and Equal the eight of three: ATE CAT CUT EAT ETA TAE TEA TEE.
                Assert.Equal({"AT-2", "ET-2", "TA-2", "TE-2"}, Screen.Search("T"))
                Main.Kcbo_WordLengthCondition.Text = "Greater Than"
                Assert.Equal({"CART-6", "TEAS-4"}, Screen.Search("T"))
                Main.Kcbo_WordLengthCondition.Text = "Equal"
                Assert.Equal(8, Screen.Search("T").Count)
                ' ALL lets every length through, whatever the condition.
                Main.KCbo_LengthValue.Text = "ALL"
                Main.Kcbo_WordLengthCondition.Text = "Greater Than"
                Assert.Equal(14, Screen.Search("T").Count)
                ' Of the 14 T words only CAT and CUT sum to 5, only CART exceeds it with 6, and
                ' the other 11 stay below.
                Main.KCbo_WordValue.Text = "5"
                Main.Kcbo_WordValueCondition.Text = "Equal"
                Assert.Equal({"CAT-5", "CUT-5"}, Screen.Search("T"))
                Main.Kcbo_WordValueCondition.Text = "Greater Than"
                Assert.Equal({"CART-6"}, Screen.Search("T"))
                Main.Kcbo_WordValueCondition.Text = "Less Than"
                Assert.Equal(11, Screen.Search("T").Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub WordValueOrderPutsTheHighestFirst()
        Desktop.Run(
            Sub(Screen)
                Dim Main As FrmStartup = Screen.Main
                Main.Krb_WordValue.Checked = True
                Main.Kbr_Contains.Checked = True
                ' Contains A finds 14 words, ZYZZYVAS 44 and ZYZZYVA 43 ahead of CART 6.
                Dim Found As List(Of String) = Screen.Search("A")
                Assert.Equal({"ZYZZYVAS-44", "ZYZZYVA-43", "CART-6"}, Found.Take(3))
                ' OrderByDescending is stable, so this only demands that values never rise along
                ' the list; words of equal value may stand in any order.
                Assert.Equal(Found.OrderByDescending(Function(w) CInt(w.Split("-"c)(1))), Found)
                ' The anagram modes read their matches back in the same order.
                Main.Krb_AnagramPlus.Checked = True
                Found = Screen.Search("TEA")
                Assert.Equal(11, Found.Count)
                Assert.Equal(Found.OrderByDescending(Function(w) CInt(w.Split("-"c)(1))), Found)
            End Sub)
    End Sub

    <Fact>
    Public Sub AnagramFindsWordsOfTheSameLetters()
        Desktop.Run(
            Sub(Screen)
                Screen.Main.krb_Anagram.Checked = True
                ' Lower-case input is taken; only words with exactly T, E and A once each match,
                ' so TEE and TEAS are out.
                Assert.Equal({"ATE-3", "EAT-3", "ETA-3", "TAE-3", "TEA-3"}, Screen.Search("tea"))
                Assert.Equal("5 word(s) found!", Screen.Main.KLabel_FeedBack.Text)
                ' The table is emptied before each anagram search.
                Assert.Equal({"ET-2", "TE-2"}, Screen.Search("ET"))
            End Sub)
    End Sub

    <Fact>
    Public Sub AnagramPlusUsesEachLetterOnce()
        Desktop.Run(
            Sub(Screen)
                Screen.Main.Krb_AnagramPlus.Checked = True
                ' Anagram+ keeps every word built from a subset of the letters, each used no more
                ' often than given: TEE needs two Es and TEAS an S, so both fall out.
                Assert.Equal({"AE-2", "AT-2", "ATE-3", "EA-2", "EAT-3", "ET-2", "ETA-3", "TA-2", "TAE-3", "TE-2", "TEA-3"}, Screen.Search("TEA"))
                Assert.Equal("11 word(s) found!", Screen.Main.KLabel_FeedBack.Text)
                ' With two Es and no A, TEE matches itself, ET and TE, and drops every word with
                ' an A.
                Assert.Equal({"ET-2", "TE-2", "TEE-3"}, Screen.Search("TEE"))
            End Sub)
    End Sub

    <Fact>
    Public Sub InputChecksRefuseTheSearch()
        Desktop.Run(
            Sub(Screen)
                Dim Main As FrmStartup = Screen.Main
                ' This search first fills the grid and the feedback label, so the empty results
                ' and blank label below show that a refused search clears both.
                Screen.Search("QI")
                Assert.Empty(Screen.Search("   "))
                ' Blank input trims to no letters and A to P is sixteen, one too many; each
                ' refusal shows LengthMessage once.
                Assert.Empty(Screen.Search("ABCDEFGHIJKLMNOP"))
                Assert.Equal("", Main.KLabel_FeedBack.Text)
                Assert.Equal({LengthMessage, LengthMessage}, Screen.Messages)
                ' Fifteen letters are taken, and wildcards outside the anagram modes.
                Screen.Search("ABCDEFGHIJKLMNO")
                Assert.Equal("0 word(s) found!", Main.KLabel_FeedBack.Text)
                Screen.Messages.Clear()
                Main.krb_Anagram.Checked = True
                ' In the anagram modes a digit or a wildcard is refused with AnagramMessage.
                Assert.Empty(Screen.Search("TE1"))
                Main.Krb_AnagramPlus.Checked = True
                Assert.Empty(Screen.Search("T?A"))
                Assert.Equal({AnagramMessage, AnagramMessage}, Screen.Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub ClearRestoresTheDefaults()
        Desktop.Run(
            Sub(Screen)
                Dim Main As FrmStartup = Screen.Main
                Main.Kbr_Contains.Checked = True
                Main.Krb_WordValue.Checked = True
                Main.KCbo_LengthValue.Text = "2"
                Main.Kcbo_WordValueCondition.Text = "Less Than"
                Screen.Search("T")
                ' Every setting was moved from its default before this, so each assertion below
                ' sees a value Clear had to reset.
                Main.KBtn_Clear.PerformClick()
                Assert.Empty(Screen.Grid())
                Assert.Equal("", Main.KTxt_SearchFor.Text)
                Assert.Equal("", Main.KLabel_FeedBack.Text)
                Assert.True(Main.KRb_Exact.Checked)
                Assert.True(Main.Krb_Alphabetical.Checked)
                Assert.Equal("ALL", Main.KCbo_LengthValue.Text)
                Assert.Equal("Equal", Main.Kcbo_WordValueCondition.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub PrintShowsTheLastSearch()
        Desktop.Run(
            Sub(Screen)
                Dim Main As FrmStartup = Screen.Main
                Dim Shown As ReportViewer = Nothing
                Dim Words As New List(Of String)
                ' The viewer is read inside the tick, before CloseDialogs closes the report form;
                ' Shown stays Nothing if no report opens.
                Screen.OnDialog = Sub(Dialog)
                                      Shown = CType(Dialog, FrmDisplayReport).ReportViewer1
                                      Words = (From Row As DataGridViewRow In Shown.RowsShown.Rows Select CStr(Row.Cells("Word").Value)).ToList()
                                  End Sub
                Main.KBtn_Print.PerformClick()
                Assert.Equal({"Nothing to print!"}, Screen.Messages)
                Assert.Null(Shown)

                Main.Kbr_BeginsWith.Checked = True
                Screen.Search("ZYZ")
                Main.KBtn_Print.PerformClick()
                ' The report's Word column holds the bare words, without the value suffix the grid
                ' shows.
                Assert.Equal({"ZYZZYVA", "ZYZZYVAS"}, Words)
                ' Both filters show Equal ALL, their defaults, since this test never changed them.
                Assert.Equal({"Search For: ZYZ", "Word/Letter Match: Begins with", "Sort Order: Alphabetical", "Word List: SOWPODS",
                              "Word length filter: Equal ALL", "Word Value filter: Equal ALL", "2 word(s) found!"},
                             Shown.ParametersShown.Text.Split({Environment.NewLine}, StringSplitOptions.None))

                Main.krb_Anagram.Checked = True
                Screen.Search("TEA")
                Main.KBtn_Print.PerformClick()
                Assert.Equal({"ATE", "EAT", "ETA", "TAE", "TEA"}, Words)
                ' Only the first Print, on the empty grid, gave a message box; each later one
                ' opened the report instead.
                Assert.Single(Screen.Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub HelpShowsTheHelpFile()
        Desktop.Run(
            Sub(Screen)
                Dim Text As String = Nothing
                Dim Help As FrmHelp = Nothing
                ' Close is clicked inside the tick, so the form is already hidden when
                ' CloseDialogs calls Close on it.
                Screen.OnDialog = Sub(Dialog)
                                      Help = CType(Dialog, FrmHelp)
                                      Text = Help.KRichTextBox_Help.Text
                                      Help.KBtn_Close.PerformClick()
                                      Assert.False(Help.Visible)
                                  End Sub
                Screen.Main.KBtn_Help.PerformClick()
                Assert.Contains("Anagram+", Text)
                Assert.Contains("not more than 15 letters", Text)
                Assert.Empty(Screen.Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub LinkShowsTheFailureAndClosesTheDatabase()
        Desktop.Run(
            Sub(Screen)
                Screen.Search("QI")
                Dim Link As LinkLabel = Screen.Main.KryptonLinkLabel1
                ' OnLinkClicked is protected, so reflection raises it as a click on the first link
                ' would.
                GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).
                    Invoke(Link, {New LinkLabelLinkClickedEventArgs(Link.Links(0))})
                ' Mono 6.8 hands no web address on: the failure is shown, and the shared connection
                ' is closed, to be opened again by the next search.
                Assert.Equal({"Cannot find the specified file"}, Screen.Messages)
                Assert.Equal(ConnectionState.Closed, DataBaseConnector.State)
                Assert.Equal({"QI-11"}, Screen.Search("QI"))
            End Sub)
    End Sub

    <Fact>
    Public Sub TheProgramStartsWithItsVersionAndExitEndsIt()
        Dim Version As String = GetType(FrmStartup).Assembly.GetCustomAttribute(Of AssemblyInformationalVersionAttribute)().InformationalVersion
        ' The program runs as its own mono process, outside Desktop, so its real start-up and exit
        ' are seen.
        Using Program As Process = Process.Start(New ProcessStartInfo("mono", """" & GetType(FrmStartup).Assembly.Location & """") With {.UseShellExecute = False})
            Try
                ' The whole title must match: name, three spaces and the version, each dot escaped
                ' for the pattern. Xdotool gives an empty string when nothing is printed, which
                ' fails this check.
                Assert.NotEqual("", Xdotool("search", "--sync", "--name", "^SOWPODS \(Scrabble\) Dictionary   " & Version.Replace(".", "\.") & "$"))
                ' The inner search gives the id of the window named &Exit; the click lands 5
                ' pixels in from its corner.
                Xdotool("mousemove", "--window", Xdotool("search", "--sync", "--name", "^&Exit$"), "5", "5", "click", "1")
                Assert.True(Program.WaitForExit(30000), "Exit did not end the program.")
                Assert.Equal(0, Program.ExitCode)
            Finally
                ' A program still running after a failed step is killed, so no window outlives the
                ' test.
                If Not Program.HasExited Then Program.Kill()
            End Try
        End Using
    End Sub

    ''' <summary>Runs xdotool, for a minute at the most, and gives the first line it printed.</summary>
    Private Shared Function Xdotool(ByVal ParamArray args() As String) As String
        ' timeout ends xdotool after 60 seconds, so a --sync search for a window that never
        ' appears fails the test instead of hanging it. The quotes keep arguments with spaces
        ' whole.
        Dim Start As New ProcessStartInfo("timeout", "60 xdotool " & String.Join(" ", args.Select(Function(a) """" & a & """"))) With
            {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using Tool As Process = Process.Start(Start)
            Dim Output As String = Tool.StandardOutput.ReadToEnd()
            Tool.WaitForExit()
            ' For a search the first line is the first matching window's id; with no output it is
            ' an empty string.
            Return Output.Split({vbLf}, StringSplitOptions.None)(0).Trim()
        End Using
    End Function

    <Fact>
    Public Sub ModesSwitchTheFilters()
        Desktop.Run(
            Sub(Screen)
                Dim Main As FrmStartup = Screen.Main
                ' Eight rounds, each anagram mode against each other mode; the filters are moved
                ' from their defaults before every switch, so each round tests the reset anew.
                For Each Anagram As RadioButton In {Main.krb_Anagram, Main.Krb_AnagramPlus}
                    For Each Other As RadioButton In {Main.KRb_Exact, Main.Kbr_BeginsWith, Main.Krb_EndsWith, Main.Kbr_Contains}
                        Main.KCbo_LengthValue.Text = "5"
                        Main.Kcbo_WordLengthCondition.Text = "Less Than"
                        Main.KCbo_WordValue.Text = "10"
                        Main.Kcbo_WordValueCondition.Text = "Greater Than"
                        ' Selecting an anagram mode disables the filter group and puts all four
                        ' boxes back to ALL and Equal.
                        Anagram.Checked = True
                        Assert.False(Main.GroupBox_Filter.Enabled)
                        Assert.Equal({"ALL", "Equal", "ALL", "Equal"}, {Main.KCbo_LengthValue.Text, Main.Kcbo_WordLengthCondition.Text,
                                                                        Main.KCbo_WordValue.Text, Main.Kcbo_WordValueCondition.Text})
                        Other.Checked = True
                        Assert.True(Main.GroupBox_Filter.Enabled)
                    Next
                Next

                ' Leaving the search box upper-cases and trims it; leaving a value box at ALL resets its condition.
                Main.KTxt_SearchFor.Text = " tea "
                Main.Kcbo_WordValueCondition.Text = "Less Than"
                Main.Kcbo_WordLengthCondition.Text = "Less Than"
                ' Focusing each control in turn makes the one before lose focus. Both value boxes
                ' stand at ALL, reset by the last anagram switch, so leaving them puts the Less
                ' Than conditions back to Equal; the button comes last so the length box is left
                ' too.
                For Each Box As Control In {Main.KTxt_SearchFor, Main.KCbo_WordValue, Main.KCbo_LengthValue, Main.KBtn_Search}
                    Box.Focus()
                Next
                Assert.Equal("TEA", Main.KTxt_SearchFor.Text)
                Assert.Equal("Equal", Main.Kcbo_WordValueCondition.Text)
                Assert.Equal("Equal", Main.Kcbo_WordLengthCondition.Text)
            End Sub)
    End Sub
End Class
