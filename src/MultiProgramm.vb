''' <summary>
''' Main window of a launcher that starts up to six groups of programs, one group per category form
''' (Kategorie1 to Kategorie6). Each group's display name is stored in application settings and is
''' written back on every edit. The paths that get started are read from the odd-numbered text boxes
''' of the category's form, not from this form. The "Starten" buttons and tray menu items do the
''' same thing for a category: show its form, hide it, and pass each non-empty path to
''' Process.Start. A timer copies the names into the tray menu, and closing this form ends the
''' message loop.
''' </summary>
Public Class MultiProgramm

    ''' <summary>
    ''' Fills the boxes from settings in pairs: odd boxes get ProgrammB1..6 and even boxes get
    ''' ProgrammName1..6. Setting TextBox2, 4, 6, 8, 10 and 12 here raises their TextChanged
    ''' handlers, which store the same value back and save, so the settings file is written several
    ''' times during load.
    ''' </summary>
    Private Sub MultiProgramm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox1.Text = My.Settings.ProgrammB1
        TextBox2.Text = My.Settings.ProgrammName1
        TextBox3.Text = My.Settings.ProgrammB2
        TextBox4.Text = My.Settings.ProgrammName2
        TextBox5.Text = My.Settings.ProgrammB3
        TextBox6.Text = My.Settings.ProgrammName3
        TextBox7.Text = My.Settings.ProgrammB4
        TextBox8.Text = My.Settings.ProgrammName4
        TextBox9.Text = My.Settings.ProgrammB5
        TextBox10.Text = My.Settings.ProgrammName5
        TextBox11.Text = My.Settings.ProgrammB6
        TextBox12.Text = My.Settings.ProgrammName6

        ' Persists the current settings store. Assigning the text boxes above does not change
        ' ProgrammB1..6 on its own, because the odd-numbered boxes have empty TextChanged
        ' handlers.
        My.Settings.Save()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Show raises the category form's Load event and creates its default instance, so its text
        ' boxes exist before they are read. Setting Visible to False right after keeps that form
        ' off screen while the values are used.
        Kategorie1.Show()
        Kategorie1.Visible = False
        ' In Visual Basic, comparing a string to "" is also true for Nothing, so an unset box is
        ' skipped like an empty one. Process.Start hands a non-empty value to the shell. A path
        ' that cannot be started throws, and because nothing here catches it, the remaining
        ' entries of the group are not started.
        If Not Kategorie1.TextBox1.Text = "" Then
            Process.Start(Kategorie1.TextBox1.Text)
        End If
        If Not Kategorie1.TextBox3.Text = "" Then
            Process.Start(Kategorie1.TextBox3.Text)
        End If
        If Not Kategorie1.TextBox5.Text = "" Then
            Process.Start(Kategorie1.TextBox5.Text)
        End If
        If Not Kategorie1.TextBox7.Text = "" Then
            Process.Start(Kategorie1.TextBox7.Text)
        End If
        If Not Kategorie1.TextBox9.Text = "" Then
            Process.Start(Kategorie1.TextBox9.Text)
        End If
        If Not Kategorie1.TextBox11.Text = "" Then
            Process.Start(Kategorie1.TextBox11.Text)
        End If

    End Sub

    ''' <summary>
    ''' Shows the first category form, then copies FolderBrowserDialog2.SelectedPath into TextBox1
    ''' and ProgrammB1. Of the six path settings, only ProgrammB1 is written back anywhere in this
    ''' form.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Kategorie1.Show()

        ' SelectedPath is whatever the dialog currently holds. The dialog is not opened in this
        ' handler, so the value is the one left from an earlier use, or its initial value.
        TextBox1.Text = FolderBrowserDialog2.SelectedPath
        My.Settings.ProgrammB1 = TextBox1.Text
        ' Save writes to the user settings file, and Reload then reads that file back. Because the
        ' two calls run in this order, the in-memory values match what was just written. Reloading
        ' without saving first would discard the new value.
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Runs on every keystroke, so each typed character saves and reloads the settings file. The
    ''' stored name is later shown in the tray menu by Timer1_Tick.
    ''' </summary>
    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        My.Settings.ProgrammName1 = TextBox2.Text
        My.Settings.Save()
        My.Settings.Reload()

    End Sub

    ''' <summary>
    ''' Application.Exit closes every open form, raising each one's FormClosing, including the
    ''' handler here that disposes the tray icon.
    ''' </summary>
    Private Sub SchließenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SchließenToolStripMenuItem.Click
        Application.Exit()
    End Sub


    ''' <summary>
    ''' Stores the second category's display name on every change, using the same save-then-reload
    ''' order as TextBox2.
    ''' </summary>
    Private Sub TextBox4_TextChanged(sender As Object, e As EventArgs) Handles TextBox4.TextChanged
        My.Settings.ProgrammName2 = TextBox4.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    ''' <summary>
    ''' Opens the second category's form visibly so its entries can be edited. The start button
    ''' below reuses the same default instance.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Kategorie2.Show()

    End Sub

    ''' <summary>
    ''' Same start sequence as Button1, applied to the second category form. Only TextBox1, 3, 5, 7,
    ''' 9 and 11 of that form are read, and they are started in that order.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Kategorie2.Show()
        Kategorie2.Visible = False

        If Not Kategorie2.TextBox1.Text = "" Then
            Process.Start(Kategorie2.TextBox1.Text)
        End If
        If Not Kategorie2.TextBox3.Text = "" Then
            Process.Start(Kategorie2.TextBox3.Text)
        End If
        If Not Kategorie2.TextBox5.Text = "" Then
            Process.Start(Kategorie2.TextBox5.Text)
        End If
        If Not Kategorie2.TextBox7.Text = "" Then
            Process.Start(Kategorie2.TextBox7.Text)
        End If
        If Not Kategorie2.TextBox9.Text = "" Then
            Process.Start(Kategorie2.TextBox9.Text)
        End If
        If Not Kategorie2.TextBox11.Text = "" Then
            Process.Start(Kategorie2.TextBox11.Text)
        End If
    End Sub

    ''' <summary>
    ''' Shows a fixed author notice in a message box with a single OK button. The result is not
    ''' used.
    ''' </summary>
    Private Sub HerstellerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HerstellerToolStripMenuItem.Click
        MsgBox("Das Programm wurde von Max Beispiel geschrieben" + vbCrLf _
    + "Weitere Informationen zum Hersteller: http : //www.hersteller.example", MsgBoxStyle.OkOnly, "Hersteller")
    End Sub

    ''' <summary>
    ''' Opens the help form non-modally, so this window stays usable while it is shown.
    ''' </summary>
    Private Sub HilfeBoxToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HilfeBoxToolStripMenuItem.Click
        Help.Show()
    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged

    End Sub

    Private Sub TextBox5_TextChanged(sender As Object, e As EventArgs) Handles TextBox5.TextChanged

    End Sub

    ''' <summary>
    ''' Stores the third category's display name on every change. It is later read by Timer1_Tick
    ''' through TextBox6 for the tray menu.
    ''' </summary>
    Private Sub TextBox6_TextChanged(sender As Object, e As EventArgs) Handles TextBox6.TextChanged
        My.Settings.ProgrammName3 = TextBox6.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    ''' <summary>
    ''' Opens the third category's form for editing. Its boxes are the ones Button6 and the matching
    ''' tray item start from.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Kategorie3.Show()

    End Sub

    ''' <summary>
    ''' Start sequence for the third category. An empty box is skipped, and the boxes after it are
    ''' still checked.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Kategorie3.Show()
        Kategorie3.Visible = False

        If Not Kategorie3.TextBox1.Text = "" Then
            Process.Start(Kategorie3.TextBox1.Text)
        End If
        If Not Kategorie3.TextBox3.Text = "" Then
            Process.Start(Kategorie3.TextBox3.Text)
        End If
        If Not Kategorie3.TextBox5.Text = "" Then
            Process.Start(Kategorie3.TextBox5.Text)
        End If
        If Not Kategorie3.TextBox7.Text = "" Then
            Process.Start(Kategorie3.TextBox7.Text)
        End If
        If Not Kategorie3.TextBox9.Text = "" Then
            Process.Start(Kategorie3.TextBox9.Text)
        End If
        If Not Kategorie3.TextBox11.Text = "" Then
            Process.Start(Kategorie3.TextBox11.Text)
        End If


    End Sub

    ''' <summary>
    ''' Stores the fourth category's display name on every change, saving and reloading as the other
    ''' name boxes do.
    ''' </summary>
    Private Sub TextBox8_TextChanged(sender As Object, e As EventArgs) Handles TextBox8.TextChanged
        My.Settings.ProgrammName4 = TextBox8.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Kategorie4.Show()

    End Sub

    Private Sub TextBox7_TextChanged(sender As Object, e As EventArgs) Handles TextBox7.TextChanged

    End Sub

    ''' <summary>
    ''' Start sequence for the fourth category, identical in order and empty-value handling to
    ''' Button1.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Kategorie4.Show()
        Kategorie4.Visible = False

        If Not Kategorie4.TextBox1.Text = "" Then
            Process.Start(Kategorie4.TextBox1.Text)
        End If
        If Not Kategorie4.TextBox3.Text = "" Then
            Process.Start(Kategorie4.TextBox3.Text)
        End If
        If Not Kategorie4.TextBox5.Text = "" Then
            Process.Start(Kategorie4.TextBox5.Text)
        End If
        If Not Kategorie4.TextBox7.Text = "" Then
            Process.Start(Kategorie4.TextBox7.Text)
        End If
        If Not Kategorie4.TextBox9.Text = "" Then
            Process.Start(Kategorie4.TextBox9.Text)
        End If
        If Not Kategorie4.TextBox11.Text = "" Then
            Process.Start(Kategorie4.TextBox11.Text)
        End If

    End Sub

    Private Sub TextBox9_TextChanged(sender As Object, e As EventArgs) Handles TextBox9.TextChanged

    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Kategorie5.Show()

    End Sub

    ''' <summary>
    ''' Start sequence for the fifth category. Hiding the form right after Show means the user does
    ''' not see it while its programs are launched.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Kategorie5.Show()
        Kategorie5.Visible = False

        If Not Kategorie5.TextBox1.Text = "" Then
            Process.Start(Kategorie5.TextBox1.Text)
        End If
        If Not Kategorie5.TextBox3.Text = "" Then
            Process.Start(Kategorie5.TextBox3.Text)
        End If
        If Not Kategorie5.TextBox5.Text = "" Then
            Process.Start(Kategorie5.TextBox5.Text)
        End If
        If Not Kategorie5.TextBox7.Text = "" Then
            Process.Start(Kategorie5.TextBox7.Text)
        End If
        If Not Kategorie5.TextBox9.Text = "" Then
            Process.Start(Kategorie5.TextBox9.Text)
        End If
        If Not Kategorie5.TextBox11.Text = "" Then
            Process.Start(Kategorie5.TextBox11.Text)
        End If
    End Sub

    ''' <summary>
    ''' Stores the fifth category's display name on every change.
    ''' </summary>
    Private Sub TextBox10_TextChanged(sender As Object, e As EventArgs) Handles TextBox10.TextChanged
        My.Settings.ProgrammName5 = TextBox10.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if something attaches it with AddHandler. The Label
    ''' and SchließenToolStripMenuItem1 stubs below are in the same position.
    ''' </summary>
    Private Sub TextBox13_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Kategorie6.Show()
    End Sub

    ''' <summary>
    ''' Start sequence for the sixth category, the last of the six groups.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Kategorie6.Show()
        Kategorie6.Visible = False

        If Not Kategorie6.TextBox1.Text = "" Then
            Process.Start(Kategorie6.TextBox1.Text)
        End If
        If Not Kategorie6.TextBox3.Text = "" Then
            Process.Start(Kategorie6.TextBox3.Text)
        End If
        If Not Kategorie6.TextBox5.Text = "" Then
            Process.Start(Kategorie6.TextBox5.Text)
        End If
        If Not Kategorie6.TextBox7.Text = "" Then
            Process.Start(Kategorie6.TextBox7.Text)
        End If
        If Not Kategorie6.TextBox9.Text = "" Then
            Process.Start(Kategorie6.TextBox9.Text)
        End If
        If Not Kategorie6.TextBox11.Text = "" Then
            Process.Start(Kategorie6.TextBox11.Text)
        End If

    End Sub

    Private Sub TextBox11_TextChanged(sender As Object, e As EventArgs) Handles TextBox11.TextChanged

    End Sub

    ''' <summary>
    ''' Stores the sixth category's display name on every change. It is read by Timer1_Tick through
    ''' TextBox12.
    ''' </summary>
    Private Sub TextBox12_TextChanged(sender As Object, e As EventArgs) Handles TextBox12.TextChanged
        My.Settings.ProgrammName6 = TextBox12.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub FolderBrowserDialog2_HelpRequest(sender As Object, e As EventArgs) Handles FolderBrowserDialog2.HelpRequest

    End Sub

    Private Sub MenuStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub Label15_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label14_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label13_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label16_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label20_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label19_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label17_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label21_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label23_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label24_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label22_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

    End Sub

    ''' <summary>
    ''' Form.Opacity is a fraction from 0 to 1, and larger values are clamped, so this makes the
    ''' window fully opaque when the tray icon is double-clicked.
    ''' </summary>
    Private Sub NotifyIcon1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick


        Me.Opacity = 100
    End Sub

    ''' <summary>
    ''' Tray menu entry that repeats Button1's sequence for the first category. Its caption is
    ''' replaced by the first category's name on each timer tick.
    ''' </summary>
    Private Sub Kategorie1StartenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Kategorie1StartenToolStripMenuItem.Click
        Kategorie1.Show()
        Kategorie1.Visible = False
        If Not Kategorie1.TextBox1.Text = "" Then
            Process.Start(Kategorie1.TextBox1.Text)
        End If
        If Not Kategorie1.TextBox3.Text = "" Then
            Process.Start(Kategorie1.TextBox3.Text)
        End If
        If Not Kategorie1.TextBox5.Text = "" Then
            Process.Start(Kategorie1.TextBox5.Text)
        End If
        If Not Kategorie1.TextBox7.Text = "" Then
            Process.Start(Kategorie1.TextBox7.Text)
        End If
        If Not Kategorie1.TextBox9.Text = "" Then
            Process.Start(Kategorie1.TextBox9.Text)
        End If
        If Not Kategorie1.TextBox11.Text = "" Then
            Process.Start(Kategorie1.TextBox11.Text)
        End If
    End Sub

    ''' <summary>
    ''' Removes the tray icon while the message loop still runs. Mono does not put NotifyIcon1 into
    ''' the designer's components, so Dispose would leave it to the finalizer, which hangs at exit
    ''' when the icon sits in a tray.
    ''' </summary>
    Private Sub MultiProgramm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        NotifyIcon1.Dispose()
    End Sub

    ''' <summary>
    ''' ExitThread ends the message loop on this thread once this form has closed. This holds even
    ''' if the project's shutdown mode would otherwise keep running while other forms such as the
    ''' category forms remain open.
    ''' </summary>
    Private Sub MultiProgramm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Application.ExitThread()

    End Sub

    ''' <summary>
    ''' Tray menu shortcut that opens the first category form visibly for editing, like Button2 but
    ''' without touching TextBox1 or ProgrammB1.
    ''' </summary>
    Private Sub Kategorie1EinstellungToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Kategorie1EinstellungToolStripMenuItem.Click
        Kategorie1.Show()
    End Sub

    Private Sub Kategorie2EinstellungToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Kategorie2EinstellungToolStripMenuItem.Click
        Kategorie2.Show()
    End Sub

    ''' <summary>
    ''' Tray version of Button4 for the second category. It has the same order of boxes, the same
    ''' empty checks and the same uncaught failure from Process.Start.
    ''' </summary>
    Private Sub Kategorie2StartenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Kategorie2StartenToolStripMenuItem.Click
        Kategorie2.Show()
        Kategorie2.Visible = False

        If Not Kategorie2.TextBox1.Text = "" Then
            Process.Start(Kategorie2.TextBox1.Text)
        End If
        If Not Kategorie2.TextBox3.Text = "" Then
            Process.Start(Kategorie2.TextBox3.Text)
        End If
        If Not Kategorie2.TextBox5.Text = "" Then
            Process.Start(Kategorie2.TextBox5.Text)
        End If
        If Not Kategorie2.TextBox7.Text = "" Then
            Process.Start(Kategorie2.TextBox7.Text)
        End If
        If Not Kategorie2.TextBox9.Text = "" Then
            Process.Start(Kategorie2.TextBox9.Text)
        End If
        If Not Kategorie2.TextBox11.Text = "" Then
            Process.Start(Kategorie2.TextBox11.Text)
        End If
    End Sub

    Private Sub Kategorie3EinstellungToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Kategorie3EinstellungToolStripMenuItem.Click
        Kategorie3.Show()
    End Sub

    ''' <summary>
    ''' Tray version of Button6 for the third category.
    ''' </summary>
    Private Sub Kategorie3StartenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Kategorie3StartenToolStripMenuItem.Click
        Kategorie3.Show()
        Kategorie3.Visible = False

        If Not Kategorie3.TextBox1.Text = "" Then
            Process.Start(Kategorie3.TextBox1.Text)
        End If
        If Not Kategorie3.TextBox3.Text = "" Then
            Process.Start(Kategorie3.TextBox3.Text)
        End If
        If Not Kategorie3.TextBox5.Text = "" Then
            Process.Start(Kategorie3.TextBox5.Text)
        End If
        If Not Kategorie3.TextBox7.Text = "" Then
            Process.Start(Kategorie3.TextBox7.Text)
        End If
        If Not Kategorie3.TextBox9.Text = "" Then
            Process.Start(Kategorie3.TextBox9.Text)
        End If
        If Not Kategorie3.TextBox11.Text = "" Then
            Process.Start(Kategorie3.TextBox11.Text)
        End If
    End Sub

    Private Sub Kategorie4EinstellungToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Kategorie4EinstellungToolStripMenuItem.Click
        Kategorie4.Show()
    End Sub

    ''' <summary>
    ''' Tray version of Button8 for the fourth category.
    ''' </summary>
    Private Sub Kategorie4StartenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Kategorie4StartenToolStripMenuItem.Click
        Kategorie4.Show()
        Kategorie4.Visible = False

        If Not Kategorie4.TextBox1.Text = "" Then
            Process.Start(Kategorie4.TextBox1.Text)
        End If
        If Not Kategorie4.TextBox3.Text = "" Then
            Process.Start(Kategorie4.TextBox3.Text)
        End If
        If Not Kategorie4.TextBox5.Text = "" Then
            Process.Start(Kategorie4.TextBox5.Text)
        End If
        If Not Kategorie4.TextBox7.Text = "" Then
            Process.Start(Kategorie4.TextBox7.Text)
        End If
        If Not Kategorie4.TextBox9.Text = "" Then
            Process.Start(Kategorie4.TextBox9.Text)
        End If
        If Not Kategorie4.TextBox11.Text = "" Then
            Process.Start(Kategorie4.TextBox11.Text)
        End If
    End Sub

    Private Sub Kategorie5EinstellungToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Kategorie5EinstellungToolStripMenuItem.Click
        Kategorie5.Show()
    End Sub

    ''' <summary>
    ''' Tray version of Button10 for the fifth category.
    ''' </summary>
    Private Sub Kategorie5StartenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Kategorie5StartenToolStripMenuItem.Click
        Kategorie5.Show()
        Kategorie5.Visible = False

        If Not Kategorie5.TextBox1.Text = "" Then
            Process.Start(Kategorie5.TextBox1.Text)
        End If
        If Not Kategorie5.TextBox3.Text = "" Then
            Process.Start(Kategorie5.TextBox3.Text)
        End If
        If Not Kategorie5.TextBox5.Text = "" Then
            Process.Start(Kategorie5.TextBox5.Text)
        End If
        If Not Kategorie5.TextBox7.Text = "" Then
            Process.Start(Kategorie5.TextBox7.Text)
        End If
        If Not Kategorie5.TextBox9.Text = "" Then
            Process.Start(Kategorie5.TextBox9.Text)
        End If
        If Not Kategorie5.TextBox11.Text = "" Then
            Process.Start(Kategorie5.TextBox11.Text)
        End If

    End Sub

    Private Sub Kategorie6EinstellungToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Kategorie6EinstellungToolStripMenuItem.Click
        Kategorie6.Show()
    End Sub

    ''' <summary>
    ''' Tray version of Button12 for the sixth category. Its caption comes from TextBox12 through
    ''' the timer.
    ''' </summary>
    Private Sub Kategorie6StartenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Kategorie6StartenToolStripMenuItem.Click
        Kategorie6.Show()
        Kategorie6.Visible = False

        If Not Kategorie6.TextBox1.Text = "" Then
            Process.Start(Kategorie6.TextBox1.Text)
        End If
        If Not Kategorie6.TextBox3.Text = "" Then
            Process.Start(Kategorie6.TextBox3.Text)
        End If
        If Not Kategorie6.TextBox5.Text = "" Then
            Process.Start(Kategorie6.TextBox5.Text)
        End If
        If Not Kategorie6.TextBox7.Text = "" Then
            Process.Start(Kategorie6.TextBox7.Text)
        End If
        If Not Kategorie6.TextBox9.Text = "" Then
            Process.Start(Kategorie6.TextBox9.Text)
        End If
        If Not Kategorie6.TextBox11.Text = "" Then
            Process.Start(Kategorie6.TextBox11.Text)
        End If

    End Sub

    Private Sub SchließenToolStripMenuItem1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SchließenToolStripMenuItem1_Click_1(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Second exit path, in the tray menu. It ends the application the same way as the window's own
    ''' Schließen item.
    ''' </summary>
    Private Sub ProgrammSchließenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProgrammSchließenToolStripMenuItem.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' On every tick, copies the six display names from the even-numbered boxes onto the tray
    ''' "Starten" items, so renamed categories appear in the menu. The delay before a rename shows
    ''' up is at most one timer interval, and it is set only while the timer is running.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Kategorie1StartenToolStripMenuItem.Text = TextBox2.Text
        Kategorie2StartenToolStripMenuItem.Text = TextBox4.Text
        Kategorie3StartenToolStripMenuItem.Text = TextBox6.Text
        Kategorie4StartenToolStripMenuItem.Text = TextBox8.Text
        Kategorie5StartenToolStripMenuItem.Text = TextBox10.Text
        Kategorie6StartenToolStripMenuItem.Text = TextBox12.Text
    End Sub
End Class
