<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MultiProgramm
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MultiProgramm))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchließenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeBoxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HerstellerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.OpenFileDialog3 = New System.Windows.Forms.OpenFileDialog()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.OpenFileDialog4 = New System.Windows.Forms.OpenFileDialog()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.OpenFileDialog5 = New System.Windows.Forms.OpenFileDialog()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.OpenFileDialog6 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog7 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog8 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog9 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog10 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog11 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog12 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.FolderBrowserDialog2 = New System.Windows.Forms.FolderBrowserDialog()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Kategorie1StartenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Kategorie1EinstellungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Kategorie2StartenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Kategorie2EinstellungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Kategorie3StartenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Kategorie3EinstellungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Kategorie4StartenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Kategorie4EinstellungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Kategorie5StartenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Kategorie5EinstellungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Kategorie6StartenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Kategorie6EinstellungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgrammSchließenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(19, 108)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(138, 35)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Kategorie starten"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.HilfeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(672, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SchließenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'SchließenToolStripMenuItem
        '
        Me.SchließenToolStripMenuItem.Name = "SchließenToolStripMenuItem"
        Me.SchließenToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.SchließenToolStripMenuItem.Text = "Schließen"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HilfeBoxToolStripMenuItem, Me.HerstellerToolStripMenuItem})
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HilfeToolStripMenuItem.Text = "Hilfe"
        '
        'HilfeBoxToolStripMenuItem
        '
        Me.HilfeBoxToolStripMenuItem.Name = "HilfeBoxToolStripMenuItem"
        Me.HilfeBoxToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.HilfeBoxToolStripMenuItem.Text = "Hilfe-Box"
        '
        'HerstellerToolStripMenuItem
        '
        Me.HerstellerToolStripMenuItem.Name = "HerstellerToolStripMenuItem"
        Me.HerstellerToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.HerstellerToolStripMenuItem.Text = "Hersteller"
        '
        'TextBox1
        '
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1.Location = New System.Drawing.Point(19, 27)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(138, 20)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "Bitte wählen:"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(30, 79)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(116, 23)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Kategorie öffnen"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(19, 53)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(138, 20)
        Me.TextBox2.TabIndex = 4
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(48, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Kategorie-Name:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox3
        '
        Me.TextBox3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3.Location = New System.Drawing.Point(176, 27)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(138, 20)
        Me.TextBox3.TabIndex = 6
        Me.TextBox3.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(176, 53)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(138, 20)
        Me.TextBox4.TabIndex = 7
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(186, 79)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(116, 23)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "Kategorie öffnen"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(176, 108)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(138, 35)
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "Kategorie starten"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(200, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Kategorie-Name:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(346, 27)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(140, 20)
        Me.TextBox5.TabIndex = 11
        Me.TextBox5.Visible = False
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(346, 53)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(140, 20)
        Me.TextBox6.TabIndex = 12
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(359, 79)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(116, 23)
        Me.Button5.TabIndex = 13
        Me.Button5.Text = "Kategorie öffnen"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(346, 108)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(140, 35)
        Me.Button6.TabIndex = 14
        Me.Button6.Text = "Kategorie starten"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'OpenFileDialog3
        '
        Me.OpenFileDialog3.FileName = "OpenFileDialog3"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(377, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Kategorie-Name:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 84)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(19, 13)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "1.)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(161, 84)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(19, 13)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "2.)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(334, 84)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(19, 13)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "3.)"
        '
        'OpenFileDialog4
        '
        Me.OpenFileDialog4.FileName = "OpenFileDialog4"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(522, 27)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(141, 20)
        Me.TextBox7.TabIndex = 19
        Me.TextBox7.Visible = False
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(522, 53)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(141, 20)
        Me.TextBox8.TabIndex = 20
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(535, 79)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(116, 23)
        Me.Button7.TabIndex = 21
        Me.Button7.Text = "Kategorie öffnen"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(523, 108)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(140, 35)
        Me.Button8.TabIndex = 22
        Me.Button8.Text = "Kategorie starten"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(510, 84)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(19, 13)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "4.)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(553, 30)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(86, 13)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "Kategorie-Name:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(176, 166)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(138, 20)
        Me.TextBox9.TabIndex = 25
        Me.TextBox9.Visible = False
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(176, 192)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(138, 20)
        Me.TextBox10.TabIndex = 26
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(186, 218)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(116, 23)
        Me.Button9.TabIndex = 27
        Me.Button9.Text = "Kategorie öffnen"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(176, 249)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(138, 35)
        Me.Button10.TabIndex = 28
        Me.Button10.Text = "Kategorie starten"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(161, 223)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(19, 13)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "5.)"
        '
        'OpenFileDialog5
        '
        Me.OpenFileDialog5.FileName = "OpenFileDialog5"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(200, 169)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(86, 13)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "Kategorie-Name:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(346, 166)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(140, 20)
        Me.TextBox11.TabIndex = 31
        Me.TextBox11.Visible = False
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(346, 192)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(140, 20)
        Me.TextBox12.TabIndex = 32
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(359, 218)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(116, 23)
        Me.Button11.TabIndex = 33
        Me.Button11.Text = "Kategorie öffnen"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(348, 249)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(138, 35)
        Me.Button12.TabIndex = 34
        Me.Button12.Text = "Kategorie starten"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(334, 223)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(19, 13)
        Me.Label11.TabIndex = 35
        Me.Label11.Text = "6.)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(377, 169)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(86, 13)
        Me.Label12.TabIndex = 36
        Me.Label12.Text = "Kategorie-Name:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OpenFileDialog6
        '
        Me.OpenFileDialog6.FileName = "OpenFileDialog6"
        '
        'OpenFileDialog7
        '
        Me.OpenFileDialog7.FileName = "OpenFileDialog7"
        '
        'OpenFileDialog8
        '
        Me.OpenFileDialog8.FileName = "OpenFileDialog8"
        '
        'OpenFileDialog9
        '
        Me.OpenFileDialog9.FileName = "OpenFileDialog9"
        '
        'OpenFileDialog10
        '
        Me.OpenFileDialog10.FileName = "OpenFileDialog10"
        '
        'OpenFileDialog11
        '
        Me.OpenFileDialog11.FileName = "OpenFileDialog11"
        '
        'OpenFileDialog12
        '
        Me.OpenFileDialog12.FileName = "OpenFileDialog12"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "MultiProgramm - Next Generation"
        Me.NotifyIcon1.Visible = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Kategorie1StartenToolStripMenuItem, Me.Kategorie1EinstellungToolStripMenuItem, Me.Kategorie2StartenToolStripMenuItem, Me.Kategorie2EinstellungToolStripMenuItem, Me.Kategorie3StartenToolStripMenuItem, Me.Kategorie3EinstellungToolStripMenuItem, Me.Kategorie4StartenToolStripMenuItem, Me.Kategorie4EinstellungToolStripMenuItem, Me.Kategorie5StartenToolStripMenuItem, Me.Kategorie5EinstellungToolStripMenuItem, Me.Kategorie6StartenToolStripMenuItem, Me.Kategorie6EinstellungToolStripMenuItem, Me.ProgrammSchließenToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(203, 290)
        '
        'Kategorie1StartenToolStripMenuItem
        '
        Me.Kategorie1StartenToolStripMenuItem.Name = "Kategorie1StartenToolStripMenuItem"
        Me.Kategorie1StartenToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.Kategorie1StartenToolStripMenuItem.Text = "Kategorie (1) starten"
        '
        'Kategorie1EinstellungToolStripMenuItem
        '
        Me.Kategorie1EinstellungToolStripMenuItem.Name = "Kategorie1EinstellungToolStripMenuItem"
        Me.Kategorie1EinstellungToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.Kategorie1EinstellungToolStripMenuItem.Text = "Kategorie (1) Einstellung"
        '
        'Kategorie2StartenToolStripMenuItem
        '
        Me.Kategorie2StartenToolStripMenuItem.Name = "Kategorie2StartenToolStripMenuItem"
        Me.Kategorie2StartenToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.Kategorie2StartenToolStripMenuItem.Text = "Kategorie (2) starten"
        '
        'Kategorie2EinstellungToolStripMenuItem
        '
        Me.Kategorie2EinstellungToolStripMenuItem.Name = "Kategorie2EinstellungToolStripMenuItem"
        Me.Kategorie2EinstellungToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.Kategorie2EinstellungToolStripMenuItem.Text = "Kategorie (2) Einstellung"
        '
        'Kategorie3StartenToolStripMenuItem
        '
        Me.Kategorie3StartenToolStripMenuItem.Name = "Kategorie3StartenToolStripMenuItem"
        Me.Kategorie3StartenToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.Kategorie3StartenToolStripMenuItem.Text = "Kategorie (3) starten"
        '
        'Kategorie3EinstellungToolStripMenuItem
        '
        Me.Kategorie3EinstellungToolStripMenuItem.Name = "Kategorie3EinstellungToolStripMenuItem"
        Me.Kategorie3EinstellungToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.Kategorie3EinstellungToolStripMenuItem.Text = "Kategorie (3) Einstellung"
        '
        'Kategorie4StartenToolStripMenuItem
        '
        Me.Kategorie4StartenToolStripMenuItem.Name = "Kategorie4StartenToolStripMenuItem"
        Me.Kategorie4StartenToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.Kategorie4StartenToolStripMenuItem.Text = "Kategorie (4) starten"
        '
        'Kategorie4EinstellungToolStripMenuItem
        '
        Me.Kategorie4EinstellungToolStripMenuItem.Name = "Kategorie4EinstellungToolStripMenuItem"
        Me.Kategorie4EinstellungToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.Kategorie4EinstellungToolStripMenuItem.Text = "Kategorie (4) Einstellung"
        '
        'Kategorie5StartenToolStripMenuItem
        '
        Me.Kategorie5StartenToolStripMenuItem.Name = "Kategorie5StartenToolStripMenuItem"
        Me.Kategorie5StartenToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.Kategorie5StartenToolStripMenuItem.Text = "Kategorie (5) starten"
        '
        'Kategorie5EinstellungToolStripMenuItem
        '
        Me.Kategorie5EinstellungToolStripMenuItem.Name = "Kategorie5EinstellungToolStripMenuItem"
        Me.Kategorie5EinstellungToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.Kategorie5EinstellungToolStripMenuItem.Text = "Kategorie (5) Einstellung"
        '
        'Kategorie6StartenToolStripMenuItem
        '
        Me.Kategorie6StartenToolStripMenuItem.Name = "Kategorie6StartenToolStripMenuItem"
        Me.Kategorie6StartenToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.Kategorie6StartenToolStripMenuItem.Text = "Kategorie (6) starten"
        '
        'Kategorie6EinstellungToolStripMenuItem
        '
        Me.Kategorie6EinstellungToolStripMenuItem.Name = "Kategorie6EinstellungToolStripMenuItem"
        Me.Kategorie6EinstellungToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.Kategorie6EinstellungToolStripMenuItem.Text = "Kategorie (6) Einstellung"
        '
        'ProgrammSchließenToolStripMenuItem
        '
        Me.ProgrammSchließenToolStripMenuItem.Name = "ProgrammSchließenToolStripMenuItem"
        Me.ProgrammSchließenToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ProgrammSchließenToolStripMenuItem.Text = "Programm schließen"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'MultiProgramm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(672, 287)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MultiProgramm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MultiProgramm - Next Generation"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents SchließenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeBoxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents HerstellerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog3 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog4 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog5 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog6 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog7 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog8 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog9 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog10 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog11 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog12 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents FolderBrowserDialog2 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Kategorie1StartenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Kategorie1EinstellungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Kategorie2StartenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Kategorie2EinstellungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Kategorie3StartenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Kategorie3EinstellungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Kategorie4StartenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Kategorie4EinstellungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Kategorie5StartenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Kategorie5EinstellungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Kategorie6StartenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Kategorie6EinstellungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgrammSchließenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
