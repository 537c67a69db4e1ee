<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExporSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CanvasFollowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CanvasNotFollowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer0 = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.UndoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectAllToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TimerO = New System.Windows.Forms.Timer(Me.components)
        Me.SizeBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ColorButton0 = New System.Windows.Forms.Button()
        Me.MenuItems1 = New System.Windows.Forms.Timer(Me.components)
        Me.WidthBox0 = New System.Windows.Forms.TextBox()
        Me.HeightBox0 = New System.Windows.Forms.TextBox()
        Me.WidthBox1 = New System.Windows.Forms.TextBox()
        Me.HeightBox1 = New System.Windows.Forms.TextBox()
        Me.CodeBox1 = New System.Windows.Forms.TextBox()
        Me.VScrollBar1 = New System.Windows.Forms.VScrollBar()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.Label0 = New System.Windows.Forms.Label()
        Me.OTrackBar1 = New System.Windows.Forms.TrackBar()
        Me.SizeTimer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.InitialTimer1 = New System.Windows.Forms.Timer(Me.components)
        Me.XBox1 = New System.Windows.Forms.TextBox()
        Me.YBox1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ColorButton1 = New System.Windows.Forms.Button()
        Me.STrackBar1 = New System.Windows.Forms.TrackBar()
        Me.SizeTimer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ExportTimer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.OTrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.STrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(22, 40)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(102, 17)
        Me.CheckBox1.TabIndex = 1
        Me.CheckBox1.Text = "Auto adjustment"
        Me.ToolTip1.SetToolTip(Me.CheckBox1, "Enable it to set Canvas dimensions such that a background image will fit itself i" & _
        "nto Canvas.")
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.WindowToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(254, 24)
        Me.MenuStrip1.TabIndex = 6
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.ToolStripSeparator4, Me.CloseToolStripMenuItem, Me.ToolStripSeparator1, Me.ExporSettingsToolStripMenuItem, Me.ExportToolStripMenuItem, Me.ToolStripSeparator6, Me.QuitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = My.Resources.Resources.openHS
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.OpenToolStripMenuItem.Text = "&Open File..."
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(195, 6)
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.CloseToolStripMenuItem.Text = "&Close Window"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(195, 6)
        '
        'ExporSettingsToolStripMenuItem
        '
        Me.ExporSettingsToolStripMenuItem.Name = "ExporSettingsToolStripMenuItem"
        Me.ExporSettingsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.K), System.Windows.Forms.Keys)
        Me.ExporSettingsToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.ExporSettingsToolStripMenuItem.Text = "Export &Settings"
        '
        'ExportToolStripMenuItem
        '
        Me.ExportToolStripMenuItem.Image = My.Resources.Resources.exportHS
        Me.ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        Me.ExportToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.ExportToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.ExportToolStripMenuItem.Text = "&Export To File..."
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(195, 6)
        '
        'QuitToolStripMenuItem
        '
        Me.QuitToolStripMenuItem.Name = "QuitToolStripMenuItem"
        Me.QuitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.QuitToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.QuitToolStripMenuItem.Text = "E&xit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.ToolStripSeparator2, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.SelectAllToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.EditToolStripMenuItem.Text = "&Edit"
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Image = My.Resources.Resources.Edit_UndoHS
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.UndoToolStripMenuItem.Text = "&Undo"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(160, 6)
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Image = My.Resources.Resources.CutHS
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.CutToolStripMenuItem.Text = "Cu&t"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Image = My.Resources.Resources.CopyHS
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.CopyToolStripMenuItem.Text = "&Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Image = My.Resources.Resources.PasteHS
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.PasteToolStripMenuItem.Text = "&Paste"
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select &All"
        '
        'WindowToolStripMenuItem
        '
        Me.WindowToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CanvasFollowToolStripMenuItem, Me.CanvasNotFollowToolStripMenuItem})
        Me.WindowToolStripMenuItem.Name = "WindowToolStripMenuItem"
        Me.WindowToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.WindowToolStripMenuItem.Text = "&Window"
        '
        'CanvasFollowToolStripMenuItem
        '
        Me.CanvasFollowToolStripMenuItem.Name = "CanvasFollowToolStripMenuItem"
        Me.CanvasFollowToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.CanvasFollowToolStripMenuItem.Text = "Canvas To &Follow"
        '
        'CanvasNotFollowToolStripMenuItem
        '
        Me.CanvasNotFollowToolStripMenuItem.Name = "CanvasNotFollowToolStripMenuItem"
        Me.CanvasNotFollowToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.CanvasNotFollowToolStripMenuItem.Text = "Canvas To &Not Follow"
        '
        'Timer0
        '
        Me.Timer0.Enabled = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem1, Me.RedoToolStripMenuItem1, Me.ToolStripSeparator3, Me.CutToolStripMenuItem1, Me.CopyToolStripMenuItem1, Me.PasteToolStripMenuItem1, Me.ToolStripSeparator5, Me.SelectAllToolStripMenuItem1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(125, 148)
        '
        'UndoToolStripMenuItem1
        '
        Me.UndoToolStripMenuItem1.Image = My.Resources.Resources.Edit_UndoHS
        Me.UndoToolStripMenuItem1.Name = "UndoToolStripMenuItem1"
        Me.UndoToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.UndoToolStripMenuItem1.Text = "Undo"
        '
        'RedoToolStripMenuItem1
        '
        Me.RedoToolStripMenuItem1.Image = My.Resources.Resources.Edit_RedoHS
        Me.RedoToolStripMenuItem1.Name = "RedoToolStripMenuItem1"
        Me.RedoToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.RedoToolStripMenuItem1.Text = "Redo"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(121, 6)
        '
        'CutToolStripMenuItem1
        '
        Me.CutToolStripMenuItem1.Image = My.Resources.Resources.CutHS
        Me.CutToolStripMenuItem1.Name = "CutToolStripMenuItem1"
        Me.CutToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.CutToolStripMenuItem1.Text = "Cut"
        '
        'CopyToolStripMenuItem1
        '
        Me.CopyToolStripMenuItem1.Image = My.Resources.Resources.CopyHS
        Me.CopyToolStripMenuItem1.Name = "CopyToolStripMenuItem1"
        Me.CopyToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.CopyToolStripMenuItem1.Text = "Copy"
        '
        'PasteToolStripMenuItem1
        '
        Me.PasteToolStripMenuItem1.Image = My.Resources.Resources.PasteHS
        Me.PasteToolStripMenuItem1.Name = "PasteToolStripMenuItem1"
        Me.PasteToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.PasteToolStripMenuItem1.Text = "Paste"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(121, 6)
        '
        'SelectAllToolStripMenuItem1
        '
        Me.SelectAllToolStripMenuItem1.Name = "SelectAllToolStripMenuItem1"
        Me.SelectAllToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.SelectAllToolStripMenuItem1.Text = "Select All"
        '
        'TimerO
        '
        Me.TimerO.Enabled = True
        Me.TimerO.Interval = 50
        '
        'SizeBox1
        '
        Me.SizeBox1.Location = New System.Drawing.Point(95, 65)
        Me.SizeBox1.Name = "SizeBox1"
        Me.SizeBox1.Size = New System.Drawing.Size(40, 20)
        Me.SizeBox1.TabIndex = 3
        Me.SizeBox1.Text = "120"
        Me.SizeBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 65)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 20)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Chr. size:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(20, 125)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 20)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Chr. color:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ColorButton0
        '
        Me.ColorButton0.BackColor = System.Drawing.Color.Black
        Me.ColorButton0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ColorButton0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ColorButton0.Location = New System.Drawing.Point(151, 125)
        Me.ColorButton0.Name = "ColorButton0"
        Me.ColorButton0.Size = New System.Drawing.Size(30, 23)
        Me.ColorButton0.TabIndex = 225
        Me.ColorButton0.TabStop = False
        Me.ColorButton0.UseVisualStyleBackColor = False
        Me.ColorButton0.Visible = False
        '
        'MenuItems1
        '
        Me.MenuItems1.Enabled = True
        '
        'WidthBox0
        '
        Me.WidthBox0.Location = New System.Drawing.Point(12, 448)
        Me.WidthBox0.Name = "WidthBox0"
        Me.WidthBox0.ReadOnly = True
        Me.WidthBox0.Size = New System.Drawing.Size(40, 20)
        Me.WidthBox0.TabIndex = 228
        Me.WidthBox0.TabStop = False
        Me.WidthBox0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WidthBox0.Visible = False
        '
        'HeightBox0
        '
        Me.HeightBox0.Location = New System.Drawing.Point(57, 448)
        Me.HeightBox0.Name = "HeightBox0"
        Me.HeightBox0.ReadOnly = True
        Me.HeightBox0.Size = New System.Drawing.Size(40, 20)
        Me.HeightBox0.TabIndex = 229
        Me.HeightBox0.TabStop = False
        Me.HeightBox0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HeightBox0.Visible = False
        '
        'WidthBox1
        '
        Me.WidthBox1.Location = New System.Drawing.Point(12, 474)
        Me.WidthBox1.Name = "WidthBox1"
        Me.WidthBox1.ReadOnly = True
        Me.WidthBox1.Size = New System.Drawing.Size(40, 20)
        Me.WidthBox1.TabIndex = 230
        Me.WidthBox1.TabStop = False
        Me.WidthBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WidthBox1.Visible = False
        '
        'HeightBox1
        '
        Me.HeightBox1.Location = New System.Drawing.Point(57, 474)
        Me.HeightBox1.Name = "HeightBox1"
        Me.HeightBox1.ReadOnly = True
        Me.HeightBox1.Size = New System.Drawing.Size(40, 20)
        Me.HeightBox1.TabIndex = 231
        Me.HeightBox1.TabStop = False
        Me.HeightBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HeightBox1.Visible = False
        '
        'CodeBox1
        '
        Me.CodeBox1.Location = New System.Drawing.Point(12, 422)
        Me.CodeBox1.Name = "CodeBox1"
        Me.CodeBox1.ReadOnly = True
        Me.CodeBox1.Size = New System.Drawing.Size(40, 20)
        Me.CodeBox1.TabIndex = 232
        Me.CodeBox1.TabStop = False
        Me.CodeBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CodeBox1.Visible = False
        '
        'VScrollBar1
        '
        Me.VScrollBar1.Location = New System.Drawing.Point(192, 262)
        Me.VScrollBar1.Minimum = -100
        Me.VScrollBar1.Name = "VScrollBar1"
        Me.VScrollBar1.Size = New System.Drawing.Size(17, 120)
        Me.VScrollBar1.TabIndex = 9
        Me.VScrollBar1.TabStop = True
        Me.VScrollBar1.Visible = False
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Location = New System.Drawing.Point(67, 242)
        Me.HScrollBar1.Minimum = -100
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(120, 17)
        Me.HScrollBar1.TabIndex = 8
        Me.HScrollBar1.Visible = False
        '
        'Label0
        '
        Me.Label0.Location = New System.Drawing.Point(67, 395)
        Me.Label0.Name = "Label0"
        Me.Label0.Size = New System.Drawing.Size(159, 13)
        Me.Label0.TabIndex = 235
        Me.Label0.Text = "               "
        '
        'OTrackBar1
        '
        Me.OTrackBar1.AutoSize = False
        Me.OTrackBar1.LargeChange = 10
        Me.OTrackBar1.Location = New System.Drawing.Point(95, 155)
        Me.OTrackBar1.Maximum = 100
        Me.OTrackBar1.Minimum = 1
        Me.OTrackBar1.Name = "OTrackBar1"
        Me.OTrackBar1.Size = New System.Drawing.Size(140, 25)
        Me.OTrackBar1.TabIndex = 236
        Me.OTrackBar1.TickFrequency = 10
        Me.OTrackBar1.Value = 100
        '
        'SizeTimer1
        '
        Me.SizeTimer1.Enabled = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(150, 40)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(45, 17)
        Me.CheckBox2.TabIndex = 2
        Me.CheckBox2.Text = "Pan"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(20, 155)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 20)
        Me.Label3.TabIndex = 239
        Me.Label3.Text = "Opacity:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InitialTimer1
        '
        Me.InitialTimer1.Enabled = True
        Me.InitialTimer1.Interval = 1500
        '
        'XBox1
        '
        Me.XBox1.Location = New System.Drawing.Point(77, 210)
        Me.XBox1.Name = "XBox1"
        Me.XBox1.ReadOnly = True
        Me.XBox1.Size = New System.Drawing.Size(40, 20)
        Me.XBox1.TabIndex = 6
        Me.XBox1.Text = "0"
        Me.XBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.XBox1.Visible = False
        '
        'YBox1
        '
        Me.YBox1.Location = New System.Drawing.Point(167, 210)
        Me.YBox1.Name = "YBox1"
        Me.YBox1.ReadOnly = True
        Me.YBox1.Size = New System.Drawing.Size(40, 20)
        Me.YBox1.TabIndex = 7
        Me.YBox1.Text = "0"
        Me.YBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.YBox1.Visible = False
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(47, 210)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 20)
        Me.Label4.TabIndex = 242
        Me.Label4.Text = "X:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Visible = False
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(137, 210)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 20)
        Me.Label5.TabIndex = 243
        Me.Label5.Text = "Y:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Dropbox
        Me.PictureBox1.Location = New System.Drawing.Point(67, 262)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(120, 120)
        Me.PictureBox1.TabIndex = 226
        Me.PictureBox1.TabStop = False
        '
        'ColorButton1
        '
        Me.ColorButton1.BackColor = System.Drawing.Color.Black
        Me.ColorButton1.BackgroundImage = My.Resources.Resources.Button5023
        Me.ColorButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ColorButton1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ColorButton1.FlatAppearance.BorderSize = 0
        Me.ColorButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ColorButton1.Location = New System.Drawing.Point(95, 125)
        Me.ColorButton1.Name = "ColorButton1"
        Me.ColorButton1.Size = New System.Drawing.Size(50, 23)
        Me.ColorButton1.TabIndex = 224
        Me.ColorButton1.UseVisualStyleBackColor = False
        '
        'STrackBar1
        '
        Me.STrackBar1.AutoSize = False
        Me.STrackBar1.LargeChange = 100
        Me.STrackBar1.Location = New System.Drawing.Point(95, 90)
        Me.STrackBar1.Maximum = 500
        Me.STrackBar1.Minimum = 1
        Me.STrackBar1.Name = "STrackBar1"
        Me.STrackBar1.Size = New System.Drawing.Size(140, 25)
        Me.STrackBar1.TabIndex = 4
        Me.STrackBar1.TickFrequency = 50
        Me.STrackBar1.Value = 120
        '
        'SizeTimer2
        '
        Me.SizeTimer2.Enabled = True
        Me.SizeTimer2.Interval = 3000
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Location = New System.Drawing.Point(67, 415)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 13)
        Me.Label6.TabIndex = 245
        Me.Label6.Text = "File exported..."
        Me.Label6.Visible = False
        '
        'ExportTimer1
        '
        Me.ExportTimer1.Enabled = True
        Me.ExportTimer1.Interval = 5000
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(254, 466)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.STrackBar1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.YBox1)
        Me.Controls.Add(Me.XBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.OTrackBar1)
        Me.Controls.Add(Me.Label0)
        Me.Controls.Add(Me.HScrollBar1)
        Me.Controls.Add(Me.VScrollBar1)
        Me.Controls.Add(Me.CodeBox1)
        Me.Controls.Add(Me.HeightBox1)
        Me.Controls.Add(Me.WidthBox1)
        Me.Controls.Add(Me.HeightBox0)
        Me.Controls.Add(Me.WidthBox0)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.ColorButton0)
        Me.Controls.Add(Me.ColorButton1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.SizeBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form3"
        Me.Opacity = 0R
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.OTrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.STrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer0 As System.Windows.Forms.Timer
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents UndoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectAllToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimerO As System.Windows.Forms.Timer
    Friend WithEvents SizeBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ColorButton0 As System.Windows.Forms.Button
    Friend WithEvents ColorButton1 As System.Windows.Forms.Button
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents WindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CanvasFollowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CanvasNotFollowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItems1 As System.Windows.Forms.Timer
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents WidthBox0 As System.Windows.Forms.TextBox
    Friend WithEvents HeightBox0 As System.Windows.Forms.TextBox
    Friend WithEvents WidthBox1 As System.Windows.Forms.TextBox
    Friend WithEvents HeightBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CodeBox1 As System.Windows.Forms.TextBox
    Friend WithEvents VScrollBar1 As System.Windows.Forms.VScrollBar
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label0 As System.Windows.Forms.Label
    Friend WithEvents OTrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents SizeTimer1 As System.Windows.Forms.Timer
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents InitialTimer1 As System.Windows.Forms.Timer
    Friend WithEvents XBox1 As System.Windows.Forms.TextBox
    Friend WithEvents YBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents STrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents SizeTimer2 As System.Windows.Forms.Timer
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ExportTimer1 As System.Windows.Forms.Timer
    Friend WithEvents ExporSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
