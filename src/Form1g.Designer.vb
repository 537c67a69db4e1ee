<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1g
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run before any control field is read, because assigning each
    ''' WithEvents field is what attaches its Handles procedures.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base Dispose run even if disposing the container throws.
        Try
            ' Managed members are touched only when disposing is True. During finalization they
            ' may already be collected.
            If disposing AndAlso components IsNot Nothing Then
                ' This disposes the timers, tooltip and context menu created with Me.components.
                ' Controls in Controls are disposed by the base class.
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
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.UndoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectAllToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseButton1 = New System.Windows.Forms.Button()
        Me.TimerO = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuItems1 = New System.Windows.Forms.Timer(Me.components)
        Me.EditTimer1 = New System.Windows.Forms.Timer(Me.components)
        Me.WrapperBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ListViewG1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.LVColTimer1 = New System.Windows.Forms.Timer(Me.components)
        Me.UniBox1 = New System.Windows.Forms.TextBox()
        Me.LabelBox1 = New System.Windows.Forms.TextBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.InsertButton1 = New System.Windows.Forms.Button()
        Me.PrintButton1 = New System.Windows.Forms.Button()
        Me.Label0 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem1, Me.RedoToolStripMenuItem1, Me.ToolStripSeparator3, Me.CutToolStripMenuItem1, Me.CopyToolStripMenuItem1, Me.PasteToolStripMenuItem1, Me.ToolStripSeparator5, Me.SelectAllToolStripMenuItem1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(175, 148)
        '
        'UndoToolStripMenuItem1
        '
        Me.UndoToolStripMenuItem1.Image = My.Resources.Resources.Edit_UndoHS
        Me.UndoToolStripMenuItem1.Name = "UndoToolStripMenuItem1"
        Me.UndoToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.UndoToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.UndoToolStripMenuItem1.Text = "Undo"
        '
        'RedoToolStripMenuItem1
        '
        Me.RedoToolStripMenuItem1.Image = My.Resources.Resources.Edit_RedoHS
        Me.RedoToolStripMenuItem1.Name = "RedoToolStripMenuItem1"
        Me.RedoToolStripMenuItem1.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.RedoToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.RedoToolStripMenuItem1.Text = "Redo"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(171, 6)
        '
        'CutToolStripMenuItem1
        '
        Me.CutToolStripMenuItem1.Image = My.Resources.Resources.CutHS
        Me.CutToolStripMenuItem1.Name = "CutToolStripMenuItem1"
        Me.CutToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.CutToolStripMenuItem1.Text = "Cut"
        '
        'CopyToolStripMenuItem1
        '
        Me.CopyToolStripMenuItem1.Image = My.Resources.Resources.CopyHS
        Me.CopyToolStripMenuItem1.Name = "CopyToolStripMenuItem1"
        Me.CopyToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.CopyToolStripMenuItem1.Text = "Copy"
        '
        'PasteToolStripMenuItem1
        '
        Me.PasteToolStripMenuItem1.Image = My.Resources.Resources.PasteHS
        Me.PasteToolStripMenuItem1.Name = "PasteToolStripMenuItem1"
        Me.PasteToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.PasteToolStripMenuItem1.Text = "Paste"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(171, 6)
        '
        'SelectAllToolStripMenuItem1
        '
        Me.SelectAllToolStripMenuItem1.Name = "SelectAllToolStripMenuItem1"
        Me.SelectAllToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelectAllToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.SelectAllToolStripMenuItem1.Text = "Select All"
        '
        'CloseButton1
        '
        Me.CloseButton1.Location = New System.Drawing.Point(380, 305)
        Me.CloseButton1.Name = "CloseButton1"
        Me.CloseButton1.Size = New System.Drawing.Size(70, 23)
        Me.CloseButton1.TabIndex = 10
        Me.CloseButton1.Text = "Close"
        Me.CloseButton1.UseVisualStyleBackColor = True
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
        'EditTimer1
        '
        Me.EditTimer1.Enabled = True
        '
        'WrapperBox1
        '
        Me.WrapperBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WrapperBox1.Location = New System.Drawing.Point(361, 4)
        Me.WrapperBox1.Name = "WrapperBox1"
        Me.WrapperBox1.Size = New System.Drawing.Size(60, 20)
        Me.WrapperBox1.TabIndex = 2
        Me.WrapperBox1.TabStop = False
        Me.WrapperBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WrapperBox1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(31, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Character wrapper: "
        Me.Label2.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(30, 290)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(125, 17)
        Me.CheckBox1.TabIndex = 4
        Me.CheckBox1.Text = "Show Unicode value"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"- Choose a field -", "Arrows", "Block elements", "Currencies", "Dingbats 1", "Dingbats 2", "Enclosed alphanumerics", "Geometric shapes", "Greek", "Greek2", "Letter-like", "Mathematical operators 1", "Mathematical operators 2", "Miscellaneous Symbols 1", "Number forms", "Punctuation", "Superscripts and Subscripts", "Technical symbols 1", "Technical symbols 2", "Control pictures", "Supplemental math operators 1", "Supplemental math operators 2", "Miscellaneous Symbols 2", "Miscellaneous symbols and arrows"})
        Me.ComboBox1.Location = New System.Drawing.Point(30, 30)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PictureBox1.Location = New System.Drawing.Point(30, 80)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(170, 170)
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'ListViewG1
        '
        Me.ListViewG1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.ListViewG1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListViewG1.FullRowSelect = True
        Me.ListViewG1.GridLines = True
        Me.ListViewG1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListViewG1.HideSelection = False
        Me.ListViewG1.Location = New System.Drawing.Point(240, 30)
        Me.ListViewG1.MultiSelect = False
        Me.ListViewG1.Name = "ListViewG1"
        Me.ListViewG1.Size = New System.Drawing.Size(390, 220)
        Me.ListViewG1.TabIndex = 1
        Me.ListViewG1.UseCompatibleStateImageBehavior = False
        Me.ListViewG1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Symbols"
        Me.ColumnHeader1.Width = 80
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Unicode"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 80
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Labels"
        Me.ColumnHeader3.Width = 226
        '
        'LVColTimer1
        '
        Me.LVColTimer1.Enabled = True
        '
        'UniBox1
        '
        Me.UniBox1.Location = New System.Drawing.Point(240, 260)
        Me.UniBox1.Name = "UniBox1"
        Me.UniBox1.ReadOnly = True
        Me.UniBox1.Size = New System.Drawing.Size(60, 20)
        Me.UniBox1.TabIndex = 2
        '
        'LabelBox1
        '
        Me.LabelBox1.Location = New System.Drawing.Point(310, 260)
        Me.LabelBox1.Name = "LabelBox1"
        Me.LabelBox1.ReadOnly = True
        Me.LabelBox1.Size = New System.Drawing.Size(320, 20)
        Me.LabelBox1.TabIndex = 3
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(30, 315)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(157, 17)
        Me.CheckBox2.TabIndex = 4
        Me.CheckBox2.Text = "Close window after insertion"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'InsertButton1
        '
        Me.InsertButton1.Enabled = False
        Me.InsertButton1.Location = New System.Drawing.Point(560, 305)
        Me.InsertButton1.Name = "InsertButton1"
        Me.InsertButton1.Size = New System.Drawing.Size(70, 23)
        Me.InsertButton1.TabIndex = 12
        Me.InsertButton1.Text = "Insert"
        Me.InsertButton1.UseVisualStyleBackColor = True
        '
        'PrintButton1
        '
        Me.PrintButton1.Enabled = False
        Me.PrintButton1.Location = New System.Drawing.Point(470, 305)
        Me.PrintButton1.Name = "PrintButton1"
        Me.PrintButton1.Size = New System.Drawing.Size(70, 23)
        Me.PrintButton1.TabIndex = 11
        Me.PrintButton1.Text = "Print"
        Me.PrintButton1.UseVisualStyleBackColor = True
        '
        'Label0
        '
        Me.Label0.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label0.Location = New System.Drawing.Point(240, 330)
        Me.Label0.Name = "Label0"
        Me.Label0.Size = New System.Drawing.Size(390, 26)
        Me.Label0.TabIndex = 16
        Me.Label0.Text = "               "
        '
        'Form1g
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(660, 365)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.Label0)
        Me.Controls.Add(Me.LabelBox1)
        Me.Controls.Add(Me.PrintButton1)
        Me.Controls.Add(Me.InsertButton1)
        Me.Controls.Add(Me.UniBox1)
        Me.Controls.Add(Me.ListViewG1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.WrapperBox1)
        Me.Controls.Add(Me.CloseButton1)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form1g"
        Me.Text = "Form1a"
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CloseButton1 As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents UndoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectAllToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' TimerO ticks every 50 ms. MenuItems1, EditTimer1 and LVColTimer1 keep the default 100 ms.
    ''' All four start enabled and tick on the UI thread.
    ''' </summary>
    Friend WithEvents TimerO As System.Windows.Forms.Timer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents MenuItems1 As System.Windows.Forms.Timer
    Friend WithEvents EditTimer1 As System.Windows.Forms.Timer
    Friend WithEvents WrapperBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ListViewG1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents LVColTimer1 As System.Windows.Forms.Timer
    Friend WithEvents UniBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents InsertButton1 As System.Windows.Forms.Button
    Friend WithEvents PrintButton1 As System.Windows.Forms.Button
    Friend WithEvents Label0 As System.Windows.Forms.Label

    ''' <summary>
    ''' This Win32 class style asks for a drop shadow. It takes effect only when OR-ed into the
    ''' ClassStyle of the form's CreateParams.
    ''' </summary>
    Private Const CS_DROPSHADOW As Integer = &H20000

End Class
