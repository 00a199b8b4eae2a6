''' <summary>
''' Help window: on load it reads help.rtf from the application's startup folder into the rich text
''' box as RTF, and its close button closes the form; errors in either step appear in a message box.
''' </summary>
Public Class FrmHelp

    Private Sub FormHelp_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            ' Location path for the help file
            Dim HelpFileLocation As String = Application.StartupPath & "\help.rtf"

            KRichTextBox_Help.LoadFile(HelpFileLocation, RichTextBoxStreamType.RichText)

        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub KBtn_Close_Click(sender As Object, e As EventArgs) Handles KBtn_Close.Click

        Try
            Me.Close()
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MsgBox(ex.Message)
        End Try

    End Sub

End Class
