<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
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
        Me.SaveButton2 = New System.Windows.Forms.Button()
        Me.GroupBoxB2 = New System.Windows.Forms.GroupBox()
        Me.SelectButtonB1 = New System.Windows.Forms.Button()
        Me.PathBox2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBoxB1 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonB4 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonB3 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonB2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonB1 = New System.Windows.Forms.RadioButton()
        Me.CloseButton1 = New System.Windows.Forms.Button()
        Me.Label0 = New System.Windows.Forms.Label()
        Me.SavedTimer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip1.SuspendLayout()
        Me.GroupBoxB2.SuspendLayout()
        Me.GroupBoxB1.SuspendLayout()
        Me.SuspendLayout()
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
        'SaveButton2
        '
        Me.SaveButton2.Location = New System.Drawing.Point(225, 216)
        Me.SaveButton2.Name = "SaveButton2"
        Me.SaveButton2.Size = New System.Drawing.Size(70, 23)
        Me.SaveButton2.TabIndex = 8
        Me.SaveButton2.Text = "Save"
        Me.SaveButton2.UseVisualStyleBackColor = True
        '
        'GroupBoxB2
        '
        Me.GroupBoxB2.Controls.Add(Me.SelectButtonB1)
        Me.GroupBoxB2.Controls.Add(Me.PathBox2)
        Me.GroupBoxB2.Controls.Add(Me.Label4)
        Me.GroupBoxB2.Location = New System.Drawing.Point(30, 100)
        Me.GroupBoxB2.Name = "GroupBoxB2"
        Me.GroupBoxB2.Size = New System.Drawing.Size(370, 90)
        Me.GroupBoxB2.TabIndex = 150
        Me.GroupBoxB2.TabStop = False
        Me.GroupBoxB2.Text = "Export path"
        '
        'SelectButtonB1
        '
        Me.SelectButtonB1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelectButtonB1.Location = New System.Drawing.Point(285, 50)
        Me.SelectButtonB1.Name = "SelectButtonB1"
        Me.SelectButtonB1.Size = New System.Drawing.Size(60, 23)
        Me.SelectButtonB1.TabIndex = 6
        Me.SelectButtonB1.Text = "Select"
        Me.SelectButtonB1.UseVisualStyleBackColor = True
        '
        'PathBox2
        '
        Me.PathBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PathBox2.Location = New System.Drawing.Point(85, 22)
        Me.PathBox2.Name = "PathBox2"
        Me.PathBox2.ReadOnly = True
        Me.PathBox2.Size = New System.Drawing.Size(260, 20)
        Me.PathBox2.TabIndex = 5
        Me.PathBox2.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "File path: "
        '
        'GroupBoxB1
        '
        Me.GroupBoxB1.Controls.Add(Me.RadioButtonB4)
        Me.GroupBoxB1.Controls.Add(Me.RadioButtonB3)
        Me.GroupBoxB1.Controls.Add(Me.RadioButtonB2)
        Me.GroupBoxB1.Controls.Add(Me.RadioButtonB1)
        Me.GroupBoxB1.Location = New System.Drawing.Point(30, 20)
        Me.GroupBoxB1.Name = "GroupBoxB1"
        Me.GroupBoxB1.Size = New System.Drawing.Size(370, 60)
        Me.GroupBoxB1.TabIndex = 149
        Me.GroupBoxB1.TabStop = False
        Me.GroupBoxB1.Text = "Export format"
        '
        'RadioButtonB4
        '
        Me.RadioButtonB4.AutoSize = True
        Me.RadioButtonB4.Location = New System.Drawing.Point(240, 25)
        Me.RadioButtonB4.Name = "RadioButtonB4"
        Me.RadioButtonB4.Size = New System.Drawing.Size(47, 17)
        Me.RadioButtonB4.TabIndex = 4
        Me.RadioButtonB4.TabStop = True
        Me.RadioButtonB4.Text = "TIFF"
        Me.RadioButtonB4.UseVisualStyleBackColor = True
        '
        'RadioButtonB3
        '
        Me.RadioButtonB3.AutoSize = True
        Me.RadioButtonB3.Location = New System.Drawing.Point(170, 25)
        Me.RadioButtonB3.Name = "RadioButtonB3"
        Me.RadioButtonB3.Size = New System.Drawing.Size(48, 17)
        Me.RadioButtonB3.TabIndex = 3
        Me.RadioButtonB3.TabStop = True
        Me.RadioButtonB3.Text = "PNG"
        Me.RadioButtonB3.UseVisualStyleBackColor = True
        '
        'RadioButtonB2
        '
        Me.RadioButtonB2.AutoSize = True
        Me.RadioButtonB2.Location = New System.Drawing.Point(100, 25)
        Me.RadioButtonB2.Name = "RadioButtonB2"
        Me.RadioButtonB2.Size = New System.Drawing.Size(52, 17)
        Me.RadioButtonB2.TabIndex = 2
        Me.RadioButtonB2.TabStop = True
        Me.RadioButtonB2.Text = "JPEG"
        Me.RadioButtonB2.UseVisualStyleBackColor = True
        '
        'RadioButtonB1
        '
        Me.RadioButtonB1.AutoSize = True
        Me.RadioButtonB1.Location = New System.Drawing.Point(30, 25)
        Me.RadioButtonB1.Name = "RadioButtonB1"
        Me.RadioButtonB1.Size = New System.Drawing.Size(48, 17)
        Me.RadioButtonB1.TabIndex = 1
        Me.RadioButtonB1.TabStop = True
        Me.RadioButtonB1.Text = "BMP"
        Me.RadioButtonB1.UseVisualStyleBackColor = True
        '
        'CloseButton1
        '
        Me.CloseButton1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton1.Location = New System.Drawing.Point(135, 216)
        Me.CloseButton1.Name = "CloseButton1"
        Me.CloseButton1.Size = New System.Drawing.Size(70, 23)
        Me.CloseButton1.TabIndex = 7
        Me.CloseButton1.Text = "Close"
        Me.CloseButton1.UseVisualStyleBackColor = True
        '
        'Label0
        '
        Me.Label0.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label0.Location = New System.Drawing.Point(27, 195)
        Me.Label0.Name = "Label0"
        Me.Label0.Size = New System.Drawing.Size(373, 13)
        Me.Label0.TabIndex = 152
        Me.Label0.Text = "Saved..."
        Me.Label0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label0.Visible = False
        '
        'SavedTimer1
        '
        Me.SavedTimer1.Interval = 5000
        '
        'Form2
        '
        Me.AcceptButton = Me.SaveButton2
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CloseButton1
        Me.ClientSize = New System.Drawing.Size(430, 266)
        Me.Controls.Add(Me.Label0)
        Me.Controls.Add(Me.CloseButton1)
        Me.Controls.Add(Me.GroupBoxB2)
        Me.Controls.Add(Me.SaveButton2)
        Me.Controls.Add(Me.GroupBoxB1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form2"
        Me.Opacity = 0.0R
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.GroupBoxB2.ResumeLayout(False)
        Me.GroupBoxB2.PerformLayout()
        Me.GroupBoxB1.ResumeLayout(False)
        Me.GroupBoxB1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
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
    Friend WithEvents SaveButton2 As System.Windows.Forms.Button
    Friend WithEvents GroupBoxB2 As System.Windows.Forms.GroupBox
    Friend WithEvents SelectButtonB1 As System.Windows.Forms.Button
    Friend WithEvents PathBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxB1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonB4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonB3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonB2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonB1 As System.Windows.Forms.RadioButton
    Friend WithEvents CloseButton1 As System.Windows.Forms.Button
    Friend WithEvents Label0 As System.Windows.Forms.Label
    Friend WithEvents SavedTimer1 As System.Windows.Forms.Timer
End Class
