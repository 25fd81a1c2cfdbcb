''' <summary>
''' The jobs of MultiProgramm, run through its own handlers. Each run keeps its settings in a new
''' folder (Mono writes user.config below XDG_DATA_HOME), so runs share none with each other or
''' with the user.
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' Set once, when the class is first used, so the variable is in place before any test here
    ''' reads My.Settings; all tests and every Scripts instance share this folder.
    ''' </summary>
    Private Shared ReadOnly Folder As String = NewFolder()

    Private Shared Function NewFolder() As String
        ' A random name under the temp folder keeps one run's user.config apart from the next; the
        ' variable is set for the whole process.
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Directory.CreateDirectory(path)
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", path)
        Return path
    End Function

    <Fact>
    Public Sub Start_OpensTheMainWindowWithSixGroupsAndTheTrayIcon()
        ' Calling the non-public OnCreateMainForm and then reading MainForm gives the form that
        ' the application itself would show at startup, without starting a message loop through
        ' Run.
        Dim app = New My.MyApplication()
        GetType(My.MyApplication).GetMethod("OnCreateMainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(app, Nothing)
        Dim main = CType(GetType(My.MyApplication).GetProperty("MainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(app), MultiProgramm)
        main.Show()
        Assert.Equal("MultiProgramm - Next Generation", main.Text)
        Assert.NotNull(main.Icon)
        Assert.NotNull(main.NotifyIcon1.Icon)
        Assert.True(main.NotifyIcon1.Visible)
        Assert.Same(main.ContextMenuStrip1, main.NotifyIcon1.ContextMenuStrip)
        Assert.Equal(13, main.ContextMenuStrip1.Items.Count)
        ' Controls holds only the form's direct children, so buttons placed inside a container
        ' would not be counted here.
        Assert.Equal(6, main.Controls.OfType(Of Button)().Count(Function(b) b.Text = "Kategorie öffnen"))
        Assert.Equal(6, main.Controls.OfType(Of Button)().Count(Function(b) b.Text = "Kategorie starten"))
        main.Dispose()
    End Sub

    <Fact>
    Public Sub NameGroup_NamesAreBackAfterARestartAndInTheTrayItems()
        Dim main = New MultiProgramm()
        main.Show()
        Dim names = {main.TextBox2, main.TextBox4, main.TextBox6, main.TextBox8, main.TextBox10, main.TextBox12}
        ' Each name box saves its text on change, so the names reach user.config without an
        ' explicit save.
        For group = 1 To 6
            names(group - 1).Text = "Gruppe " & group
        Next
        main.Dispose()
        ' Single fails unless exactly one user.config exists below the test folder, which shows
        ' that the settings were written there and not in the user's own profile.
        Assert.Contains("Gruppe 6", File.ReadAllText(Directory.GetFiles(Folder, "user.config", SearchOption.AllDirectories).Single()))

        ' Reload drops the values held in memory, so the second form can only get its names back
        ' from the file on disk.
        My.Settings.Reload()
        main = New MultiProgramm()
        main.Show()
        ' The tick handler is invoked directly instead of waiting for the timer; the tray item
        ' texts are checked only after it has run.
        GetType(MultiProgramm).GetMethod("Timer1_Tick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main, {main.Timer1, EventArgs.Empty})
        names = {main.TextBox2, main.TextBox4, main.TextBox6, main.TextBox8, main.TextBox10, main.TextBox12}
        Dim trayItems = {main.Kategorie1StartenToolStripMenuItem, main.Kategorie2StartenToolStripMenuItem, main.Kategorie3StartenToolStripMenuItem,
                         main.Kategorie4StartenToolStripMenuItem, main.Kategorie5StartenToolStripMenuItem, main.Kategorie6StartenToolStripMenuItem}
        For group = 1 To 6
            Assert.Equal("Gruppe " & group, names(group - 1).Text)
            Assert.Equal("Gruppe " & group, trayItems(group - 1).Text)
        Next
        main.Dispose()
    End Sub

    <Fact>
    Public Sub EditGroup_TheSettingsItemShowsTheGroupsFormAndKeepsItsEntry()
        Dim main = New MultiProgramm()
        Dim settingsItems = {main.Kategorie1EinstellungToolStripMenuItem, main.Kategorie2EinstellungToolStripMenuItem, main.Kategorie3EinstellungToolStripMenuItem,
                             main.Kategorie4EinstellungToolStripMenuItem, main.Kategorie5EinstellungToolStripMenuItem, main.Kategorie6EinstellungToolStripMenuItem}
        For group = 1 To 6
            settingsItems(group - 1).PerformClick()
            ' The clicked item is expected to show the group's default My.Forms instance, which is
            ' the one this helper returns.
            Dim form = Kategorie(group)
            Assert.True(form.Visible)
            Assert.Equal("Kategorie " & group, form.Text)
            Boxes(form)(0).Text = "Eintrag " & group
            ' Closing a form that was shown without a dialog disposes it, so My.Forms builds a new
            ' instance on the next access, and its Load fills the boxes from the settings; this is
            ' what the second loop relies on.
            form.Close()
        Next
        My.Settings.Reload()
        For group = 1 To 6
            settingsItems(group - 1).PerformClick()
            Assert.Equal("Eintrag " & group, Boxes(Kategorie(group))(0).Text)
            Kategorie(group).Close()
        Next
        main.Dispose()
    End Sub

    ''' <summary>
    ''' Each group's entries are typed into the form that its open button shows, kept over a
    ''' restart, then started from its start button and from its tray item. Box 2 stays empty.
    ''' </summary>
    <Fact>
    Public Sub StartGroup_StartsTheNonEmptyEntriesInOrderFromButtonAndTrayItem()
        Dim scripts = New Scripts()
        Dim main = New MultiProgramm()
        main.Show()
        Dim openButtons = {main.Button2, main.Button3, main.Button5, main.Button7, main.Button9, main.Button11}
        Dim startButtons = {main.Button1, main.Button4, main.Button6, main.Button8, main.Button10, main.Button12}
        Dim startItems = {main.Kategorie1StartenToolStripMenuItem, main.Kategorie2StartenToolStripMenuItem, main.Kategorie3StartenToolStripMenuItem,
                          main.Kategorie4StartenToolStripMenuItem, main.Kategorie5StartenToolStripMenuItem, main.Kategorie6StartenToolStripMenuItem}
        ' Every group gets the same six entries, with an empty second entry, so the expected start
        ' order is 1, 3, 4, 5, 6.
        Dim entries = {scripts.Make(1), "", scripts.Make(3), scripts.Make(4), scripts.Make(5), scripts.Make(6)}
        For group = 1 To 6
            openButtons(group - 1).PerformClick()
            Dim entryBoxes = Boxes(Kategorie(group))
            For entry = 1 To 6
                entryBoxes(entry - 1).Text = entries(entry - 1)
            Next
            Kategorie(group).Close()
        Next
        My.Settings.Reload()
        For group = 1 To 6
            startButtons(group - 1).PerformClick()
            ' Started waits for five log lines and then deletes the log, so the tray item's start
            ' below is counted from an empty log.
            Assert.Equal({1, 3, 4, 5, 6}, scripts.Started(5))
            ' Starting a group may load its form, but it must not show it.
            Assert.False(Kategorie(group).Visible)
            startItems(group - 1).PerformClick()
            Assert.Equal({1, 3, 4, 5, 6}, scripts.Started(5))
        Next
        main.Dispose()
    End Sub

    <Fact>
    Public Sub StartGroup_AnEntryThatCannotStartRaisesAndTheEntriesBelowItDoNotStart()
        Dim scripts = New Scripts()
        Dim main = New MultiProgramm()
        main.Show()
        main.Button3.PerformClick()
        My.Forms.Kategorie2.TextBox1.Text = scripts.Make(1)
        ' This path is never created, so the second entry cannot start.
        My.Forms.Kategorie2.TextBox3.Text = Path.Combine(Folder, "fehlt")
        My.Forms.Kategorie2.TextBox5.Text = scripts.Make(3)
        Assert.ThrowsAny(Of Exception)(Sub() main.Button4.PerformClick())
        ' The pause gives the first script time to write its line, and gives the third entry time
        ' to show up if it had wrongly been started after the exception.
        Thread.Sleep(1000)
        Assert.Equal({1}, scripts.Started(1))
        My.Forms.Kategorie2.Close()
        main.Dispose()
    End Sub

    <Fact>
    Public Sub Help_TheHilfeBoxItemShowsTheHelpWindow()
        Dim main = New MultiProgramm()
        main.HilfeBoxToolStripMenuItem.PerformClick()
        Assert.True(My.Forms.Help.Visible)
        Assert.Equal("Hilfe", My.Forms.Help.Text)
        Assert.Contains("Kategorie starten", My.Forms.Help.TextBox1.Text)
        My.Forms.Help.Close()
        main.Dispose()
    End Sub

    ''' <summary>
    ''' Each way to quit, in the program's own start on a thread of its own, with a Kategorie form
    ''' loaded and hidden as a start leaves it.
    ''' </summary>
    <Fact>
    Public Sub Quit_MenuTrayItemAndClosingTheWindowEndTheProgram()
        Dim quits As Action(Of MultiProgramm)() = {
            Sub(main) main.SchließenToolStripMenuItem.PerformClick(),
            Sub(main) main.ProgrammSchließenToolStripMenuItem.PerformClick(),
            Sub(main) main.Close()}
        For Each quit In quits
            Dim program = New Thread(
                Sub()
                    ' The timer belongs to this thread and ticks only once Run below has started
                    ' this thread's message loop; it stops itself first so that the quit runs only
                    ' once.
                    Dim timer = New System.Windows.Forms.Timer() With {.Interval = 500, .Enabled = True}
                    AddHandler timer.Tick, Sub()
                                               timer.Stop()
                                               ' Opening and then hiding group 3 leaves a loaded
                                               ' but invisible form, as a start does; the quit must
                                               ' still end Run.
                                               My.Forms.MultiProgramm.Kategorie3EinstellungToolStripMenuItem.PerformClick()
                                               My.Forms.Kategorie3.Visible = False
                                               quit(My.Forms.MultiProgramm)
                                           End Sub
                    Call New My.MyApplication().Run({})
                End Sub)
            program.Start()
            ' Join succeeds within 30 seconds only if Run returned, that is, only if the program
            ' really ended.
            Assert.True(program.Join(TimeSpan.FromSeconds(30)))
        Next
    End Sub

    <Fact>
    Public Sub TrayDoubleClick_SetsTheOpacityBackToFull()
        Dim main = New MultiProgramm()
        main.Show()
        main.Opacity = 0.5
        ' A left click with a count of 2 is passed straight to the handler, since a real
        ' double-click on the tray icon cannot be sent from a test.
        GetType(MultiProgramm).GetMethod("NotifyIcon1_MouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main, {main.NotifyIcon1, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)})
        Assert.Equal(1.0, main.Opacity)
        main.Dispose()
    End Sub

    Private Shared Function Kategorie(group As Integer) As Form
        ' Any value other than 1 to 5, including 0 or 7, yields group 6's form.
        Select Case group
            Case 1 : Return My.Forms.Kategorie1
            Case 2 : Return My.Forms.Kategorie2
            Case 3 : Return My.Forms.Kategorie3
            Case 4 : Return My.Forms.Kategorie4
            Case 5 : Return My.Forms.Kategorie5
            Case Else : Return My.Forms.Kategorie6
        End Select
    End Function

    ''' <summary>The six entry boxes of a Kategorie form, in start order.</summary>
    Private Shared Function Boxes(form As Form) As Control()
        Dim names = {"TextBox1", "TextBox3", "TextBox5", "TextBox7", "TextBox9", "TextBox11"}
        ' Controls(name) searches only the form's direct children, so each box must sit directly
        ' on the form.
        Return names.Select(Function(name) form.Controls(name)).ToArray()
    End Function

    ''' <summary>
    ''' Entries for a start: small scripts with their run bit, each of which appends its number and
    ''' its process id to one log.
    ''' </summary>
    Private Class Scripts
        ''' <summary>
        ''' Each Scripts instance gets its own subfolder, so two tests never share scripts or a log.
        ''' </summary>
        Private ReadOnly ScriptFolder As String = Directory.CreateDirectory(Path.Combine(Folder, Path.GetRandomFileName())).FullName
        Private ReadOnly Log As String = Path.Combine(ScriptFolder, "log")

        Public Function Make(entry As Integer) As String
            Dim script = Path.Combine(ScriptFolder, entry.ToString())
            ' $$ is the shell's own process id, so each line reads like "3 4711": the entry
            ' number, then the id.
            File.WriteAllText(script, "#!/bin/sh" & vbLf & "echo " & entry & " $$ >> " & Log & vbLf)
            ' Waiting for chmod makes sure that the run bit is set before the path is handed to
            ' the program as an entry.
            Process.Start("chmod", "+x " & script).WaitForExit()
            Return script
        End Function

        ''' <summary>The numbers of the started entries in start order (by process id), once there are count of them.</summary>
        Public Function Started(count As Integer) As Integer()
            Dim lines As String() = {}
            ' Polls up to 100 times, 100 ms apart, for about ten seconds; with fewer lines than
            ' count it returns what it found, and the caller's assertion then fails.
            For tries = 1 To 100
                If File.Exists(Log) Then lines = File.ReadAllLines(Log)
                If lines.Length >= count Then Exit For
                Thread.Sleep(100)
            Next
            File.Delete(Log)
            ' The lines are ordered by their second field, the process id, and only their first
            ' field, the entry number, is returned.
            Return lines.Select(Function(line) line.Split(" "c)).OrderBy(Function(parts) Integer.Parse(parts(1))).Select(Function(parts) Integer.Parse(parts(0))).ToArray()
        End Function
    End Class
End Class
