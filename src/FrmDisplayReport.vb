' Fills the report's dataset table by running the shared SQL text ReportSQLStmt over the shared
' connection DataBaseConnector. It then turns the current state of the startup form's search
' controls into seven caption parameters for the report viewer and refreshes it. All of this runs
' on form load, so the query text and the startup form's controls must already describe the search
' being reported. A failure resets the cursor and shows the exception message instead of
' propagating.
Imports System.Data.OleDb

Public Class FrmDisplayReport
    Private Sub FrmDisplayReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' An upper bound of 6 gives seven slots, indices 0 to 6, one for each named parameter set
        ' below.
        Dim SearchOptionsReportParameter(6) As Microsoft.Reporting.WinForms.ReportParameter
        Dim cmd As OleDbCommand
        Dim adp As OleDbDataAdapter

        Try

            Cursor.Current = Cursors.WaitCursor

            cmd = New OleDbCommand(ReportSQLStmt, DataBaseConnector)

            ' The connection is shared and may already be open from an earlier query, so it is
            ' opened only when closed, and it is not closed here.
            If DataBaseConnector.State = ConnectionState.Closed Then DataBaseConnector.Open()

            adp = New OleDbDataAdapter(cmd)

            ' Ensure the table is empty
            Me.SOWPODS_DictionaryDataSet.SOWPODS2.Clear()
            ' Fill adds rows to whatever the table already holds, which is why it is cleared
            ' first; otherwise a second report would repeat earlier results.
            adp.Fill(SOWPODS_DictionaryDataSet.SOWPODS2)

            ' Each value is a finished caption with its label prefix, e.g. searching for CAT gives
            ' "Search For: CAT"; the True argument is the parameter's visible flag.
            SearchOptionsReportParameter(0) = New Microsoft.Reporting.WinForms.ReportParameter("SearchFor", "Search For: " & _
                                                                              FrmStartup.KTxt_SearchFor.Text, True)
            ' The match mode caption comes from the first checked radio button, tested in this
            ' order.
            If FrmStartup.KRb_Exact.Checked Then
                SearchOptionsReportParameter(1) = New Microsoft.Reporting.WinForms.ReportParameter("WordLetterMatch", "Word/Letter Match: Exact word match", True)
            ElseIf FrmStartup.Kbr_BeginsWith.Checked Then
                SearchOptionsReportParameter(1) = New Microsoft.Reporting.WinForms.ReportParameter("WordLetterMatch", "Word/Letter Match: Begins with", True)
            ElseIf FrmStartup.Krb_EndsWith.Checked Then
                SearchOptionsReportParameter(1) = New Microsoft.Reporting.WinForms.ReportParameter("WordLetterMatch", "Word/Letter Match: Ends with", True)
            ElseIf FrmStartup.Kbr_Contains.Checked Then
                SearchOptionsReportParameter(1) = New Microsoft.Reporting.WinForms.ReportParameter("WordLetterMatch", "Word/Letter Match: Contains", True)
            ElseIf FrmStartup.krb_Anagram.Checked Then
                SearchOptionsReportParameter(1) = New Microsoft.Reporting.WinForms.ReportParameter("WordLetterMatch", "Word/Letter Match: Anagram", True)
            ElseIf FrmStartup.Krb_AnagramPlus.Checked Then
                SearchOptionsReportParameter(1) = New Microsoft.Reporting.WinForms.ReportParameter("WordLetterMatch", "Word/Letter Match: Anagram+", True)
            End If

            If FrmStartup.Krb_Alphabetical.Checked Then
                SearchOptionsReportParameter(2) = New Microsoft.Reporting.WinForms.ReportParameter("SortOrder", "Sort Order: Alphabetical", True)
            ElseIf FrmStartup.Krb_WordValue.Checked Then
                SearchOptionsReportParameter(2) = New Microsoft.Reporting.WinForms.ReportParameter("SortOrder", "Sort Order: Word Value", True)
            End If

            If FrmStartup.Krb_SOWPODS.Checked Then
                SearchOptionsReportParameter(3) = New Microsoft.Reporting.WinForms.ReportParameter("WordList", "Word List: SOWPODS", True)
            ElseIf FrmStartup.Krb_OSPD4.Checked Then
                SearchOptionsReportParameter(3) = New Microsoft.Reporting.WinForms.ReportParameter("WordList", "Word List: OSPD4", True)
            End If

            ' The condition and value combo texts are joined with a single space, so a condition
            ' text "<" and length "5" give "Word length filter: < 5".
            SearchOptionsReportParameter(4) = New Microsoft.Reporting.WinForms.ReportParameter("WordLengthFilter", _
                                                    "Word length filter: " & FrmStartup.Kcbo_WordLengthCondition.Text & " " & _
                                                    FrmStartup.KCbo_LengthValue.Text, True)

            SearchOptionsReportParameter(5) = New Microsoft.Reporting.WinForms.ReportParameter("WordValueFilter", _
                                                    "Word Value filter: " & FrmStartup.Kcbo_WordValueCondition.Text & " " & _
                                                    FrmStartup.KCbo_WordValue.Text, True)

            ' WordsFound reuses the startup form's feedback label text as is, with no prefix.
            SearchOptionsReportParameter(6) = New Microsoft.Reporting.WinForms.ReportParameter("WordsFound", _
                                                    FrmStartup.KLabel_FeedBack.Text, True)

            ' Parameters are applied before the refresh so the rendered report shows them.
            Me.ReportViewer1.LocalReport.SetParameters(SearchOptionsReportParameter)

            Me.ReportViewer1.RefreshReport()

            Cursor.Current = Cursors.Default

        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MsgBox(ex.Message)
        End Try

        Me.ReportViewer1.RefreshReport()

    End Sub

End Class
