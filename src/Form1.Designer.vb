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
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolButton8 = New System.Windows.Forms.Button()
        Me.ToolButton7 = New System.Windows.Forms.Button()
        Me.ToolButton6 = New System.Windows.Forms.Button()
        Me.ToolButton5 = New System.Windows.Forms.Button()
        Me.ToolButton4 = New System.Windows.Forms.Button()
        Me.ToolButton3 = New System.Windows.Forms.Button()
        Me.ToolButton2 = New System.Windows.Forms.Button()
        Me.OutBoxR1 = New System.Windows.Forms.RichTextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.CheckBoxB1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxI1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxU1 = New System.Windows.Forms.CheckBox()
        Me.DefaultButton1 = New System.Windows.Forms.Button()
        Me.ClearButton1 = New System.Windows.Forms.Button()
        Me.ColorButton0 = New System.Windows.Forms.Button()
        Me.TSizeBox1 = New System.Windows.Forms.TextBox()
        Me.CheckBoxS1 = New System.Windows.Forms.CheckBox()
        Me.ListBoxA1 = New System.Windows.Forms.ListBox()
        Me.ListBoxC1 = New System.Windows.Forms.ListBox()
        Me.ListBoxH1 = New System.Windows.Forms.ListBox()
        Me.ListViewS1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ListViewS2 = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Form5IBox1 = New System.Windows.Forms.TextBox()
        Me.Form1aLBox1 = New System.Windows.Forms.TextBox()
        Me.Form1aBox1 = New System.Windows.Forms.TextBox()
        Me.Form1aTBox1 = New System.Windows.Forms.TextBox()
        Me.Form1bLBox1 = New System.Windows.Forms.TextBox()
        Me.Form1bBox1 = New System.Windows.Forms.TextBox()
        Me.Form1bTBox1 = New System.Windows.Forms.TextBox()
        Me.Form1cLBox1 = New System.Windows.Forms.TextBox()
        Me.Form1cBox1 = New System.Windows.Forms.TextBox()
        Me.Form1cTBox1 = New System.Windows.Forms.TextBox()
        Me.Form1dLBox1 = New System.Windows.Forms.TextBox()
        Me.Form1dBox1 = New System.Windows.Forms.TextBox()
        Me.Form1dTBox1 = New System.Windows.Forms.TextBox()
        Me.Form1eLBox1 = New System.Windows.Forms.TextBox()
        Me.Form1eBox1 = New System.Windows.Forms.TextBox()
        Me.Form1eTBox1 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label0 = New System.Windows.Forms.Label()
        Me.SearchTimer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ShiftBox1 = New System.Windows.Forms.TextBox()
        Me.ColorButton1 = New System.Windows.Forms.Button()
        Me.ToolButton1 = New System.Windows.Forms.Button()
        Me.PictureBoxT = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.SymbolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowSymbolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SymbolsFollowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SymbolsNotFollowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShiftRightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShiftLeftToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyAppsWebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsersGuideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VersionHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PreferencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutMyAppToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Form1fLBox1 = New System.Windows.Forms.TextBox()
        Me.Form1fBox1 = New System.Windows.Forms.TextBox()
        Me.Form1fTBox1 = New System.Windows.Forms.TextBox()
        Me.Form1gLBox1 = New System.Windows.Forms.TextBox()
        Me.Form1gBox1 = New System.Windows.Forms.TextBox()
        Me.Form1gTBox1 = New System.Windows.Forms.TextBox()
        Me.IndexGBox1 = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PictureBoxT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        'Timer1
        Me.Timer1.Enabled = True
        'ContextMenuStrip1
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem1, Me.RedoToolStripMenuItem1, Me.ToolStripSeparator3, Me.CutToolStripMenuItem1, Me.CopyToolStripMenuItem1, Me.PasteToolStripMenuItem1, Me.ToolStripSeparator5, Me.SelectAllToolStripMenuItem1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(125, 148)
        'UndoToolStripMenuItem1
        Me.UndoToolStripMenuItem1.Image = My.Resources.Resources.Edit_UndoHS
        Me.UndoToolStripMenuItem1.Name = "UndoToolStripMenuItem1"
        Me.UndoToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.UndoToolStripMenuItem1.Text = "Undo"
        'RedoToolStripMenuItem1
        Me.RedoToolStripMenuItem1.Image = My.Resources.Resources.Edit_RedoHS
        Me.RedoToolStripMenuItem1.Name = "RedoToolStripMenuItem1"
        Me.RedoToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.RedoToolStripMenuItem1.Text = "Redo"
        'ToolStripSeparator3
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(121, 6)
        'CutToolStripMenuItem1
        Me.CutToolStripMenuItem1.Image = My.Resources.Resources.CutHS
        Me.CutToolStripMenuItem1.Name = "CutToolStripMenuItem1"
        Me.CutToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.CutToolStripMenuItem1.Text = "Cut"
        'CopyToolStripMenuItem1
        Me.CopyToolStripMenuItem1.Image = My.Resources.Resources.CopyHS
        Me.CopyToolStripMenuItem1.Name = "CopyToolStripMenuItem1"
        Me.CopyToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.CopyToolStripMenuItem1.Text = "Copy"
        'PasteToolStripMenuItem1
        Me.PasteToolStripMenuItem1.Image = My.Resources.Resources.PasteHS
        Me.PasteToolStripMenuItem1.Name = "PasteToolStripMenuItem1"
        Me.PasteToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.PasteToolStripMenuItem1.Text = "Paste"
        'ToolStripSeparator5
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(121, 6)
        'SelectAllToolStripMenuItem1
        Me.SelectAllToolStripMenuItem1.Name = "SelectAllToolStripMenuItem1"
        Me.SelectAllToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.SelectAllToolStripMenuItem1.Text = "Select All"
        'Form4HBox1
        Me.Form4HBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form4HBox1.Location = New System.Drawing.Point(110, 905)
        Me.Form4HBox1.Name = "Form4HBox1"
        Me.Form4HBox1.ReadOnly = True
        Me.Form4HBox1.ShortcutsEnabled = False
        Me.Form4HBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form4HBox1.TabIndex = 100
        Me.Form4HBox1.TabStop = False
        Me.Form4HBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form4HBox1.Visible = False
        'Form4Box1
        Me.Form4Box1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form4Box1.Location = New System.Drawing.Point(10, 905)
        Me.Form4Box1.Name = "Form4Box1"
        Me.Form4Box1.ReadOnly = True
        Me.Form4Box1.ShortcutsEnabled = False
        Me.Form4Box1.Size = New System.Drawing.Size(120, 20)
        Me.Form4Box1.TabIndex = 96
        Me.Form4Box1.TabStop = False
        Me.Form4Box1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form4Box1.Visible = False
        'Form4WBox1
        Me.Form4WBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form4WBox1.Location = New System.Drawing.Point(85, 905)
        Me.Form4WBox1.Name = "Form4WBox1"
        Me.Form4WBox1.ReadOnly = True
        Me.Form4WBox1.ShortcutsEnabled = False
        Me.Form4WBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form4WBox1.TabIndex = 99
        Me.Form4WBox1.TabStop = False
        Me.Form4WBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form4WBox1.Visible = False
        'Form4TBox1
        Me.Form4TBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form4TBox1.Location = New System.Drawing.Point(60, 905)
        Me.Form4TBox1.Name = "Form4TBox1"
        Me.Form4TBox1.ReadOnly = True
        Me.Form4TBox1.ShortcutsEnabled = False
        Me.Form4TBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form4TBox1.TabIndex = 98
        Me.Form4TBox1.TabStop = False
        Me.Form4TBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form4TBox1.Visible = False
        'Form4LBox1
        Me.Form4LBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form4LBox1.Location = New System.Drawing.Point(35, 905)
        Me.Form4LBox1.Name = "Form4LBox1"
        Me.Form4LBox1.ReadOnly = True
        Me.Form4LBox1.ShortcutsEnabled = False
        Me.Form4LBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form4LBox1.TabIndex = 97
        Me.Form4LBox1.TabStop = False
        Me.Form4LBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form4LBox1.Visible = False
        'Form3HBox1
        Me.Form3HBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form3HBox1.Location = New System.Drawing.Point(110, 880)
        Me.Form3HBox1.Name = "Form3HBox1"
        Me.Form3HBox1.ReadOnly = True
        Me.Form3HBox1.ShortcutsEnabled = False
        Me.Form3HBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form3HBox1.TabIndex = 95
        Me.Form3HBox1.TabStop = False
        Me.Form3HBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form3HBox1.Visible = False
        'Form3Box1
        Me.Form3Box1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form3Box1.Location = New System.Drawing.Point(10, 880)
        Me.Form3Box1.Name = "Form3Box1"
        Me.Form3Box1.ReadOnly = True
        Me.Form3Box1.ShortcutsEnabled = False
        Me.Form3Box1.Size = New System.Drawing.Size(120, 20)
        Me.Form3Box1.TabIndex = 91
        Me.Form3Box1.TabStop = False
        Me.Form3Box1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form3Box1.Visible = False
        'Form3WBox1
        Me.Form3WBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form3WBox1.Location = New System.Drawing.Point(85, 880)
        Me.Form3WBox1.Name = "Form3WBox1"
        Me.Form3WBox1.ReadOnly = True
        Me.Form3WBox1.ShortcutsEnabled = False
        Me.Form3WBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form3WBox1.TabIndex = 94
        Me.Form3WBox1.TabStop = False
        Me.Form3WBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form3WBox1.Visible = False
        'Form3TBox1
        Me.Form3TBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form3TBox1.Location = New System.Drawing.Point(60, 880)
        Me.Form3TBox1.Name = "Form3TBox1"
        Me.Form3TBox1.ReadOnly = True
        Me.Form3TBox1.ShortcutsEnabled = False
        Me.Form3TBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form3TBox1.TabIndex = 93
        Me.Form3TBox1.TabStop = False
        Me.Form3TBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form3TBox1.Visible = False
        'Form3LBox1
        Me.Form3LBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form3LBox1.Location = New System.Drawing.Point(35, 880)
        Me.Form3LBox1.Name = "Form3LBox1"
        Me.Form3LBox1.ReadOnly = True
        Me.Form3LBox1.ShortcutsEnabled = False
        Me.Form3LBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form3LBox1.TabIndex = 92
        Me.Form3LBox1.TabStop = False
        Me.Form3LBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form3LBox1.Visible = False
        'Form2HBox1
        Me.Form2HBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form2HBox1.Location = New System.Drawing.Point(110, 855)
        Me.Form2HBox1.Name = "Form2HBox1"
        Me.Form2HBox1.ReadOnly = True
        Me.Form2HBox1.ShortcutsEnabled = False
        Me.Form2HBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form2HBox1.TabIndex = 90
        Me.Form2HBox1.TabStop = False
        Me.Form2HBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form2HBox1.Visible = False
        'Form2Box1
        Me.Form2Box1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form2Box1.Location = New System.Drawing.Point(10, 855)
        Me.Form2Box1.Name = "Form2Box1"
        Me.Form2Box1.ReadOnly = True
        Me.Form2Box1.ShortcutsEnabled = False
        Me.Form2Box1.Size = New System.Drawing.Size(120, 20)
        Me.Form2Box1.TabIndex = 86
        Me.Form2Box1.TabStop = False
        Me.Form2Box1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form2Box1.Visible = False
        'Form2WBox1
        Me.Form2WBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form2WBox1.Location = New System.Drawing.Point(85, 855)
        Me.Form2WBox1.Name = "Form2WBox1"
        Me.Form2WBox1.ReadOnly = True
        Me.Form2WBox1.ShortcutsEnabled = False
        Me.Form2WBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form2WBox1.TabIndex = 89
        Me.Form2WBox1.TabStop = False
        Me.Form2WBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form2WBox1.Visible = False
        'Form2TBox1
        Me.Form2TBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form2TBox1.Location = New System.Drawing.Point(60, 855)
        Me.Form2TBox1.Name = "Form2TBox1"
        Me.Form2TBox1.ReadOnly = True
        Me.Form2TBox1.ShortcutsEnabled = False
        Me.Form2TBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form2TBox1.TabIndex = 88
        Me.Form2TBox1.TabStop = False
        Me.Form2TBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form2TBox1.Visible = False
        'Form2LBox1
        Me.Form2LBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form2LBox1.Location = New System.Drawing.Point(35, 855)
        Me.Form2LBox1.Name = "Form2LBox1"
        Me.Form2LBox1.ReadOnly = True
        Me.Form2LBox1.ShortcutsEnabled = False
        Me.Form2LBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form2LBox1.TabIndex = 87
        Me.Form2LBox1.TabStop = False
        Me.Form2LBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form2LBox1.Visible = False
        'FormPHBox1
        Me.FormPHBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.FormPHBox1.Location = New System.Drawing.Point(110, 830)
        Me.FormPHBox1.Name = "FormPHBox1"
        Me.FormPHBox1.ReadOnly = True
        Me.FormPHBox1.ShortcutsEnabled = False
        Me.FormPHBox1.Size = New System.Drawing.Size(120, 20)
        Me.FormPHBox1.TabIndex = 105
        Me.FormPHBox1.TabStop = False
        Me.FormPHBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FormPHBox1.Visible = False
        'FormPLBox1
        Me.FormPLBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.FormPLBox1.Location = New System.Drawing.Point(35, 830)
        Me.FormPLBox1.Name = "FormPLBox1"
        Me.FormPLBox1.ReadOnly = True
        Me.FormPLBox1.ShortcutsEnabled = False
        Me.FormPLBox1.Size = New System.Drawing.Size(120, 20)
        Me.FormPLBox1.TabIndex = 102
        Me.FormPLBox1.TabStop = False
        Me.FormPLBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FormPLBox1.Visible = False
        'FormPBox1
        Me.FormPBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.FormPBox1.Location = New System.Drawing.Point(10, 830)
        Me.FormPBox1.Name = "FormPBox1"
        Me.FormPBox1.ReadOnly = True
        Me.FormPBox1.ShortcutsEnabled = False
        Me.FormPBox1.Size = New System.Drawing.Size(120, 20)
        Me.FormPBox1.TabIndex = 101
        Me.FormPBox1.TabStop = False
        Me.FormPBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FormPBox1.Visible = False
        'FormPWBox1
        Me.FormPWBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.FormPWBox1.Location = New System.Drawing.Point(85, 830)
        Me.FormPWBox1.Name = "FormPWBox1"
        Me.FormPWBox1.ReadOnly = True
        Me.FormPWBox1.ShortcutsEnabled = False
        Me.FormPWBox1.Size = New System.Drawing.Size(120, 20)
        Me.FormPWBox1.TabIndex = 104
        Me.FormPWBox1.TabStop = False
        Me.FormPWBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FormPWBox1.Visible = False
        'FormPTBox1
        Me.FormPTBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.FormPTBox1.Location = New System.Drawing.Point(60, 830)
        Me.FormPTBox1.Name = "FormPTBox1"
        Me.FormPTBox1.ReadOnly = True
        Me.FormPTBox1.ShortcutsEnabled = False
        Me.FormPTBox1.Size = New System.Drawing.Size(120, 20)
        Me.FormPTBox1.TabIndex = 103
        Me.FormPTBox1.TabStop = False
        Me.FormPTBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FormPTBox1.Visible = False
        'HeightBox0
        Me.HeightBox0.Location = New System.Drawing.Point(160, 830)
        Me.HeightBox0.Name = "HeightBox0"
        Me.HeightBox0.ReadOnly = True
        Me.HeightBox0.Size = New System.Drawing.Size(20, 20)
        Me.HeightBox0.TabIndex = 140
        Me.HeightBox0.TabStop = False
        Me.HeightBox0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HeightBox0.Visible = False
        'WidthBox0
        Me.WidthBox0.Location = New System.Drawing.Point(135, 830)
        Me.WidthBox0.Name = "WidthBox0"
        Me.WidthBox0.ReadOnly = True
        Me.WidthBox0.Size = New System.Drawing.Size(20, 20)
        Me.WidthBox0.TabIndex = 139
        Me.WidthBox0.TabStop = False
        Me.WidthBox0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WidthBox0.Visible = False
        'HeightBox1
        Me.HeightBox1.Location = New System.Drawing.Point(160, 855)
        Me.HeightBox1.Name = "HeightBox1"
        Me.HeightBox1.ReadOnly = True
        Me.HeightBox1.Size = New System.Drawing.Size(20, 20)
        Me.HeightBox1.TabIndex = 138
        Me.HeightBox1.TabStop = False
        Me.HeightBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HeightBox1.Visible = False
        'WidthBox1
        Me.WidthBox1.Location = New System.Drawing.Point(135, 855)
        Me.WidthBox1.Name = "WidthBox1"
        Me.WidthBox1.ReadOnly = True
        Me.WidthBox1.Size = New System.Drawing.Size(20, 20)
        Me.WidthBox1.TabIndex = 137
        Me.WidthBox1.TabStop = False
        Me.WidthBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WidthBox1.Visible = False
        'TimerO
        Me.TimerO.Enabled = True
        Me.TimerO.Interval = 50
        'MenuItems1
        Me.MenuItems1.Enabled = True
        'Form6HBox1
        Me.Form6HBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form6HBox1.Location = New System.Drawing.Point(110, 955)
        Me.Form6HBox1.Name = "Form6HBox1"
        Me.Form6HBox1.ReadOnly = True
        Me.Form6HBox1.ShortcutsEnabled = False
        Me.Form6HBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form6HBox1.TabIndex = 200
        Me.Form6HBox1.TabStop = False
        Me.Form6HBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form6HBox1.Visible = False
        'Form6Box1
        Me.Form6Box1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form6Box1.Location = New System.Drawing.Point(10, 955)
        Me.Form6Box1.Name = "Form6Box1"
        Me.Form6Box1.ReadOnly = True
        Me.Form6Box1.ShortcutsEnabled = False
        Me.Form6Box1.Size = New System.Drawing.Size(120, 20)
        Me.Form6Box1.TabIndex = 196
        Me.Form6Box1.TabStop = False
        Me.Form6Box1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form6Box1.Visible = False
        'Form6WBox1
        Me.Form6WBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form6WBox1.Location = New System.Drawing.Point(85, 955)
        Me.Form6WBox1.Name = "Form6WBox1"
        Me.Form6WBox1.ReadOnly = True
        Me.Form6WBox1.ShortcutsEnabled = False
        Me.Form6WBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form6WBox1.TabIndex = 199
        Me.Form6WBox1.TabStop = False
        Me.Form6WBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form6WBox1.Visible = False
        'Form6TBox1
        Me.Form6TBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form6TBox1.Location = New System.Drawing.Point(60, 955)
        Me.Form6TBox1.Name = "Form6TBox1"
        Me.Form6TBox1.ReadOnly = True
        Me.Form6TBox1.ShortcutsEnabled = False
        Me.Form6TBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form6TBox1.TabIndex = 198
        Me.Form6TBox1.TabStop = False
        Me.Form6TBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form6TBox1.Visible = False
        'Form6LBox1
        Me.Form6LBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form6LBox1.Location = New System.Drawing.Point(35, 955)
        Me.Form6LBox1.Name = "Form6LBox1"
        Me.Form6LBox1.ReadOnly = True
        Me.Form6LBox1.ShortcutsEnabled = False
        Me.Form6LBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form6LBox1.TabIndex = 197
        Me.Form6LBox1.TabStop = False
        Me.Form6LBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form6LBox1.Visible = False
        'Form5HBox1
        Me.Form5HBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form5HBox1.Location = New System.Drawing.Point(110, 930)
        Me.Form5HBox1.Name = "Form5HBox1"
        Me.Form5HBox1.ReadOnly = True
        Me.Form5HBox1.ShortcutsEnabled = False
        Me.Form5HBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form5HBox1.TabIndex = 210
        Me.Form5HBox1.TabStop = False
        Me.Form5HBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form5HBox1.Visible = False
        'Form5Box1
        Me.Form5Box1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form5Box1.Location = New System.Drawing.Point(10, 930)
        Me.Form5Box1.Name = "Form5Box1"
        Me.Form5Box1.ReadOnly = True
        Me.Form5Box1.ShortcutsEnabled = False
        Me.Form5Box1.Size = New System.Drawing.Size(120, 20)
        Me.Form5Box1.TabIndex = 206
        Me.Form5Box1.TabStop = False
        Me.Form5Box1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form5Box1.Visible = False
        'Form5WBox1
        Me.Form5WBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form5WBox1.Location = New System.Drawing.Point(85, 930)
        Me.Form5WBox1.Name = "Form5WBox1"
        Me.Form5WBox1.ReadOnly = True
        Me.Form5WBox1.ShortcutsEnabled = False
        Me.Form5WBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form5WBox1.TabIndex = 209
        Me.Form5WBox1.TabStop = False
        Me.Form5WBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form5WBox1.Visible = False
        'Form5TBox1
        Me.Form5TBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form5TBox1.Location = New System.Drawing.Point(60, 930)
        Me.Form5TBox1.Name = "Form5TBox1"
        Me.Form5TBox1.ReadOnly = True
        Me.Form5TBox1.ShortcutsEnabled = False
        Me.Form5TBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form5TBox1.TabIndex = 208
        Me.Form5TBox1.TabStop = False
        Me.Form5TBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form5TBox1.Visible = False
        'Form5LBox1
        Me.Form5LBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form5LBox1.Location = New System.Drawing.Point(35, 930)
        Me.Form5LBox1.Name = "Form5LBox1"
        Me.Form5LBox1.ReadOnly = True
        Me.Form5LBox1.ShortcutsEnabled = False
        Me.Form5LBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form5LBox1.TabIndex = 207
        Me.Form5LBox1.TabStop = False
        Me.Form5LBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form5LBox1.Visible = False
        'Label31
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(0, 70)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(82, 13)
        Me.Label31.TabIndex = 213
        Me.Label31.Text = "Preferences"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label31, "Click to open Preferences")
        'Label32
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(112, 70)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(54, 13)
        Me.Label32.TabIndex = 215
        Me.Label32.Text = "ASC"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'ToolTip1
        Me.ToolTip1.ShowAlways = True
        'ToolButton8
        Me.ToolButton8.BackgroundImage = My.Resources.Resources.ToolSym2_0
        Me.ToolButton8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ToolButton8.FlatAppearance.BorderSize = 0
        Me.ToolButton8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ToolButton8.Location = New System.Drawing.Point(480, 30)
        Me.ToolButton8.Name = "ToolButton8"
        Me.ToolButton8.Size = New System.Drawing.Size(38, 38)
        Me.ToolButton8.TabIndex = 261
        Me.ToolButton8.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ToolButton8, "Click to find Unicode symbols")
        Me.ToolButton8.UseVisualStyleBackColor = True
        'ToolButton7
        Me.ToolButton7.BackgroundImage = My.Resources.Resources.ToolSym1_0
        Me.ToolButton7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ToolButton7.FlatAppearance.BorderSize = 0
        Me.ToolButton7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ToolButton7.Location = New System.Drawing.Point(420, 30)
        Me.ToolButton7.Name = "ToolButton7"
        Me.ToolButton7.Size = New System.Drawing.Size(38, 38)
        Me.ToolButton7.TabIndex = 259
        Me.ToolButton7.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ToolButton7, "Click to find the symbol for a particular Unicode value")
        Me.ToolButton7.UseVisualStyleBackColor = True
        'ToolButton6
        Me.ToolButton6.BackgroundImage = My.Resources.Resources.ToolKeyW_0
        Me.ToolButton6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ToolButton6.FlatAppearance.BorderSize = 0
        Me.ToolButton6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ToolButton6.Location = New System.Drawing.Point(360, 30)
        Me.ToolButton6.Name = "ToolButton6"
        Me.ToolButton6.Size = New System.Drawing.Size(38, 38)
        Me.ToolButton6.TabIndex = 257
        Me.ToolButton6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ToolButton6, "Click to find the Windows keycode for the key you press")
        Me.ToolButton6.UseVisualStyleBackColor = True
        'ToolButton5
        Me.ToolButton5.BackgroundImage = My.Resources.Resources.ToolKeyA_0
        Me.ToolButton5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ToolButton5.FlatAppearance.BorderSize = 0
        Me.ToolButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ToolButton5.Location = New System.Drawing.Point(300, 30)
        Me.ToolButton5.Name = "ToolButton5"
        Me.ToolButton5.Size = New System.Drawing.Size(38, 38)
        Me.ToolButton5.TabIndex = 255
        Me.ToolButton5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ToolButton5, "Click to find the ASCII value for the key you press")
        Me.ToolButton5.UseVisualStyleBackColor = True
        'ToolButton4
        Me.ToolButton4.BackgroundImage = My.Resources.Resources.ToolHTML_0
        Me.ToolButton4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ToolButton4.FlatAppearance.BorderSize = 0
        Me.ToolButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ToolButton4.Location = New System.Drawing.Point(240, 30)
        Me.ToolButton4.Name = "ToolButton4"
        Me.ToolButton4.Size = New System.Drawing.Size(38, 38)
        Me.ToolButton4.TabIndex = 253
        Me.ToolButton4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ToolButton4, "Click to find the HTML notation for a particular character")
        Me.ToolButton4.UseVisualStyleBackColor = True
        'ToolButton3
        Me.ToolButton3.BackgroundImage = My.Resources.Resources.ToolChr_0
        Me.ToolButton3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ToolButton3.FlatAppearance.BorderSize = 0
        Me.ToolButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ToolButton3.Location = New System.Drawing.Point(180, 30)
        Me.ToolButton3.Name = "ToolButton3"
        Me.ToolButton3.Size = New System.Drawing.Size(38, 38)
        Me.ToolButton3.TabIndex = 251
        Me.ToolButton3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ToolButton3, "Click to get the character corresponding to a particular ASCII value")
        Me.ToolButton3.UseVisualStyleBackColor = True
        'ToolButton2
        Me.ToolButton2.BackgroundImage = My.Resources.Resources.ToolAsc_0
        Me.ToolButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ToolButton2.FlatAppearance.BorderSize = 0
        Me.ToolButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ToolButton2.Location = New System.Drawing.Point(120, 30)
        Me.ToolButton2.Name = "ToolButton2"
        Me.ToolButton2.Size = New System.Drawing.Size(38, 38)
        Me.ToolButton2.TabIndex = 214
        Me.ToolButton2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ToolButton2, "Click to find the ASCII value of a particular character")
        Me.ToolButton2.UseVisualStyleBackColor = True
        'OutBoxR1
        Me.OutBoxR1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.OutBoxR1.Location = New System.Drawing.Point(30, 125)
        Me.OutBoxR1.Name = "OutBoxR1"
        Me.OutBoxR1.Size = New System.Drawing.Size(650, 380)
        Me.OutBoxR1.TabIndex = 1
        Me.OutBoxR1.Text = ""
        'ComboBox1
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"8", "9", "10", "11", "12", "14", "16", "18", "20", "22", "24", "26", "28", "36", "48", "72"})
        Me.ComboBox1.Location = New System.Drawing.Point(30, 520)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox1.TabIndex = 2
        'CheckBoxB1
        Me.CheckBoxB1.AutoSize = True
        Me.CheckBoxB1.Location = New System.Drawing.Point(190, 523)
        Me.CheckBoxB1.Name = "CheckBoxB1"
        Me.CheckBoxB1.Size = New System.Drawing.Size(33, 17)
        Me.CheckBoxB1.TabIndex = 3
        Me.CheckBoxB1.Text = "B"
        Me.CheckBoxB1.UseVisualStyleBackColor = True
        'CheckBoxI1
        Me.CheckBoxI1.AutoSize = True
        Me.CheckBoxI1.Location = New System.Drawing.Point(230, 523)
        Me.CheckBoxI1.Name = "CheckBoxI1"
        Me.CheckBoxI1.Size = New System.Drawing.Size(29, 17)
        Me.CheckBoxI1.TabIndex = 4
        Me.CheckBoxI1.Text = "I"
        Me.CheckBoxI1.UseVisualStyleBackColor = True
        'CheckBoxU1
        Me.CheckBoxU1.AutoSize = True
        Me.CheckBoxU1.Location = New System.Drawing.Point(270, 523)
        Me.CheckBoxU1.Name = "CheckBoxU1"
        Me.CheckBoxU1.Size = New System.Drawing.Size(34, 17)
        Me.CheckBoxU1.TabIndex = 5
        Me.CheckBoxU1.Text = "U"
        Me.CheckBoxU1.UseVisualStyleBackColor = True
        'DefaultButton1
        Me.DefaultButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DefaultButton1.Location = New System.Drawing.Point(540, 520)
        Me.DefaultButton1.Name = "DefaultButton1"
        Me.DefaultButton1.Size = New System.Drawing.Size(60, 23)
        Me.DefaultButton1.TabIndex = 7
        Me.DefaultButton1.Text = "Default"
        Me.DefaultButton1.UseVisualStyleBackColor = True
        'ClearButton1
        Me.ClearButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ClearButton1.Location = New System.Drawing.Point(620, 520)
        Me.ClearButton1.Name = "ClearButton1"
        Me.ClearButton1.Size = New System.Drawing.Size(60, 23)
        Me.ClearButton1.TabIndex = 8
        Me.ClearButton1.Text = "Clear"
        Me.ClearButton1.UseVisualStyleBackColor = True
        'ColorButton0
        Me.ColorButton0.BackColor = System.Drawing.Color.Black
        Me.ColorButton0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ColorButton0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ColorButton0.Location = New System.Drawing.Point(156, 520)
        Me.ColorButton0.Name = "ColorButton0"
        Me.ColorButton0.Size = New System.Drawing.Size(30, 23)
        Me.ColorButton0.TabIndex = 223
        Me.ColorButton0.TabStop = False
        Me.ColorButton0.UseVisualStyleBackColor = False
        Me.ColorButton0.Visible = False
        'TSizeBox1
        Me.TSizeBox1.Location = New System.Drawing.Point(10, 520)
        Me.TSizeBox1.Name = "TSizeBox1"
        Me.TSizeBox1.Size = New System.Drawing.Size(20, 20)
        Me.TSizeBox1.TabIndex = 224
        Me.TSizeBox1.TabStop = False
        Me.TSizeBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TSizeBox1.Visible = False
        'CheckBoxS1
        Me.CheckBoxS1.AutoSize = True
        Me.CheckBoxS1.Location = New System.Drawing.Point(310, 523)
        Me.CheckBoxS1.Name = "CheckBoxS1"
        Me.CheckBoxS1.Size = New System.Drawing.Size(33, 17)
        Me.CheckBoxS1.TabIndex = 6
        Me.CheckBoxS1.Text = "S"
        Me.CheckBoxS1.UseVisualStyleBackColor = True
        'ListBoxA1
        Me.ListBoxA1.FormattingEnabled = True
        Me.ListBoxA1.Items.AddRange(New Object() {"32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "150", "151", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255", "913", "945", "914", "946", "915", "947", "916", "948", "917", "949", "918", "950", "919", "951", "920", "952", "921", "953", "922", "954", "923", "955", "924", "956", "925", "957", "926", "958", "927", "959", "928", "960", "929", "961", "931", "963", "932", "964", "933", "965", "934", "966", "935", "967", "936", "968", "937", "969", "9679"})
        Me.ListBoxA1.Location = New System.Drawing.Point(332, 705)
        Me.ListBoxA1.Name = "ListBoxA1"
        Me.ListBoxA1.Size = New System.Drawing.Size(120, 95)
        Me.ListBoxA1.TabIndex = 228
        Me.ListBoxA1.TabStop = False
        Me.ListBoxA1.Visible = False
        'ListBoxC1
        Me.ListBoxC1.FormattingEnabled = True
        Me.ListBoxC1.Items.AddRange(New Object() {"(space)", "!", """", "#", "$", "%", "&", "'", "(", ")", "*", "+", ",", "-", ".", "/", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", ":", ";", "<", "=", ">", "?", "@", "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "[", "\", "]", "^", "_", "`", "a", "b", "c", "d", "e", "f", "g", "h", "i", "j", "k", "l", "m", "n", "o", "p", "q", "r", "s", "t", "u", "v", "w", "x", "y", "z", "{", "|", "}", "~", "–", "—", "¡", "¢", "£", "¤", "¥", "¦", "§", "¨", "©", "ª", "«", "¬", "®", "¯", "°", "±", "²", "³", "´", "µ", "¶", "·", "¸", "¹", "º", "»", "¼", "½", "¾", "¿", "À", "Á", "Â", "Ã", "Ä", "Å", "Æ", "Ç", "È", "É", "Ê", "Ë", "Ì", "Í", "Î", "Ï", "Ð", "Ñ", "Ò", "Ó", "Ô", "Õ", "Ö", "×", "Ø", "Ù", "Ú", "Û", "Ü", "Ý", "Þ", "ß", "à", "á", "â", "ã", "ä", "å", "æ", "ç", "è", "é", "ê", "ë", "ì", "í", "î", "ï", "ð", "ñ", "ò", "ó", "ô", "õ", "ö", "÷", "ø", "ù", "ú", "û", "ü", "ý", "þ", "ÿ", "Α", "α", "Β", "β", "Γ", "γ", "Δ", "δ", "Ε", "ε", "Ζ", "ζ", "Η", "η", "Θ", "θ", "Ι", "ι", "Κ", "κ", "Λ", "λ", "Μ", "μ", "Ν", "ν", "Ξ", "ξ", "Ο", "ο", "Π", "π", "Ρ", "ρ", "Σ", "σ", "Τ", "τ", "Υ", "υ", "Φ", "φ", "Χ", "χ", "Ψ", "ψ", "Ω", "ω", "●"})
        Me.ListBoxC1.Location = New System.Drawing.Point(332, 604)
        Me.ListBoxC1.Name = "ListBoxC1"
        Me.ListBoxC1.Size = New System.Drawing.Size(120, 95)
        Me.ListBoxC1.TabIndex = 228
        Me.ListBoxC1.TabStop = False
        Me.ListBoxC1.Visible = False
        'ListBoxH1
        Me.ListBoxH1.FormattingEnabled = True
        Me.ListBoxH1.Items.AddRange(New Object() {"&#32;", "&#33;", "&#34;", "&#35;", "&#36;", "&#37;", "&#38;", "&#39;", "&#40;", "&#41;", "&#42;", "&#43;", "&#44;", "&#45;", "&#46;", "&#47;", "&#48;", "&#49;", "&#50;", "&#51;", "&#52;", "&#53;", "&#54;", "&#55;", "&#56;", "&#57;", "&#58;", "&#59;", "&#60;", "&#61;", "&#62;", "&#63;", "&#64;", "&#65;", "&#66;", "&#67;", "&#68;", "&#69;", "&#70;", "&#71;", "&#72;", "&#73;", "&#74;", "&#75;", "&#76;", "&#77;", "&#78;", "&#79;", "&#80;", "&#81;", "&#82;", "&#83;", "&#84;", "&#85;", "&#86;", "&#87;", "&#88;", "&#89;", "&#90;", "&#91;", "&#92;", "&#93;", "&#94;", "&#95;", "&#96;", "&#97;", "&#98;", "&#99;", "&#100;", "&#101;", "&#102;", "&#103;", "&#104;", "&#105;", "&#106;", "&#107;", "&#108;", "&#109;", "&#110;", "&#111;", "&#112;", "&#113;", "&#114;", "&#115;", "&#116;", "&#117;", "&#118;", "&#119;", "&#120;", "&#121;", "&#122;", "&#123;", "&#124;", "&#125;", "&#126;", "&#150", "&#151", "&#161", "&#162", "&#163", "&#164", "&#165", "&#166", "&#167", "&#168", "&#169", "&#170", "&#171", "&#172", "&#174", "&#175", "&#176", "&#177", "&#178", "&#179", "&#180", "&#181", "&#182", "&#183", "&#184", "&#185", "&#186", "&#187", "&#188", "&#189", "&#190", "&#191", "&#192", "&#193", "&#194", "&#195", "&#196", "&#197", "&#198", "&#199", "&#200", "&#201", "&#202", "&#203", "&#204", "&#205", "&#206", "&#207", "&#208", "&#209", "&#210", "&#211", "&#212", "&#213", "&#214", "&#215", "&#216", "&#217", "&#218", "&#219", "&#220", "&#221", "&#222", "&#223", "&#224", "&#225", "&#226", "&#227", "&#228", "&#229", "&#230", "&#231", "&#232", "&#233", "&#234", "&#235", "&#236", "&#237", "&#238", "&#239", "&#240", "&#241", "&#242", "&#243", "&#244", "&#245", "&#246", "&#247", "&#248", "&#249", "&#250", "&#251", "&#252", "&#253", "&#254", "&#255", "&Alpha;", "&alpha;", "&Beta;", "&beta;", "&Gamma;", "&gamma;", "&Delta;", "&delta;", "&Epsilon;", "&epsilon;", "&Zeta;", "&zeta;", "&Eta;", "&eta;", "&Theta;", "&theta;", "&Iota;", "&iota;", "&Kappa;", "&kappa;", "&Lambda;", "&lambda;", "&Mu;", "&mu;", "&Nu;", "&nu;", "&Xi;", "&xi;", "&Omicron;", "&omicron;", "&Pi;", "&pi;", "&Rho;", "&rho;", "&Sigma;", "&sigma;", "&Tau;", "&tau;", "&Upsilon;", "&upsilon;", "&Phi;", "&phi;", "&Chi;", "&chi;", "&Psi;", "&psi;", "&Omega;", "&omega;", "&#9679;"})
        Me.ListBoxH1.Location = New System.Drawing.Point(460, 705)
        Me.ListBoxH1.Name = "ListBoxH1"
        Me.ListBoxH1.Size = New System.Drawing.Size(120, 95)
        Me.ListBoxH1.TabIndex = 228
        Me.ListBoxH1.TabStop = False
        Me.ListBoxH1.Visible = False
        'ListViewS1
        Me.ListViewS1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.ListViewS1.GridLines = True
        Me.ListViewS1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListViewS1.HideSelection = False
        Me.ListViewS1.Location = New System.Drawing.Point(110, 604)
        Me.ListViewS1.MultiSelect = False
        Me.ListViewS1.Name = "ListViewS1"
        Me.ListViewS1.Size = New System.Drawing.Size(64, 171)
        Me.ListViewS1.TabIndex = 230
        Me.ListViewS1.TabStop = False
        Me.ListViewS1.UseCompatibleStateImageBehavior = False
        Me.ListViewS1.View = System.Windows.Forms.View.Details
        Me.ListViewS1.Visible = False
        'ColumnHeader1
        Me.ColumnHeader1.Text = "Marks"
        'ListViewS2
        Me.ListViewS2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2})
        Me.ListViewS2.GridLines = True
        Me.ListViewS2.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListViewS2.HideSelection = False
        Me.ListViewS2.Location = New System.Drawing.Point(180, 604)
        Me.ListViewS2.MultiSelect = False
        Me.ListViewS2.Name = "ListViewS2"
        Me.ListViewS2.Size = New System.Drawing.Size(64, 171)
        Me.ListViewS2.TabIndex = 231
        Me.ListViewS2.TabStop = False
        Me.ListViewS2.UseCompatibleStateImageBehavior = False
        Me.ListViewS2.View = System.Windows.Forms.View.Details
        Me.ListViewS2.Visible = False
        'ColumnHeader2
        Me.ColumnHeader2.Text = "Marks"
        'Form5IBox1
        Me.Form5IBox1.Location = New System.Drawing.Point(135, 930)
        Me.Form5IBox1.Name = "Form5IBox1"
        Me.Form5IBox1.ReadOnly = True
        Me.Form5IBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form5IBox1.TabIndex = 232
        Me.Form5IBox1.TabStop = False
        Me.Form5IBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form5IBox1.Visible = False
        'Form1aLBox1
        Me.Form1aLBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form1aLBox1.Location = New System.Drawing.Point(265, 830)
        Me.Form1aLBox1.Name = "Form1aLBox1"
        Me.Form1aLBox1.ReadOnly = True
        Me.Form1aLBox1.ShortcutsEnabled = False
        Me.Form1aLBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form1aLBox1.TabIndex = 235
        Me.Form1aLBox1.TabStop = False
        Me.Form1aLBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form1aLBox1.Visible = False
        'Form1aBox1
        Me.Form1aBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form1aBox1.Location = New System.Drawing.Point(240, 830)
        Me.Form1aBox1.Name = "Form1aBox1"
        Me.Form1aBox1.ReadOnly = True
        Me.Form1aBox1.ShortcutsEnabled = False
        Me.Form1aBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form1aBox1.TabIndex = 233
        Me.Form1aBox1.TabStop = False
        Me.Form1aBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form1aBox1.Visible = False
        'Form1aTBox1
        Me.Form1aTBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form1aTBox1.Location = New System.Drawing.Point(290, 830)
        Me.Form1aTBox1.Name = "Form1aTBox1"
        Me.Form1aTBox1.ReadOnly = True
        Me.Form1aTBox1.ShortcutsEnabled = False
        Me.Form1aTBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form1aTBox1.TabIndex = 234
        Me.Form1aTBox1.TabStop = False
        Me.Form1aTBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form1aTBox1.Visible = False
        'Form1bLBox1
        Me.Form1bLBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form1bLBox1.Location = New System.Drawing.Point(265, 855)
        Me.Form1bLBox1.Name = "Form1bLBox1"
        Me.Form1bLBox1.ReadOnly = True
        Me.Form1bLBox1.ShortcutsEnabled = False
        Me.Form1bLBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form1bLBox1.TabIndex = 241
        Me.Form1bLBox1.TabStop = False
        Me.Form1bLBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form1bLBox1.Visible = False
        'Form1bBox1
        Me.Form1bBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form1bBox1.Location = New System.Drawing.Point(240, 855)
        Me.Form1bBox1.Name = "Form1bBox1"
        Me.Form1bBox1.ReadOnly = True
        Me.Form1bBox1.ShortcutsEnabled = False
        Me.Form1bBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form1bBox1.TabIndex = 239
        Me.Form1bBox1.TabStop = False
        Me.Form1bBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form1bBox1.Visible = False
        'Form1bTBox1
        Me.Form1bTBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form1bTBox1.Location = New System.Drawing.Point(290, 855)
        Me.Form1bTBox1.Name = "Form1bTBox1"
        Me.Form1bTBox1.ReadOnly = True
        Me.Form1bTBox1.ShortcutsEnabled = False
        Me.Form1bTBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form1bTBox1.TabIndex = 240
        Me.Form1bTBox1.TabStop = False
        Me.Form1bTBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form1bTBox1.Visible = False
        'Form1cLBox1
        Me.Form1cLBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form1cLBox1.Location = New System.Drawing.Point(265, 880)
        Me.Form1cLBox1.Name = "Form1cLBox1"
        Me.Form1cLBox1.ReadOnly = True
        Me.Form1cLBox1.ShortcutsEnabled = False
        Me.Form1cLBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form1cLBox1.TabIndex = 244
        Me.Form1cLBox1.TabStop = False
        Me.Form1cLBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form1cLBox1.Visible = False
        'Form1cBox1
        Me.Form1cBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form1cBox1.Location = New System.Drawing.Point(240, 880)
        Me.Form1cBox1.Name = "Form1cBox1"
        Me.Form1cBox1.ReadOnly = True
        Me.Form1cBox1.ShortcutsEnabled = False
        Me.Form1cBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form1cBox1.TabIndex = 242
        Me.Form1cBox1.TabStop = False
        Me.Form1cBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form1cBox1.Visible = False
        'Form1cTBox1
        Me.Form1cTBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form1cTBox1.Location = New System.Drawing.Point(290, 880)
        Me.Form1cTBox1.Name = "Form1cTBox1"
        Me.Form1cTBox1.ReadOnly = True
        Me.Form1cTBox1.ShortcutsEnabled = False
        Me.Form1cTBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form1cTBox1.TabIndex = 243
        Me.Form1cTBox1.TabStop = False
        Me.Form1cTBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form1cTBox1.Visible = False
        'Form1dLBox1
        Me.Form1dLBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form1dLBox1.Location = New System.Drawing.Point(265, 905)
        Me.Form1dLBox1.Name = "Form1dLBox1"
        Me.Form1dLBox1.ReadOnly = True
        Me.Form1dLBox1.ShortcutsEnabled = False
        Me.Form1dLBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form1dLBox1.TabIndex = 247
        Me.Form1dLBox1.TabStop = False
        Me.Form1dLBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form1dLBox1.Visible = False
        'Form1dBox1
        Me.Form1dBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form1dBox1.Location = New System.Drawing.Point(240, 905)
        Me.Form1dBox1.Name = "Form1dBox1"
        Me.Form1dBox1.ReadOnly = True
        Me.Form1dBox1.ShortcutsEnabled = False
        Me.Form1dBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form1dBox1.TabIndex = 245
        Me.Form1dBox1.TabStop = False
        Me.Form1dBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form1dBox1.Visible = False
        'Form1dTBox1
        Me.Form1dTBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form1dTBox1.Location = New System.Drawing.Point(290, 905)
        Me.Form1dTBox1.Name = "Form1dTBox1"
        Me.Form1dTBox1.ReadOnly = True
        Me.Form1dTBox1.ShortcutsEnabled = False
        Me.Form1dTBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form1dTBox1.TabIndex = 246
        Me.Form1dTBox1.TabStop = False
        Me.Form1dTBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form1dTBox1.Visible = False
        'Form1eLBox1
        Me.Form1eLBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form1eLBox1.Location = New System.Drawing.Point(265, 930)
        Me.Form1eLBox1.Name = "Form1eLBox1"
        Me.Form1eLBox1.ReadOnly = True
        Me.Form1eLBox1.ShortcutsEnabled = False
        Me.Form1eLBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form1eLBox1.TabIndex = 250
        Me.Form1eLBox1.TabStop = False
        Me.Form1eLBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form1eLBox1.Visible = False
        'Form1eBox1
        Me.Form1eBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form1eBox1.Location = New System.Drawing.Point(240, 930)
        Me.Form1eBox1.Name = "Form1eBox1"
        Me.Form1eBox1.ReadOnly = True
        Me.Form1eBox1.ShortcutsEnabled = False
        Me.Form1eBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form1eBox1.TabIndex = 248
        Me.Form1eBox1.TabStop = False
        Me.Form1eBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form1eBox1.Visible = False
        'Form1eTBox1
        Me.Form1eTBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form1eTBox1.Location = New System.Drawing.Point(290, 930)
        Me.Form1eTBox1.Name = "Form1eTBox1"
        Me.Form1eTBox1.ReadOnly = True
        Me.Form1eTBox1.ShortcutsEnabled = False
        Me.Form1eTBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form1eTBox1.TabIndex = 249
        Me.Form1eTBox1.TabStop = False
        Me.Form1eTBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form1eTBox1.Visible = False
        'Label33
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(172, 70)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(54, 13)
        Me.Label33.TabIndex = 252
        Me.Label33.Text = "Chr"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label34
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(232, 70)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(54, 13)
        Me.Label34.TabIndex = 254
        Me.Label34.Text = "HTML"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label35
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(292, 70)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(54, 13)
        Me.Label35.TabIndex = 256
        Me.Label35.Text = "Key A"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label36
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(352, 70)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(54, 13)
        Me.Label36.TabIndex = 258
        Me.Label36.Text = "Key W"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label37
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(412, 70)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(54, 13)
        Me.Label37.TabIndex = 260
        Me.Label37.Text = "Sym1"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label38
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(472, 70)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(54, 13)
        Me.Label38.TabIndex = 262
        Me.Label38.Text = "Sym2"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label0
        Me.Label0.AutoSize = True
        Me.Label0.ForeColor = System.Drawing.Color.Crimson
        Me.Label0.Location = New System.Drawing.Point(30, 105)
        Me.Label0.Name = "Label0"
        Me.Label0.Size = New System.Drawing.Size(52, 13)
        Me.Label0.TabIndex = 263
        Me.Label0.Text = "               "
        'SearchTimer1
        Me.SearchTimer1.Enabled = True
        Me.SearchTimer1.Interval = 5000
        'ShiftBox1
        Me.ShiftBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ShiftBox1.Location = New System.Drawing.Point(660, 100)
        Me.ShiftBox1.Name = "ShiftBox1"
        Me.ShiftBox1.ReadOnly = True
        Me.ShiftBox1.Size = New System.Drawing.Size(20, 20)
        Me.ShiftBox1.TabIndex = 264
        Me.ShiftBox1.TabStop = False
        Me.ShiftBox1.Visible = False
        'ColorButton1
        Me.ColorButton1.BackColor = System.Drawing.Color.Black
        Me.ColorButton1.BackgroundImage = My.Resources.Resources.Button5023
        Me.ColorButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ColorButton1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ColorButton1.FlatAppearance.BorderSize = 0
        Me.ColorButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ColorButton1.Location = New System.Drawing.Point(100, 520)
        Me.ColorButton1.Name = "ColorButton1"
        Me.ColorButton1.Size = New System.Drawing.Size(50, 23)
        Me.ColorButton1.TabIndex = 217
        Me.ColorButton1.UseVisualStyleBackColor = False
        'ToolButton1
        Me.ToolButton1.BackgroundImage = My.Resources.Resources.ToolPrefs1
        Me.ToolButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ToolButton1.FlatAppearance.BorderSize = 0
        Me.ToolButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ToolButton1.Location = New System.Drawing.Point(20, 30)
        Me.ToolButton1.Name = "ToolButton1"
        Me.ToolButton1.Size = New System.Drawing.Size(38, 38)
        Me.ToolButton1.TabIndex = 212
        Me.ToolButton1.TabStop = False
        Me.ToolButton1.UseVisualStyleBackColor = True
        'PictureBoxT
        Me.PictureBoxT.BackgroundImage = My.Resources.Resources.BackgroundT
        Me.PictureBoxT.Location = New System.Drawing.Point(0, 24)
        Me.PictureBoxT.Name = "PictureBoxT"
        Me.PictureBoxT.Size = New System.Drawing.Size(960, 64)
        Me.PictureBoxT.TabIndex = 211
        Me.PictureBoxT.TabStop = False
        'MenuStrip1
        Me.MenuStrip1.BackgroundImage = My.Resources.Resources.BackgroundN
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1, Me.EditToolStripMenuItem1, Me.SymbolsToolStripMenuItem, Me.WindowToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(710, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        'FileToolStripMenuItem1
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        Me.FileToolStripMenuItem1.Size = New System.Drawing.Size(39, 20)
        Me.FileToolStripMenuItem1.Text = "&File"
        'ExitToolStripMenuItem
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        'EditToolStripMenuItem1
        Me.EditToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.RedoToolStripMenuItem, Me.toolStripSeparator10, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.toolStripSeparator11, Me.SelectAllToolStripMenuItem})
        Me.EditToolStripMenuItem1.Name = "EditToolStripMenuItem1"
        Me.EditToolStripMenuItem1.Size = New System.Drawing.Size(40, 20)
        Me.EditToolStripMenuItem1.Text = "&Edit"
        'UndoToolStripMenuItem
        Me.UndoToolStripMenuItem.Image = My.Resources.Resources.Edit_UndoHS
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.UndoToolStripMenuItem.Text = "&Undo"
        'RedoToolStripMenuItem
        Me.RedoToolStripMenuItem.Image = My.Resources.Resources.Edit_RedoHS
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        Me.RedoToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.RedoToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.RedoToolStripMenuItem.Text = "&Redo"
        'toolStripSeparator10
        Me.toolStripSeparator10.Name = "toolStripSeparator10"
        Me.toolStripSeparator10.Size = New System.Drawing.Size(171, 6)
        'CutToolStripMenuItem
        Me.CutToolStripMenuItem.Image = CType(resources.GetObject("CutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.CutToolStripMenuItem.Text = "Cu&t"
        'CopyToolStripMenuItem
        Me.CopyToolStripMenuItem.Image = CType(resources.GetObject("CopyToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.CopyToolStripMenuItem.Text = "&Copy"
        'PasteToolStripMenuItem
        Me.PasteToolStripMenuItem.Image = CType(resources.GetObject("PasteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.PasteToolStripMenuItem.Text = "&Paste"
        'toolStripSeparator11
        Me.toolStripSeparator11.Name = "toolStripSeparator11"
        Me.toolStripSeparator11.Size = New System.Drawing.Size(171, 6)
        'SelectAllToolStripMenuItem
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select &All"
        'SymbolsToolStripMenuItem
        Me.SymbolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowSymbolsToolStripMenuItem, Me.ToolStripSeparator4, Me.SymbolsFollowToolStripMenuItem, Me.SymbolsNotFollowToolStripMenuItem})
        Me.SymbolsToolStripMenuItem.Name = "SymbolsToolStripMenuItem"
        Me.SymbolsToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.SymbolsToolStripMenuItem.Text = "&Symbols"
        'ShowSymbolsToolStripMenuItem
        Me.ShowSymbolsToolStripMenuItem.Name = "ShowSymbolsToolStripMenuItem"
        Me.ShowSymbolsToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.ShowSymbolsToolStripMenuItem.Text = "&Show Symbols"
        'ToolStripSeparator4
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(196, 6)
        'SymbolsFollowToolStripMenuItem
        Me.SymbolsFollowToolStripMenuItem.Name = "SymbolsFollowToolStripMenuItem"
        Me.SymbolsFollowToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.SymbolsFollowToolStripMenuItem.Text = "Symbols To &Follow"
        'SymbolsNotFollowToolStripMenuItem
        Me.SymbolsNotFollowToolStripMenuItem.Name = "SymbolsNotFollowToolStripMenuItem"
        Me.SymbolsNotFollowToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.SymbolsNotFollowToolStripMenuItem.Text = "Symbols To &Not Follow"
        'WindowToolStripMenuItem
        Me.WindowToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShiftRightToolStripMenuItem, Me.ShiftLeftToolStripMenuItem})
        Me.WindowToolStripMenuItem.Name = "WindowToolStripMenuItem"
        Me.WindowToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.WindowToolStripMenuItem.Text = "&Window"
        'ShiftRightToolStripMenuItem
        Me.ShiftRightToolStripMenuItem.Name = "ShiftRightToolStripMenuItem"
        Me.ShiftRightToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ShiftRightToolStripMenuItem.Text = "Slide To &Right"
        'ShiftLeftToolStripMenuItem
        Me.ShiftLeftToolStripMenuItem.Name = "ShiftLeftToolStripMenuItem"
        Me.ShiftLeftToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ShiftLeftToolStripMenuItem.Text = "Slide Back To &Left"
        'HelpToolStripMenuItem
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MyAppsWebsiteToolStripMenuItem, Me.UsersGuideToolStripMenuItem, Me.VersionHistoryToolStripMenuItem, Me.SupportToolStripMenuItem, Me.ToolStripSeparator1, Me.PreferencesToolStripMenuItem, Me.AboutMyAppToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        'MyAppsWebsiteToolStripMenuItem
        Me.MyAppsWebsiteToolStripMenuItem.Image = My.Resources.Resources.Web
        Me.MyAppsWebsiteToolStripMenuItem.Name = "MyAppsWebsiteToolStripMenuItem"
        Me.MyAppsWebsiteToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.MyAppsWebsiteToolStripMenuItem.Text = "AskKey Pro's &Website"
        'UsersGuideToolStripMenuItem
        Me.UsersGuideToolStripMenuItem.Name = "UsersGuideToolStripMenuItem"
        Me.UsersGuideToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.UsersGuideToolStripMenuItem.Text = "&User's Guide"
        'VersionHistoryToolStripMenuItem
        Me.VersionHistoryToolStripMenuItem.Name = "VersionHistoryToolStripMenuItem"
        Me.VersionHistoryToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.VersionHistoryToolStripMenuItem.Text = "&Version History"
        'SupportToolStripMenuItem
        Me.SupportToolStripMenuItem.Image = My.Resources.Resources.Help
        Me.SupportToolStripMenuItem.Name = "SupportToolStripMenuItem"
        Me.SupportToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.SupportToolStripMenuItem.Text = "&Support"
        'ToolStripSeparator1
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(188, 6)
        'PreferencesToolStripMenuItem
        Me.PreferencesToolStripMenuItem.Name = "PreferencesToolStripMenuItem"
        Me.PreferencesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.K), System.Windows.Forms.Keys)
        Me.PreferencesToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.PreferencesToolStripMenuItem.Text = "&Preferences"
        'AboutMyAppToolStripMenuItem
        Me.AboutMyAppToolStripMenuItem.Name = "AboutMyAppToolStripMenuItem"
        Me.AboutMyAppToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.AboutMyAppToolStripMenuItem.Text = "&About AskKey Pro"
        'Form1fLBox1
        Me.Form1fLBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form1fLBox1.Location = New System.Drawing.Point(265, 955)
        Me.Form1fLBox1.Name = "Form1fLBox1"
        Me.Form1fLBox1.ReadOnly = True
        Me.Form1fLBox1.ShortcutsEnabled = False
        Me.Form1fLBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form1fLBox1.TabIndex = 267
        Me.Form1fLBox1.TabStop = False
        Me.Form1fLBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form1fLBox1.Visible = False
        'Form1fBox1
        Me.Form1fBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form1fBox1.Location = New System.Drawing.Point(240, 955)
        Me.Form1fBox1.Name = "Form1fBox1"
        Me.Form1fBox1.ReadOnly = True
        Me.Form1fBox1.ShortcutsEnabled = False
        Me.Form1fBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form1fBox1.TabIndex = 265
        Me.Form1fBox1.TabStop = False
        Me.Form1fBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form1fBox1.Visible = False
        'Form1fTBox1
        Me.Form1fTBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form1fTBox1.Location = New System.Drawing.Point(290, 955)
        Me.Form1fTBox1.Name = "Form1fTBox1"
        Me.Form1fTBox1.ReadOnly = True
        Me.Form1fTBox1.ShortcutsEnabled = False
        Me.Form1fTBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form1fTBox1.TabIndex = 266
        Me.Form1fTBox1.TabStop = False
        Me.Form1fTBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form1fTBox1.Visible = False
        'Form1gLBox1
        Me.Form1gLBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form1gLBox1.Location = New System.Drawing.Point(265, 980)
        Me.Form1gLBox1.Name = "Form1gLBox1"
        Me.Form1gLBox1.ReadOnly = True
        Me.Form1gLBox1.ShortcutsEnabled = False
        Me.Form1gLBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form1gLBox1.TabIndex = 270
        Me.Form1gLBox1.TabStop = False
        Me.Form1gLBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form1gLBox1.Visible = False
        'Form1gBox1
        Me.Form1gBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form1gBox1.Location = New System.Drawing.Point(240, 980)
        Me.Form1gBox1.Name = "Form1gBox1"
        Me.Form1gBox1.ReadOnly = True
        Me.Form1gBox1.ShortcutsEnabled = False
        Me.Form1gBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form1gBox1.TabIndex = 268
        Me.Form1gBox1.TabStop = False
        Me.Form1gBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form1gBox1.Visible = False
        'Form1gTBox1
        Me.Form1gTBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Form1gTBox1.Location = New System.Drawing.Point(290, 980)
        Me.Form1gTBox1.Name = "Form1gTBox1"
        Me.Form1gTBox1.ReadOnly = True
        Me.Form1gTBox1.ShortcutsEnabled = False
        Me.Form1gTBox1.Size = New System.Drawing.Size(120, 20)
        Me.Form1gTBox1.TabIndex = 269
        Me.Form1gTBox1.TabStop = False
        Me.Form1gTBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form1gTBox1.Visible = False
        'IndexGBox1
        Me.IndexGBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IndexGBox1.Location = New System.Drawing.Point(634, 100)
        Me.IndexGBox1.Name = "IndexGBox1"
        Me.IndexGBox1.ReadOnly = True
        Me.IndexGBox1.Size = New System.Drawing.Size(20, 20)
        Me.IndexGBox1.TabIndex = 271
        Me.IndexGBox1.TabStop = False
        Me.IndexGBox1.Text = "0"
        Me.IndexGBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IndexGBox1.Visible = False
        'Form1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(710, 555)
        Me.Controls.Add(Me.IndexGBox1)
        Me.Controls.Add(Me.Form1gLBox1)
        Me.Controls.Add(Me.Form1gBox1)
        Me.Controls.Add(Me.Form1gTBox1)
        Me.Controls.Add(Me.Form1fLBox1)
        Me.Controls.Add(Me.Form1fBox1)
        Me.Controls.Add(Me.Form1fTBox1)
        Me.Controls.Add(Me.ShiftBox1)
        Me.Controls.Add(Me.Label0)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.ToolButton8)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.ToolButton7)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.ToolButton6)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.ToolButton5)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.ToolButton4)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.ToolButton3)
        Me.Controls.Add(Me.Form1eLBox1)
        Me.Controls.Add(Me.Form1eBox1)
        Me.Controls.Add(Me.Form1eTBox1)
        Me.Controls.Add(Me.Form1dLBox1)
        Me.Controls.Add(Me.Form1dBox1)
        Me.Controls.Add(Me.Form1dTBox1)
        Me.Controls.Add(Me.Form1cLBox1)
        Me.Controls.Add(Me.Form1cBox1)
        Me.Controls.Add(Me.Form1cTBox1)
        Me.Controls.Add(Me.Form1bLBox1)
        Me.Controls.Add(Me.Form1bBox1)
        Me.Controls.Add(Me.Form1bTBox1)
        Me.Controls.Add(Me.Form1aLBox1)
        Me.Controls.Add(Me.Form1aBox1)
        Me.Controls.Add(Me.Form1aTBox1)
        Me.Controls.Add(Me.Form5IBox1)
        Me.Controls.Add(Me.ListViewS2)
        Me.Controls.Add(Me.ListViewS1)
        Me.Controls.Add(Me.ListBoxH1)
        Me.Controls.Add(Me.ListBoxC1)
        Me.Controls.Add(Me.ListBoxA1)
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
        Me.Controls.Add(Me.CheckBoxS1)
        Me.Controls.Add(Me.TSizeBox1)
        Me.Controls.Add(Me.ColorButton0)
        Me.Controls.Add(Me.ClearButton1)
        Me.Controls.Add(Me.DefaultButton1)
        Me.Controls.Add(Me.CheckBoxU1)
        Me.Controls.Add(Me.CheckBoxI1)
        Me.Controls.Add(Me.CheckBoxB1)
        Me.Controls.Add(Me.ColorButton1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.OutBoxR1)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.ToolButton2)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.ToolButton1)
        Me.Controls.Add(Me.PictureBoxT)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(726, 590)
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.Text = "Form1"
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PictureBoxT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
