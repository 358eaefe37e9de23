Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.UndoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectAllToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Form4HBox1 = New System.Windows.Forms.TextBox()
        Me.Form4Box1 = New System.Windows.Forms.TextBox()
        Me.Form4WBox1 = New System.Windows.Forms.TextBox()
        Me.Form4TBox1 = New System.Windows.Forms.TextBox()
        Me.Form4LBox1 = New System.Windows.Forms.TextBox()
        Me.Form3HBox1 = New System.Windows.Forms.TextBox()
        Me.Form3Box1 = New System.Windows.Forms.TextBox()
        Me.Form3WBox1 = New System.Windows.Forms.TextBox()
        Me.Form3TBox1 = New System.Windows.Forms.TextBox()
        Me.Form3LBox1 = New System.Windows.Forms.TextBox()
        Me.Form2HBox1 = New System.Windows.Forms.TextBox()
        Me.Form2Box1 = New System.Windows.Forms.TextBox()
        Me.Form2WBox1 = New System.Windows.Forms.TextBox()
        Me.Form2TBox1 = New System.Windows.Forms.TextBox()
        Me.Form2LBox1 = New System.Windows.Forms.TextBox()
        Me.FormPHBox1 = New System.Windows.Forms.TextBox()
        Me.FormPLBox1 = New System.Windows.Forms.TextBox()
        Me.FormPBox1 = New System.Windows.Forms.TextBox()
        Me.FormPWBox1 = New System.Windows.Forms.TextBox()
        Me.FormPTBox1 = New System.Windows.Forms.TextBox()
        Me.HeightBox0 = New System.Windows.Forms.TextBox()
        Me.WidthBox0 = New System.Windows.Forms.TextBox()
        Me.HeightBox1 = New System.Windows.Forms.TextBox()
        Me.WidthBox1 = New System.Windows.Forms.TextBox()
        Me.TimerO = New System.Windows.Forms.Timer(Me.components)
        Me.MenuItems1 = New System.Windows.Forms.Timer(Me.components)
        Me.Form6HBox1 = New System.Windows.Forms.TextBox()
        Me.Form6Box1 = New System.Windows.Forms.TextBox()
        Me.Form6WBox1 = New System.Windows.Forms.TextBox()
        Me.Form6TBox1 = New System.Windows.Forms.TextBox()
        Me.Form6LBox1 = New System.Windows.Forms.TextBox()
        Me.Form5HBox1 = New System.Windows.Forms.TextBox()
        Me.Form5Box1 = New System.Windows.Forms.TextBox()
        Me.Form5WBox1 = New System.Windows.Forms.TextBox()
        Me.Form5TBox1 = New System.Windows.Forms.TextBox()
        Me.Form5LBox1 = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ColorButton1a = New System.Windows.Forms.Button()
        Me.GoButton1 = New System.Windows.Forms.Button()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RemoveKeyContextMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DelAllKeyContextMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.EnableAllContextMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisableAllContextMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.LowercaseContextMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UppercaseContextMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.FirstUppercaseContextMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddButton1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BaseBoxF1 = New FocusedTBox.FocusedTexBox()
        Me.SeparateBoxF1 = New FocusedTBox.FocusedTexBox()
        Me.AddBoxF1 = New FocusedTBox.FocusedTexBox()
        Me.GoKeyT1 = New System.Windows.Forms.Timer(Me.components)
        Me.KeywordsT1 = New System.Windows.Forms.Timer(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.RadioButton1a = New System.Windows.Forms.RadioButton()
        Me.RadioButton1b = New System.Windows.Forms.RadioButton()
        Me.RadioButton1c = New System.Windows.Forms.RadioButton()
        Me.ListView3 = New System.Windows.Forms.ListView()
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.HighlightWordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnhighlightWordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnhighlightAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopyWordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.SearchGoogleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchBingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.RadioButton2a = New System.Windows.Forms.RadioButton()
        Me.RadioButton2b = New System.Windows.Forms.RadioButton()
        Me.ListView3b = New System.Windows.Forms.ListView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColorButton1b = New System.Windows.Forms.Button()
        Me.ListViewG2 = New System.Windows.Forms.ListView()
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ListViewG1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.TUndoT1 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KeywordsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveKeyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteAllKeyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.EnableAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisableAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.LowercaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UppercaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.FirstUpperToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyAppsWebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsersGuideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VersionHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PreferencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutMyAppToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ContextMenuStrip3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem1, Me.RedoToolStripMenuItem1, Me.ToolStripSeparator3, Me.CutToolStripMenuItem1, Me.CopyToolStripMenuItem1, Me.PasteToolStripMenuItem1, Me.ToolStripSeparator5, Me.SelectAllToolStripMenuItem1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(119, 148)
        '
        'UndoToolStripMenuItem1
        '
        Me.UndoToolStripMenuItem1.Image = My.Resources.Resources.Edit_UndoHS
        Me.UndoToolStripMenuItem1.Name = "UndoToolStripMenuItem1"
        Me.UndoToolStripMenuItem1.Size = New System.Drawing.Size(118, 22)
        Me.UndoToolStripMenuItem1.Text = "Undo"
        '
        'RedoToolStripMenuItem1
        '
        Me.RedoToolStripMenuItem1.Image = My.Resources.Resources.Edit_RedoHS
        Me.RedoToolStripMenuItem1.Name = "RedoToolStripMenuItem1"
        Me.RedoToolStripMenuItem1.Size = New System.Drawing.Size(118, 22)
        Me.RedoToolStripMenuItem1.Text = "Redo"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(115, 6)
        '
        'CutToolStripMenuItem1
        '
        Me.CutToolStripMenuItem1.Image = My.Resources.Resources.CutHS
        Me.CutToolStripMenuItem1.Name = "CutToolStripMenuItem1"
        Me.CutToolStripMenuItem1.Size = New System.Drawing.Size(118, 22)
        Me.CutToolStripMenuItem1.Text = "Cut"
        '
        'CopyToolStripMenuItem1
        '
        Me.CopyToolStripMenuItem1.Image = My.Resources.Resources.CopyHS
        Me.CopyToolStripMenuItem1.Name = "CopyToolStripMenuItem1"
        Me.CopyToolStripMenuItem1.Size = New System.Drawing.Size(118, 22)
        Me.CopyToolStripMenuItem1.Text = "Copy"
        '
        'PasteToolStripMenuItem1
        '
        Me.PasteToolStripMenuItem1.Image = My.Resources.Resources.PasteHS
        Me.PasteToolStripMenuItem1.Name = "PasteToolStripMenuItem1"
        Me.PasteToolStripMenuItem1.Size = New System.Drawing.Size(118, 22)
        Me.PasteToolStripMenuItem1.Text = "Paste"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(115, 6)
        '
        'SelectAllToolStripMenuItem1
        '
        Me.SelectAllToolStripMenuItem1.Name = "SelectAllToolStripMenuItem1"
        Me.SelectAllToolStripMenuItem1.Size = New System.Drawing.Size(118, 22)
        Me.SelectAllToolStripMenuItem1.Text = "Select All"
        '
        'Form4HBox1
        '
        Me.Form4HBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Form4HBox1.Location = New System.Drawing.Point(109, 913)
        Me.Form4HBox1.Name = "Form4HBox1"
        Me.Form4HBox1.ReadOnly = True
        Me.Form4HBox1.ShortcutsEnabled = False
        Me.Form4HBox1.Size = New System.Drawing.Size(0, 20)
        Me.Form4HBox1.TabIndex = 100
        Me.Form4HBox1.TabStop = False
        Me.Form4HBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form4HBox1.Visible = False
        '
        'Form4Box1
        '
        Me.Form4Box1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Form4Box1.Location = New System.Drawing.Point(9, 913)
        Me.Form4Box1.Name = "Form4Box1"
        Me.Form4Box1.ReadOnly = True
        Me.Form4Box1.ShortcutsEnabled = False
        Me.Form4Box1.Size = New System.Drawing.Size(0, 20)
        Me.Form4Box1.TabIndex = 96
        Me.Form4Box1.TabStop = False
        Me.Form4Box1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form4Box1.Visible = False
        '
        'Form4WBox1
        '
        Me.Form4WBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Form4WBox1.Location = New System.Drawing.Point(84, 913)
        Me.Form4WBox1.Name = "Form4WBox1"
        Me.Form4WBox1.ReadOnly = True
        Me.Form4WBox1.ShortcutsEnabled = False
        Me.Form4WBox1.Size = New System.Drawing.Size(0, 20)
        Me.Form4WBox1.TabIndex = 99
        Me.Form4WBox1.TabStop = False
        Me.Form4WBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form4WBox1.Visible = False
        '
        'Form4TBox1
        '
        Me.Form4TBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Form4TBox1.Location = New System.Drawing.Point(59, 913)
        Me.Form4TBox1.Name = "Form4TBox1"
        Me.Form4TBox1.ReadOnly = True
        Me.Form4TBox1.ShortcutsEnabled = False
        Me.Form4TBox1.Size = New System.Drawing.Size(0, 20)
        Me.Form4TBox1.TabIndex = 98
        Me.Form4TBox1.TabStop = False
        Me.Form4TBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form4TBox1.Visible = False
        '
        'Form4LBox1
        '
        Me.Form4LBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Form4LBox1.Location = New System.Drawing.Point(34, 913)
        Me.Form4LBox1.Name = "Form4LBox1"
        Me.Form4LBox1.ReadOnly = True
        Me.Form4LBox1.ShortcutsEnabled = False
        Me.Form4LBox1.Size = New System.Drawing.Size(0, 20)
        Me.Form4LBox1.TabIndex = 97
        Me.Form4LBox1.TabStop = False
        Me.Form4LBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form4LBox1.Visible = False
        '
        'Form3HBox1
        '
        Me.Form3HBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Form3HBox1.Location = New System.Drawing.Point(109, 888)
        Me.Form3HBox1.Name = "Form3HBox1"
        Me.Form3HBox1.ReadOnly = True
        Me.Form3HBox1.ShortcutsEnabled = False
        Me.Form3HBox1.Size = New System.Drawing.Size(0, 20)
        Me.Form3HBox1.TabIndex = 95
        Me.Form3HBox1.TabStop = False
        Me.Form3HBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form3HBox1.Visible = False
        '
        'Form3Box1
        '
        Me.Form3Box1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Form3Box1.Location = New System.Drawing.Point(9, 888)
        Me.Form3Box1.Name = "Form3Box1"
        Me.Form3Box1.ReadOnly = True
        Me.Form3Box1.ShortcutsEnabled = False
        Me.Form3Box1.Size = New System.Drawing.Size(0, 20)
        Me.Form3Box1.TabIndex = 91
        Me.Form3Box1.TabStop = False
        Me.Form3Box1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form3Box1.Visible = False
        '
        'Form3WBox1
        '
        Me.Form3WBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Form3WBox1.Location = New System.Drawing.Point(84, 888)
        Me.Form3WBox1.Name = "Form3WBox1"
        Me.Form3WBox1.ReadOnly = True
        Me.Form3WBox1.ShortcutsEnabled = False
        Me.Form3WBox1.Size = New System.Drawing.Size(0, 20)
        Me.Form3WBox1.TabIndex = 94
        Me.Form3WBox1.TabStop = False
        Me.Form3WBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form3WBox1.Visible = False
        '
        'Form3TBox1
        '
        Me.Form3TBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Form3TBox1.Location = New System.Drawing.Point(59, 888)
        Me.Form3TBox1.Name = "Form3TBox1"
        Me.Form3TBox1.ReadOnly = True
        Me.Form3TBox1.ShortcutsEnabled = False
        Me.Form3TBox1.Size = New System.Drawing.Size(0, 20)
        Me.Form3TBox1.TabIndex = 93
        Me.Form3TBox1.TabStop = False
        Me.Form3TBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form3TBox1.Visible = False
        '
        'Form3LBox1
        '
        Me.Form3LBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Form3LBox1.Location = New System.Drawing.Point(34, 888)
        Me.Form3LBox1.Name = "Form3LBox1"
        Me.Form3LBox1.ReadOnly = True
        Me.Form3LBox1.ShortcutsEnabled = False
        Me.Form3LBox1.Size = New System.Drawing.Size(0, 20)
        Me.Form3LBox1.TabIndex = 92
        Me.Form3LBox1.TabStop = False
        Me.Form3LBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form3LBox1.Visible = False
        '
        'Form2HBox1
        '
        Me.Form2HBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Form2HBox1.Location = New System.Drawing.Point(109, 863)
        Me.Form2HBox1.Name = "Form2HBox1"
        Me.Form2HBox1.ReadOnly = True
        Me.Form2HBox1.ShortcutsEnabled = False
        Me.Form2HBox1.Size = New System.Drawing.Size(0, 20)
        Me.Form2HBox1.TabIndex = 90
        Me.Form2HBox1.TabStop = False
        Me.Form2HBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form2HBox1.Visible = False
        '
        'Form2Box1
        '
        Me.Form2Box1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Form2Box1.Location = New System.Drawing.Point(9, 863)
        Me.Form2Box1.Name = "Form2Box1"
        Me.Form2Box1.ReadOnly = True
        Me.Form2Box1.ShortcutsEnabled = False
        Me.Form2Box1.Size = New System.Drawing.Size(0, 20)
        Me.Form2Box1.TabIndex = 86
        Me.Form2Box1.TabStop = False
        Me.Form2Box1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form2Box1.Visible = False
        '
        'Form2WBox1
        '
        Me.Form2WBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Form2WBox1.Location = New System.Drawing.Point(84, 863)
        Me.Form2WBox1.Name = "Form2WBox1"
        Me.Form2WBox1.ReadOnly = True
        Me.Form2WBox1.ShortcutsEnabled = False
        Me.Form2WBox1.Size = New System.Drawing.Size(0, 20)
        Me.Form2WBox1.TabIndex = 89
        Me.Form2WBox1.TabStop = False
        Me.Form2WBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form2WBox1.Visible = False
        '
        'Form2TBox1
        '
        Me.Form2TBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Form2TBox1.Location = New System.Drawing.Point(59, 863)
        Me.Form2TBox1.Name = "Form2TBox1"
        Me.Form2TBox1.ReadOnly = True
        Me.Form2TBox1.ShortcutsEnabled = False
        Me.Form2TBox1.Size = New System.Drawing.Size(0, 20)
        Me.Form2TBox1.TabIndex = 88
        Me.Form2TBox1.TabStop = False
        Me.Form2TBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form2TBox1.Visible = False
        '
        'Form2LBox1
        '
        Me.Form2LBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Form2LBox1.Location = New System.Drawing.Point(34, 863)
        Me.Form2LBox1.Name = "Form2LBox1"
        Me.Form2LBox1.ReadOnly = True
        Me.Form2LBox1.ShortcutsEnabled = False
        Me.Form2LBox1.Size = New System.Drawing.Size(0, 20)
        Me.Form2LBox1.TabIndex = 87
        Me.Form2LBox1.TabStop = False
        Me.Form2LBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form2LBox1.Visible = False
        '
        'FormPHBox1
        '
        Me.FormPHBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.FormPHBox1.Location = New System.Drawing.Point(109, 838)
        Me.FormPHBox1.Name = "FormPHBox1"
        Me.FormPHBox1.ReadOnly = True
        Me.FormPHBox1.ShortcutsEnabled = False
        Me.FormPHBox1.Size = New System.Drawing.Size(0, 20)
        Me.FormPHBox1.TabIndex = 105
        Me.FormPHBox1.TabStop = False
        Me.FormPHBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FormPHBox1.Visible = False
        '
        'FormPLBox1
        '
        Me.FormPLBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.FormPLBox1.Location = New System.Drawing.Point(34, 838)
        Me.FormPLBox1.Name = "FormPLBox1"
        Me.FormPLBox1.ReadOnly = True
        Me.FormPLBox1.ShortcutsEnabled = False
        Me.FormPLBox1.Size = New System.Drawing.Size(0, 20)
        Me.FormPLBox1.TabIndex = 102
        Me.FormPLBox1.TabStop = False
        Me.FormPLBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FormPLBox1.Visible = False
        '
        'FormPBox1
        '
        Me.FormPBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.FormPBox1.Location = New System.Drawing.Point(9, 838)
        Me.FormPBox1.Name = "FormPBox1"
        Me.FormPBox1.ReadOnly = True
        Me.FormPBox1.ShortcutsEnabled = False
        Me.FormPBox1.Size = New System.Drawing.Size(0, 20)
        Me.FormPBox1.TabIndex = 101
        Me.FormPBox1.TabStop = False
        Me.FormPBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FormPBox1.Visible = False
        '
        'FormPWBox1
        '
        Me.FormPWBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.FormPWBox1.Location = New System.Drawing.Point(84, 838)
        Me.FormPWBox1.Name = "FormPWBox1"
        Me.FormPWBox1.ReadOnly = True
        Me.FormPWBox1.ShortcutsEnabled = False
        Me.FormPWBox1.Size = New System.Drawing.Size(0, 20)
        Me.FormPWBox1.TabIndex = 104
        Me.FormPWBox1.TabStop = False
        Me.FormPWBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FormPWBox1.Visible = False
        '
        'FormPTBox1
        '
        Me.FormPTBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.FormPTBox1.Location = New System.Drawing.Point(59, 838)
        Me.FormPTBox1.Name = "FormPTBox1"
        Me.FormPTBox1.ReadOnly = True
        Me.FormPTBox1.ShortcutsEnabled = False
        Me.FormPTBox1.Size = New System.Drawing.Size(0, 20)
        Me.FormPTBox1.TabIndex = 103
        Me.FormPTBox1.TabStop = False
        Me.FormPTBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FormPTBox1.Visible = False
        '
        'HeightBox0
        '
        Me.HeightBox0.Location = New System.Drawing.Point(159, 838)
        Me.HeightBox0.Name = "HeightBox0"
        Me.HeightBox0.ReadOnly = True
        Me.HeightBox0.Size = New System.Drawing.Size(20, 20)
        Me.HeightBox0.TabIndex = 140
        Me.HeightBox0.TabStop = False
        Me.HeightBox0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HeightBox0.Visible = False
        '
        'WidthBox0
        '
        Me.WidthBox0.Location = New System.Drawing.Point(134, 838)
        Me.WidthBox0.Name = "WidthBox0"
        Me.WidthBox0.ReadOnly = True
        Me.WidthBox0.Size = New System.Drawing.Size(20, 20)
        Me.WidthBox0.TabIndex = 139
        Me.WidthBox0.TabStop = False
        Me.WidthBox0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WidthBox0.Visible = False
        '
        'HeightBox1
        '
        Me.HeightBox1.Location = New System.Drawing.Point(159, 863)
        Me.HeightBox1.Name = "HeightBox1"
        Me.HeightBox1.ReadOnly = True
        Me.HeightBox1.Size = New System.Drawing.Size(20, 20)
        Me.HeightBox1.TabIndex = 138
        Me.HeightBox1.TabStop = False
        Me.HeightBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HeightBox1.Visible = False
        '
        'WidthBox1
        '
        Me.WidthBox1.Location = New System.Drawing.Point(134, 863)
        Me.WidthBox1.Name = "WidthBox1"
        Me.WidthBox1.ReadOnly = True
        Me.WidthBox1.Size = New System.Drawing.Size(20, 20)
        Me.WidthBox1.TabIndex = 137
        Me.WidthBox1.TabStop = False
        Me.WidthBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WidthBox1.Visible = False
        '
        'TimerO
        '
        Me.TimerO.Enabled = True
        Me.TimerO.Interval = 50
        '
        'MenuItems1
        '
        Me.MenuItems1.Enabled = True
        '
        'Form6HBox1
        '
        Me.Form6HBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Form6HBox1.Location = New System.Drawing.Point(109, 963)
        Me.Form6HBox1.Name = "Form6HBox1"
        Me.Form6HBox1.ReadOnly = True
        Me.Form6HBox1.ShortcutsEnabled = False
        Me.Form6HBox1.Size = New System.Drawing.Size(0, 20)
        Me.Form6HBox1.TabIndex = 200
        Me.Form6HBox1.TabStop = False
        Me.Form6HBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form6HBox1.Visible = False
        '
        'Form6Box1
        '
        Me.Form6Box1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Form6Box1.Location = New System.Drawing.Point(9, 963)
        Me.Form6Box1.Name = "Form6Box1"
        Me.Form6Box1.ReadOnly = True
        Me.Form6Box1.ShortcutsEnabled = False
        Me.Form6Box1.Size = New System.Drawing.Size(0, 20)
        Me.Form6Box1.TabIndex = 196
        Me.Form6Box1.TabStop = False
        Me.Form6Box1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form6Box1.Visible = False
        '
        'Form6WBox1
        '
        Me.Form6WBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Form6WBox1.Location = New System.Drawing.Point(84, 963)
        Me.Form6WBox1.Name = "Form6WBox1"
        Me.Form6WBox1.ReadOnly = True
        Me.Form6WBox1.ShortcutsEnabled = False
        Me.Form6WBox1.Size = New System.Drawing.Size(0, 20)
        Me.Form6WBox1.TabIndex = 199
        Me.Form6WBox1.TabStop = False
        Me.Form6WBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form6WBox1.Visible = False
        '
        'Form6TBox1
        '
        Me.Form6TBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Form6TBox1.Location = New System.Drawing.Point(59, 963)
        Me.Form6TBox1.Name = "Form6TBox1"
        Me.Form6TBox1.ReadOnly = True
        Me.Form6TBox1.ShortcutsEnabled = False
        Me.Form6TBox1.Size = New System.Drawing.Size(0, 20)
        Me.Form6TBox1.TabIndex = 198
        Me.Form6TBox1.TabStop = False
        Me.Form6TBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form6TBox1.Visible = False
        '
        'Form6LBox1
        '
        Me.Form6LBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Form6LBox1.Location = New System.Drawing.Point(34, 963)
        Me.Form6LBox1.Name = "Form6LBox1"
        Me.Form6LBox1.ReadOnly = True
        Me.Form6LBox1.ShortcutsEnabled = False
        Me.Form6LBox1.Size = New System.Drawing.Size(0, 20)
        Me.Form6LBox1.TabIndex = 197
        Me.Form6LBox1.TabStop = False
        Me.Form6LBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form6LBox1.Visible = False
        '
        'Form5HBox1
        '
        Me.Form5HBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Form5HBox1.Location = New System.Drawing.Point(109, 938)
        Me.Form5HBox1.Name = "Form5HBox1"
        Me.Form5HBox1.ReadOnly = True
        Me.Form5HBox1.ShortcutsEnabled = False
        Me.Form5HBox1.Size = New System.Drawing.Size(0, 20)
        Me.Form5HBox1.TabIndex = 210
        Me.Form5HBox1.TabStop = False
        Me.Form5HBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form5HBox1.Visible = False
        '
        'Form5Box1
        '
        Me.Form5Box1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Form5Box1.Location = New System.Drawing.Point(9, 938)
        Me.Form5Box1.Name = "Form5Box1"
        Me.Form5Box1.ReadOnly = True
        Me.Form5Box1.ShortcutsEnabled = False
        Me.Form5Box1.Size = New System.Drawing.Size(0, 20)
        Me.Form5Box1.TabIndex = 206
        Me.Form5Box1.TabStop = False
        Me.Form5Box1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form5Box1.Visible = False
        '
        'Form5WBox1
        '
        Me.Form5WBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Form5WBox1.Location = New System.Drawing.Point(84, 938)
        Me.Form5WBox1.Name = "Form5WBox1"
        Me.Form5WBox1.ReadOnly = True
        Me.Form5WBox1.ShortcutsEnabled = False
        Me.Form5WBox1.Size = New System.Drawing.Size(0, 20)
        Me.Form5WBox1.TabIndex = 209
        Me.Form5WBox1.TabStop = False
        Me.Form5WBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form5WBox1.Visible = False
        '
        'Form5TBox1
        '
        Me.Form5TBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Form5TBox1.Location = New System.Drawing.Point(59, 938)
        Me.Form5TBox1.Name = "Form5TBox1"
        Me.Form5TBox1.ReadOnly = True
        Me.Form5TBox1.ShortcutsEnabled = False
        Me.Form5TBox1.Size = New System.Drawing.Size(0, 20)
        Me.Form5TBox1.TabIndex = 208
        Me.Form5TBox1.TabStop = False
        Me.Form5TBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form5TBox1.Visible = False
        '
        'Form5LBox1
        '
        Me.Form5LBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Form5LBox1.Location = New System.Drawing.Point(34, 938)
        Me.Form5LBox1.Name = "Form5LBox1"
        Me.Form5LBox1.ReadOnly = True
        Me.Form5LBox1.ShortcutsEnabled = False
        Me.Form5LBox1.Size = New System.Drawing.Size(0, 20)
        Me.Form5LBox1.TabIndex = 207
        Me.Form5LBox1.TabStop = False
        Me.Form5LBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form5LBox1.Visible = False
        '
        'ToolTip1
        '
        Me.ToolTip1.ShowAlways = True
        '
        'ColorButton1a
        '
        Me.ColorButton1a.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ColorButton1a.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ColorButton1a.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ColorButton1a.FlatAppearance.BorderSize = 0
        Me.ColorButton1a.Location = New System.Drawing.Point(545, 40)
        Me.ColorButton1a.Name = "ColorButton1a"
        Me.ColorButton1a.Size = New System.Drawing.Size(50, 23)
        Me.ColorButton1a.TabIndex = 262
        Me.ColorButton1a.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ColorButton1a, "Click to choose a highlight color")
        Me.ColorButton1a.UseVisualStyleBackColor = False
        '
        'GoButton1
        '
        Me.GoButton1.Enabled = False
        Me.GoButton1.Location = New System.Drawing.Point(470, 40)
        Me.GoButton1.Name = "GoButton1"
        Me.GoButton1.Size = New System.Drawing.Size(60, 23)
        Me.GoButton1.TabIndex = 8
        Me.GoButton1.Text = "Go"
        Me.ToolTip1.SetToolTip(Me.GoButton1, "Click to make words")
        Me.GoButton1.UseVisualStyleBackColor = True
        '
        'ListView1
        '
        Me.ListView1.Alignment = System.Windows.Forms.ListViewAlignment.Default
        Me.ListView1.CheckBoxes = True
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.ListView1.ContextMenuStrip = Me.ContextMenuStrip2
        Me.ListView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListView1.HideSelection = False
        Me.ListView1.LabelEdit = True
        Me.ListView1.Location = New System.Drawing.Point(10, 145)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(150, 290)
        Me.ListView1.TabIndex = 10
        Me.ListView1.TabStop = False
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Keywords"
        Me.ColumnHeader1.Width = 129
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RemoveKeyContextMenuItem2, Me.DelAllKeyContextMenuItem2, Me.ToolStripSeparator4, Me.EnableAllContextMenuItem2, Me.DisableAllContextMenuItem2, Me.ToolStripSeparator12, Me.LowercaseContextMenuItem2, Me.UppercaseContextMenuItem2, Me.ToolStripSeparator14, Me.FirstUppercaseContextMenuItem2})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(195, 176)
        '
        'RemoveKeyContextMenuItem2
        '
        Me.RemoveKeyContextMenuItem2.Name = "RemoveKeyContextMenuItem2"
        Me.RemoveKeyContextMenuItem2.Size = New System.Drawing.Size(194, 22)
        Me.RemoveKeyContextMenuItem2.Text = "Remove Keyword"
        '
        'DelAllKeyContextMenuItem2
        '
        Me.DelAllKeyContextMenuItem2.Name = "DelAllKeyContextMenuItem2"
        Me.DelAllKeyContextMenuItem2.Size = New System.Drawing.Size(194, 22)
        Me.DelAllKeyContextMenuItem2.Text = "Delete All Keywords"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(191, 6)
        '
        'EnableAllContextMenuItem2
        '
        Me.EnableAllContextMenuItem2.Name = "EnableAllContextMenuItem2"
        Me.EnableAllContextMenuItem2.Size = New System.Drawing.Size(194, 22)
        Me.EnableAllContextMenuItem2.Text = "Enable All"
        '
        'DisableAllContextMenuItem2
        '
        Me.DisableAllContextMenuItem2.Name = "DisableAllContextMenuItem2"
        Me.DisableAllContextMenuItem2.Size = New System.Drawing.Size(194, 22)
        Me.DisableAllContextMenuItem2.Text = "Disable All"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(191, 6)
        '
        'LowercaseContextMenuItem2
        '
        Me.LowercaseContextMenuItem2.Name = "LowercaseContextMenuItem2"
        Me.LowercaseContextMenuItem2.Size = New System.Drawing.Size(194, 22)
        Me.LowercaseContextMenuItem2.Text = "All To Lowercase"
        '
        'UppercaseContextMenuItem2
        '
        Me.UppercaseContextMenuItem2.Name = "UppercaseContextMenuItem2"
        Me.UppercaseContextMenuItem2.Size = New System.Drawing.Size(194, 22)
        Me.UppercaseContextMenuItem2.Text = "All To Uppercase"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(191, 6)
        '
        'FirstUppercaseContextMenuItem2
        '
        Me.FirstUppercaseContextMenuItem2.Name = "FirstUppercaseContextMenuItem2"
        Me.FirstUppercaseContextMenuItem2.Size = New System.Drawing.Size(194, 22)
        Me.FirstUppercaseContextMenuItem2.Text = "First Letter To Uppercase"
        '
        'AddButton1
        '
        Me.AddButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AddButton1.Enabled = False
        Me.AddButton1.Location = New System.Drawing.Point(130, 438)
        Me.AddButton1.Name = "AddButton1"
        Me.AddButton1.Size = New System.Drawing.Size(30, 23)
        Me.AddButton1.TabIndex = 12
        Me.AddButton1.Text = "+"
        Me.AddButton1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Lavender
        Me.Label1.Location = New System.Drawing.Point(20, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 20)
        Me.Label1.TabIndex = 216
        Me.Label1.Text = "Base word: "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Lavender
        Me.Label2.Location = New System.Drawing.Point(20, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 20)
        Me.Label2.TabIndex = 218
        Me.Label2.Text = "Separator: "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BaseBoxF1
        '
        Me.BaseBoxF1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.BaseBoxF1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.BaseBoxF1.EnterFocusColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BaseBoxF1.Location = New System.Drawing.Point(90, 40)
        Me.BaseBoxF1.Mandatory = False
        Me.BaseBoxF1.MandatoryColor = System.Drawing.Color.Empty
        Me.BaseBoxF1.Name = "BaseBoxF1"
        Me.BaseBoxF1.NumbersOnly = False
        Me.BaseBoxF1.Size = New System.Drawing.Size(120, 20)
        Me.BaseBoxF1.TabIndex = 1
        '
        'SeparateBoxF1
        '
        Me.SeparateBoxF1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.SeparateBoxF1.EnterFocusColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SeparateBoxF1.Location = New System.Drawing.Point(90, 65)
        Me.SeparateBoxF1.Mandatory = False
        Me.SeparateBoxF1.MandatoryColor = System.Drawing.Color.Empty
        Me.SeparateBoxF1.Name = "SeparateBoxF1"
        Me.SeparateBoxF1.NumbersOnly = False
        Me.SeparateBoxF1.Size = New System.Drawing.Size(30, 20)
        Me.SeparateBoxF1.TabIndex = 2
        Me.SeparateBoxF1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AddBoxF1
        '
        Me.AddBoxF1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AddBoxF1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.AddBoxF1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.AddBoxF1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.AddBoxF1.EnterFocusColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AddBoxF1.Location = New System.Drawing.Point(10, 440)
        Me.AddBoxF1.Mandatory = False
        Me.AddBoxF1.MandatoryColor = System.Drawing.Color.Empty
        Me.AddBoxF1.Name = "AddBoxF1"
        Me.AddBoxF1.NumbersOnly = False
        Me.AddBoxF1.Size = New System.Drawing.Size(115, 20)
        Me.AddBoxF1.TabIndex = 11
        '
        'GoKeyT1
        '
        Me.GoKeyT1.Enabled = True
        Me.GoKeyT1.Interval = 250
        '
        'KeywordsT1
        '
        Me.KeywordsT1.Enabled = True
        Me.KeywordsT1.Interval = 250
        '
        'StatusStrip1
        '
        Me.StatusStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 463)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(700, 22)
        Me.StatusStrip1.TabIndex = 229
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.LightSalmon
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(196, 17)
        Me.ToolStripStatusLabel1.Text = "Please enable one or more keywords     "
        Me.ToolStripStatusLabel1.Visible = False
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.ForeColor = System.Drawing.Color.LightSalmon
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(132, 17)
        Me.ToolStripStatusLabel2.Text = "Please set a base word     "
        Me.ToolStripStatusLabel2.Visible = False
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.ForeColor = System.Drawing.Color.LightSalmon
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(188, 17)
        Me.ToolStripStatusLabel3.Text = "Keyword contains illegal characters     "
        Me.ToolStripStatusLabel3.Visible = False
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.ForeColor = System.Drawing.Color.LightSalmon
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(197, 17)
        Me.ToolStripStatusLabel4.Text = "Base word contains illegal characters     "
        Me.ToolStripStatusLabel4.Visible = False
        '
        'ListView2
        '
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2})
        Me.ListView2.FullRowSelect = True
        Me.ListView2.GridLines = True
        Me.ListView2.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListView2.Location = New System.Drawing.Point(35, 230)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(120, 105)
        Me.ListView2.TabIndex = 230
        Me.ListView2.TabStop = False
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        Me.ListView2.Visible = False
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Keywords"
        Me.ColumnHeader2.Width = 116
        '
        'RadioButton1a
        '
        Me.RadioButton1a.AutoSize = True
        Me.RadioButton1a.Location = New System.Drawing.Point(20, 20)
        Me.RadioButton1a.Name = "RadioButton1a"
        Me.RadioButton1a.Size = New System.Drawing.Size(139, 17)
        Me.RadioButton1a.TabIndex = 5
        Me.RadioButton1a.TabStop = True
        Me.RadioButton1a.Text = "Base followed keywords"
        Me.RadioButton1a.UseVisualStyleBackColor = True
        '
        'RadioButton1b
        '
        Me.RadioButton1b.AutoSize = True
        Me.RadioButton1b.Location = New System.Drawing.Point(20, 42)
        Me.RadioButton1b.Name = "RadioButton1b"
        Me.RadioButton1b.Size = New System.Drawing.Size(165, 17)
        Me.RadioButton1b.TabIndex = 6
        Me.RadioButton1b.Text = "Base preceeded by keywords"
        Me.RadioButton1b.UseVisualStyleBackColor = True
        '
        'RadioButton1c
        '
        Me.RadioButton1c.AutoSize = True
        Me.RadioButton1c.Checked = True
        Me.RadioButton1c.Location = New System.Drawing.Point(20, 64)
        Me.RadioButton1c.Name = "RadioButton1c"
        Me.RadioButton1c.Size = New System.Drawing.Size(47, 17)
        Me.RadioButton1c.TabIndex = 7
        Me.RadioButton1c.TabStop = True
        Me.RadioButton1c.Text = "Both"
        Me.RadioButton1c.UseVisualStyleBackColor = True
        '
        'ListView3
        '
        Me.ListView3.ContextMenuStrip = Me.ContextMenuStrip3
        Me.ListView3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView3.GridLines = True
        Me.ListView3.HideSelection = False
        Me.ListView3.LabelEdit = True
        Me.ListView3.Location = New System.Drawing.Point(170, 145)
        Me.ListView3.MultiSelect = False
        Me.ListView3.Name = "ListView3"
        Me.ListView3.Size = New System.Drawing.Size(520, 315)
        Me.ListView3.TabIndex = 20
        Me.ListView3.TabStop = False
        Me.ListView3.UseCompatibleStateImageBehavior = False
        Me.ListView3.View = System.Windows.Forms.View.List
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HighlightWordToolStripMenuItem, Me.UnhighlightWordToolStripMenuItem, Me.UnhighlightAllToolStripMenuItem, Me.ToolStripSeparator15, Me.CopyWordToolStripMenuItem, Me.ToolStripSeparator16, Me.SearchGoogleToolStripMenuItem, Me.SearchBingToolStripMenuItem})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip3"
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(200, 148)
        '
        'HighlightWordToolStripMenuItem
        '
        Me.HighlightWordToolStripMenuItem.Image = My.Resources.Resources.PaintMe1_16
        Me.HighlightWordToolStripMenuItem.Name = "HighlightWordToolStripMenuItem"
        Me.HighlightWordToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.HighlightWordToolStripMenuItem.Text = "Highlight Word"
        '
        'UnhighlightWordToolStripMenuItem
        '
        Me.UnhighlightWordToolStripMenuItem.Image = My.Resources.Resources.PaintMe00_16
        Me.UnhighlightWordToolStripMenuItem.Name = "UnhighlightWordToolStripMenuItem"
        Me.UnhighlightWordToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.UnhighlightWordToolStripMenuItem.Text = "Unhighlight Word"
        '
        'UnhighlightAllToolStripMenuItem
        '
        Me.UnhighlightAllToolStripMenuItem.Image = My.Resources.Resources.PaintMe0_16
        Me.UnhighlightAllToolStripMenuItem.Name = "UnhighlightAllToolStripMenuItem"
        Me.UnhighlightAllToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.UnhighlightAllToolStripMenuItem.Text = "Unhighlight All Words"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(196, 6)
        '
        'CopyWordToolStripMenuItem
        '
        Me.CopyWordToolStripMenuItem.Image = My.Resources.Resources.CopyHS
        Me.CopyWordToolStripMenuItem.Name = "CopyWordToolStripMenuItem"
        Me.CopyWordToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.CopyWordToolStripMenuItem.Text = "Copy Word To Clipboard"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(196, 6)
        '
        'SearchGoogleToolStripMenuItem
        '
        Me.SearchGoogleToolStripMenuItem.Image = My.Resources.Resources.SearchWebHS
        Me.SearchGoogleToolStripMenuItem.Name = "SearchGoogleToolStripMenuItem"
        Me.SearchGoogleToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.SearchGoogleToolStripMenuItem.Text = "Search Word With Google"
        '
        'SearchBingToolStripMenuItem
        '
        Me.SearchBingToolStripMenuItem.Image = My.Resources.Resources.SearchWebHS
        Me.SearchBingToolStripMenuItem.Name = "SearchBingToolStripMenuItem"
        Me.SearchBingToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.SearchBingToolStripMenuItem.Text = "Search Word With Bing"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox1.Controls.Add(Me.RadioButton1a)
        Me.GroupBox1.Controls.Add(Me.RadioButton1b)
        Me.GroupBox1.Controls.Add(Me.RadioButton1c)
        Me.GroupBox1.Location = New System.Drawing.Point(240, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 90)
        Me.GroupBox1.TabIndex = 235
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Combinations"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Lavender
        Me.CheckBox1.Location = New System.Drawing.Point(20, 95)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(76, 17)
        Me.CheckBox1.TabIndex = 3
        Me.CheckBox1.Text = "Sort words"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'RadioButton2a
        '
        Me.RadioButton2a.AutoSize = True
        Me.RadioButton2a.BackColor = System.Drawing.Color.Lavender
        Me.RadioButton2a.Checked = True
        Me.RadioButton2a.Location = New System.Drawing.Point(105, 95)
        Me.RadioButton2a.Name = "RadioButton2a"
        Me.RadioButton2a.Size = New System.Drawing.Size(46, 17)
        Me.RadioButton2a.TabIndex = 3
        Me.RadioButton2a.TabStop = True
        Me.RadioButton2a.Text = "ASC"
        Me.RadioButton2a.UseVisualStyleBackColor = False
        Me.RadioButton2a.Visible = False
        '
        'RadioButton2b
        '
        Me.RadioButton2b.AutoSize = True
        Me.RadioButton2b.BackColor = System.Drawing.Color.Lavender
        Me.RadioButton2b.Location = New System.Drawing.Point(165, 95)
        Me.RadioButton2b.Name = "RadioButton2b"
        Me.RadioButton2b.Size = New System.Drawing.Size(47, 17)
        Me.RadioButton2b.TabIndex = 4
        Me.RadioButton2b.TabStop = True
        Me.RadioButton2b.Text = "DSC"
        Me.RadioButton2b.UseVisualStyleBackColor = False
        Me.RadioButton2b.Visible = False
        '
        'ListView3b
        '
        Me.ListView3b.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3})
        Me.ListView3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.ListView3b.GridLines = True
        Me.ListView3b.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListView3b.Location = New System.Drawing.Point(578, 191)
        Me.ListView3b.MultiSelect = False
        Me.ListView3b.Name = "ListView3b"
        Me.ListView3b.Size = New System.Drawing.Size(97, 225)
        Me.ListView3b.TabIndex = 239
        Me.ListView3b.TabStop = False
        Me.ListView3b.UseCompatibleStateImageBehavior = False
        Me.ListView3b.View = System.Windows.Forms.View.Details
        Me.ListView3b.Visible = False
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Highlight on/off"
        Me.ColumnHeader3.Width = 93
        '
        'ColorButton1b
        '
        Me.ColorButton1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ColorButton1b.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ColorButton1b.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ColorButton1b.Location = New System.Drawing.Point(645, 40)
        Me.ColorButton1b.Name = "ColorButton1b"
        Me.ColorButton1b.Size = New System.Drawing.Size(30, 23)
        Me.ColorButton1b.TabIndex = 263
        Me.ColorButton1b.TabStop = False
        Me.ColorButton1b.UseVisualStyleBackColor = False
        Me.ColorButton1b.Visible = False
        '
        'ListViewG2
        '
        Me.ListViewG2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15})
        Me.ListViewG2.FullRowSelect = True
        Me.ListViewG2.GridLines = True
        Me.ListViewG2.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListViewG2.HideSelection = False
        Me.ListViewG2.Location = New System.Drawing.Point(342, 196)
        Me.ListViewG2.MultiSelect = False
        Me.ListViewG2.Name = "ListViewG2"
        Me.ListViewG2.Size = New System.Drawing.Size(100, 165)
        Me.ListViewG2.TabIndex = 265
        Me.ListViewG2.TabStop = False
        Me.ListViewG2.UseCompatibleStateImageBehavior = False
        Me.ListViewG2.View = System.Windows.Forms.View.Details
        Me.ListViewG2.Visible = False
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "Keyword"
        Me.ColumnHeader11.Width = 93
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "TotalSecs"
        Me.ColumnHeader12.Width = 0
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "X1"
        Me.ColumnHeader13.Width = 0
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "X2"
        Me.ColumnHeader14.Width = 0
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "X3"
        Me.ColumnHeader15.Width = 0
        '
        'ListViewG1
        '
        Me.ListViewG1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8})
        Me.ListViewG1.FullRowSelect = True
        Me.ListViewG1.GridLines = True
        Me.ListViewG1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListViewG1.HideSelection = False
        Me.ListViewG1.Location = New System.Drawing.Point(216, 196)
        Me.ListViewG1.MultiSelect = False
        Me.ListViewG1.Name = "ListViewG1"
        Me.ListViewG1.Size = New System.Drawing.Size(120, 220)
        Me.ListViewG1.TabIndex = 264
        Me.ListViewG1.TabStop = False
        Me.ListViewG1.UseCompatibleStateImageBehavior = False
        Me.ListViewG1.View = System.Windows.Forms.View.Details
        Me.ListViewG1.Visible = False
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Groups"
        Me.ColumnHeader4.Width = 79
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "TotalSecs"
        Me.ColumnHeader5.Width = 0
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "X1"
        Me.ColumnHeader6.Width = 0
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "X2"
        Me.ColumnHeader7.Width = 0
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "X3"
        Me.ColumnHeader8.Width = 0
        '
        'TUndoT1
        '
        Me.TUndoT1.Enabled = True
        Me.TUndoT1.Interval = 250
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Lavender
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(10, 30)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(680, 110)
        Me.PictureBox1.TabIndex = 211
        Me.PictureBox1.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackgroundImage = My.Resources.Resources.BackgroundN
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1, Me.EditToolStripMenuItem1, Me.KeywordsToolStripMenuItem, Me.GroupToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(700, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadToolStripMenuItem, Me.SaveToolStripMenuItem, Me.ToolStripSeparator2, Me.ExportToolStripMenuItem, Me.toolStripSeparator8, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        Me.FileToolStripMenuItem1.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem1.Text = "&File"
        '
        'LoadToolStripMenuItem
        '
        Me.LoadToolStripMenuItem.Enabled = False
        Me.LoadToolStripMenuItem.Image = My.Resources.Resources.loadHS
        Me.LoadToolStripMenuItem.Name = "LoadToolStripMenuItem"
        Me.LoadToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.LoadToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.LoadToolStripMenuItem.Text = "Load Last Keywords"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Enabled = False
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.SaveToolStripMenuItem.Text = "&Save Keywords"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(228, 6)
        '
        'ExportToolStripMenuItem
        '
        Me.ExportToolStripMenuItem.Enabled = False
        Me.ExportToolStripMenuItem.Image = My.Resources.Resources.exportHS
        Me.ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        Me.ExportToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.ExportToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.ExportToolStripMenuItem.Text = "&Export Words As Text File"
        '
        'toolStripSeparator8
        '
        Me.toolStripSeparator8.Name = "toolStripSeparator8"
        Me.toolStripSeparator8.Size = New System.Drawing.Size(228, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'EditToolStripMenuItem1
        '
        Me.EditToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.RedoToolStripMenuItem, Me.toolStripSeparator10, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.toolStripSeparator11, Me.SelectAllToolStripMenuItem})
        Me.EditToolStripMenuItem1.Name = "EditToolStripMenuItem1"
        Me.EditToolStripMenuItem1.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem1.Text = "&Edit"
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Image = My.Resources.Resources.Edit_UndoHS
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.UndoToolStripMenuItem.Text = "&Undo"
        '
        'RedoToolStripMenuItem
        '
        Me.RedoToolStripMenuItem.Image = My.Resources.Resources.Edit_RedoHS
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        Me.RedoToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.RedoToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.RedoToolStripMenuItem.Text = "&Redo"
        '
        'toolStripSeparator10
        '
        Me.toolStripSeparator10.Name = "toolStripSeparator10"
        Me.toolStripSeparator10.Size = New System.Drawing.Size(159, 6)
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Image = CType(resources.GetObject("CutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.CutToolStripMenuItem.Text = "Cu&t"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Image = CType(resources.GetObject("CopyToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.CopyToolStripMenuItem.Text = "&Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Image = CType(resources.GetObject("PasteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.PasteToolStripMenuItem.Text = "&Paste"
        '
        'toolStripSeparator11
        '
        Me.toolStripSeparator11.Name = "toolStripSeparator11"
        Me.toolStripSeparator11.Size = New System.Drawing.Size(159, 6)
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select &All"
        '
        'KeywordsToolStripMenuItem
        '
        Me.KeywordsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RemoveKeyToolStripMenuItem, Me.DeleteAllKeyToolStripMenuItem, Me.ToolStripSeparator6, Me.EnableAllToolStripMenuItem, Me.DisableAllToolStripMenuItem, Me.ToolStripSeparator7, Me.LowercaseToolStripMenuItem, Me.UppercaseToolStripMenuItem, Me.ToolStripSeparator13, Me.FirstUpperToolStripMenuItem})
        Me.KeywordsToolStripMenuItem.Name = "KeywordsToolStripMenuItem"
        Me.KeywordsToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.KeywordsToolStripMenuItem.Text = "&Keyword"
        '
        'RemoveKeyToolStripMenuItem
        '
        Me.RemoveKeyToolStripMenuItem.Name = "RemoveKeyToolStripMenuItem"
        Me.RemoveKeyToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.RemoveKeyToolStripMenuItem.Text = "&Remove Keyword"
        '
        'DeleteAllKeyToolStripMenuItem
        '
        Me.DeleteAllKeyToolStripMenuItem.Name = "DeleteAllKeyToolStripMenuItem"
        Me.DeleteAllKeyToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.DeleteAllKeyToolStripMenuItem.Text = "&Delete All Keywords"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(191, 6)
        '
        'EnableAllToolStripMenuItem
        '
        Me.EnableAllToolStripMenuItem.Name = "EnableAllToolStripMenuItem"
        Me.EnableAllToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.EnableAllToolStripMenuItem.Text = "&Enable All"
        '
        'DisableAllToolStripMenuItem
        '
        Me.DisableAllToolStripMenuItem.Name = "DisableAllToolStripMenuItem"
        Me.DisableAllToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.DisableAllToolStripMenuItem.Text = "Disable &All"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(191, 6)
        '
        'LowercaseToolStripMenuItem
        '
        Me.LowercaseToolStripMenuItem.Name = "LowercaseToolStripMenuItem"
        Me.LowercaseToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.LowercaseToolStripMenuItem.Text = "All To &Lowercase"
        '
        'UppercaseToolStripMenuItem
        '
        Me.UppercaseToolStripMenuItem.Name = "UppercaseToolStripMenuItem"
        Me.UppercaseToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.UppercaseToolStripMenuItem.Text = "All To &Uppercase"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(191, 6)
        '
        'FirstUpperToolStripMenuItem
        '
        Me.FirstUpperToolStripMenuItem.Name = "FirstUpperToolStripMenuItem"
        Me.FirstUpperToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.FirstUpperToolStripMenuItem.Text = "&First Letter To Uppercase"
        '
        'GroupToolStripMenuItem
        '
        Me.GroupToolStripMenuItem.Name = "GroupToolStripMenuItem"
        Me.GroupToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.GroupToolStripMenuItem.Text = "&Group"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MyAppsWebsiteToolStripMenuItem, Me.UsersGuideToolStripMenuItem, Me.VersionHistoryToolStripMenuItem, Me.SupportToolStripMenuItem, Me.ToolStripSeparator1, Me.PreferencesToolStripMenuItem, Me.AboutMyAppToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'MyAppsWebsiteToolStripMenuItem
        '
        Me.MyAppsWebsiteToolStripMenuItem.Image = My.Resources.Resources.Web
        Me.MyAppsWebsiteToolStripMenuItem.Name = "MyAppsWebsiteToolStripMenuItem"
        Me.MyAppsWebsiteToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.MyAppsWebsiteToolStripMenuItem.Text = "KeyMux's &Website"
        '
        'UsersGuideToolStripMenuItem
        '
        Me.UsersGuideToolStripMenuItem.Name = "UsersGuideToolStripMenuItem"
        Me.UsersGuideToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.UsersGuideToolStripMenuItem.Text = "&User's Guide"
        '
        'VersionHistoryToolStripMenuItem
        '
        Me.VersionHistoryToolStripMenuItem.Name = "VersionHistoryToolStripMenuItem"
        Me.VersionHistoryToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.VersionHistoryToolStripMenuItem.Text = "&Version History"
        '
        'SupportToolStripMenuItem
        '
        Me.SupportToolStripMenuItem.Image = My.Resources.Resources.Help
        Me.SupportToolStripMenuItem.Name = "SupportToolStripMenuItem"
        Me.SupportToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.SupportToolStripMenuItem.Text = "&Support"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(163, 6)
        '
        'PreferencesToolStripMenuItem
        '
        Me.PreferencesToolStripMenuItem.Name = "PreferencesToolStripMenuItem"
        Me.PreferencesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.K), System.Windows.Forms.Keys)
        Me.PreferencesToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.PreferencesToolStripMenuItem.Text = "&Preferences"
        '
        'AboutMyAppToolStripMenuItem
        '
        Me.AboutMyAppToolStripMenuItem.Name = "AboutMyAppToolStripMenuItem"
        Me.AboutMyAppToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.AboutMyAppToolStripMenuItem.Text = "&About KeyMux"
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(700, 485)
        Me.Controls.Add(Me.ListViewG2)
        Me.Controls.Add(Me.ListViewG1)
        Me.Controls.Add(Me.ColorButton1a)
        Me.Controls.Add(Me.ColorButton1b)
        Me.Controls.Add(Me.RadioButton2b)
        Me.Controls.Add(Me.RadioButton2a)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.ListView3b)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ListView3)
        Me.Controls.Add(Me.ListView2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GoButton1)
        Me.Controls.Add(Me.AddBoxF1)
        Me.Controls.Add(Me.SeparateBoxF1)
        Me.Controls.Add(Me.BaseBoxF1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AddButton1)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Form5HBox1)
        Me.Controls.Add(Me.Form5Box1)
        Me.Controls.Add(Me.Form5WBox1)
        Me.Controls.Add(Me.Form5TBox1)
        Me.Controls.Add(Me.Form5LBox1)
        Me.Controls.Add(Me.Form6HBox1)
        Me.Controls.Add(Me.Form6Box1)
        Me.Controls.Add(Me.Form6WBox1)
        Me.Controls.Add(Me.Form6TBox1)
        Me.Controls.Add(Me.Form6LBox1)
        Me.Controls.Add(Me.HeightBox0)
        Me.Controls.Add(Me.WidthBox0)
        Me.Controls.Add(Me.HeightBox1)
        Me.Controls.Add(Me.WidthBox1)
        Me.Controls.Add(Me.FormPBox1)
        Me.Controls.Add(Me.FormPHBox1)
        Me.Controls.Add(Me.FormPLBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.FormPWBox1)
        Me.Controls.Add(Me.FormPTBox1)
        Me.Controls.Add(Me.Form2Box1)
        Me.Controls.Add(Me.Form4HBox1)
        Me.Controls.Add(Me.Form4Box1)
        Me.Controls.Add(Me.Form4WBox1)
        Me.Controls.Add(Me.Form4TBox1)
        Me.Controls.Add(Me.Form4LBox1)
        Me.Controls.Add(Me.Form3HBox1)
        Me.Controls.Add(Me.Form3Box1)
        Me.Controls.Add(Me.Form3WBox1)
        Me.Controls.Add(Me.Form3TBox1)
        Me.Controls.Add(Me.Form3LBox1)
        Me.Controls.Add(Me.Form2HBox1)
        Me.Controls.Add(Me.Form2WBox1)
        Me.Controls.Add(Me.Form2TBox1)
        Me.Controls.Add(Me.Form2LBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(716, 360)
        Me.Name = "Form1"
        Me.Opacity = 0R
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.Text = "Form1"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
