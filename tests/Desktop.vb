Imports System.Reflection
Imports System.Threading

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test on a thread of its own, so that the program's default form instances (My.Forms)
''' start anew, over a small dictionary database built by BuildDictionary; closes each message box
''' and dialog that the test opens, keeping the message boxes' text.
''' </summary>
Friend Class Desktop
    ''' <summary>
    ''' A folder for each test process, named by a fresh GUID, so overlapping or earlier runs never
    ''' share its database or settings.
    ''' </summary>
    Public Shared ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "sowpods-tests-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>Runs on each dialog that opens, before the dialog is closed.</summary>
    Public OnDialog As Action(Of Form)

    ''' <summary>
    ''' Runs once, before the first test touches Desktop. Mono takes the application data folder
    ''' from XDG_CONFIG_HOME, so whatever the program stores there lands in this folder.
    ''' </summary>
    Shared Sub New()
        IO.Directory.CreateDirectory(Folder)
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Folder)
        Dim WordList As String = IO.Path.Combine(Folder, "words.txt")
        IO.File.WriteAllLines(WordList, {"AE", "AT", "ATE", "CART", "CAT", "CUT", "EA", "EAT", "ET", "ETA", "QI",
                                         "TA", "TAE", "TE", "TEA", "TEAS", "TEE", "ZYZZYVA", "ZYZZYVAS"})
        ' The file is SQLite despite the .accdb name: the OleDb stub opens the named file with
        ' SQLite and fails if it is missing, so this build comes before any search.
        BuildDictionary.Build(WordList, IO.Path.Combine(Folder, "SOWPODS-Dictionary.accdb"))
    End Sub

    Public Shared Sub Run(ByVal test As Action(Of Desktop))
        Dim Failure As Exception = Nothing
        Dim Worker As New Thread(
            Sub()
                Dim Screen As New Desktop()
                ' A Windows Forms timer ticks on the thread that made it and only while a message
                ' loop pumps, which during a test is while a modal dialog or message box waits;
                ' each tick then closes it.
                Dim Closer As New Windows.Forms.Timer With {.Interval = 100}
                AddHandler Closer.Tick, AddressOf Screen.CloseDialogs
                Closer.Start()
                Try
                    test(Screen)
                Catch ex As Exception
                    ' The exception is kept here and rethrown by Run on the calling thread, where
                    ' xUnit can see it.
                    Failure = ex
                Finally
                    Closer.Dispose()
                    ' ToList copies OpenForms first, since disposing a form removes it from that
                    ' collection.
                    For Each Open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        Open.Dispose()
                    Next
                End Try
            End Sub)
        Worker.SetApartmentState(ApartmentState.STA)
        Worker.Start()
        ' A dialog that no tick closes fails the test after two minutes instead of hanging the
        ' run.
        Xunit.Assert.True(Worker.Join(TimeSpan.FromMinutes(2)), "The test did not end.")
        If Failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(Failure).Throw()
    End Sub

    Private Sub CloseDialogs(ByVal sender As Object, ByVal e As EventArgs)
        For Each Open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            ' Only visible modal forms count as dialogs, so the main window stays open. A form
            ' with a private msgbox_text field is taken as a message box and its text kept; any
            ' other dialog goes to OnDialog before closing.
            If Not Open.Visible OrElse Not Open.Modal Then Continue For
            Dim MessageText As FieldInfo = Open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If MessageText IsNot Nothing Then
                Messages.Add(CStr(MessageText.GetValue(Open)))
            ElseIf OnDialog IsNot Nothing Then
                OnDialog(Open)
            End If
            Open.Close()
        Next
    End Sub

    ''' <summary>The main window, as the program starts it.</summary>
    Public ReadOnly Property Main() As FrmStartup
        Get
            Dim Window As FrmStartup = Global.SOWPODS_Scrabble_Dictionary.My.MyProject.Forms.FrmStartup
            If Not Window.Visible Then Window.Show()
            Return Window
        End Get
    End Property

    Public Function Search(ByVal text As String) As List(Of String)
        Main.KTxt_SearchFor.Text = text
        Main.KBtn_Search.PerformClick()
        Return Grid()
    End Function

    ''' <summary>The grid's filled cells, row by row.</summary>
    Public Function Grid() As List(Of String)
        Dim Cells As New List(Of String)
        ' Empty cells are skipped, so the result is one flat list of words in reading order.
        For Each Row As DataGridViewRow In Main.KDGV_Matches.Rows
            For Each Cell As DataGridViewCell In Row.Cells
                If Cell.Value IsNot Nothing Then Cells.Add(CStr(Cell.Value))
            Next
        Next
        Return Cells
    End Function
End Class
