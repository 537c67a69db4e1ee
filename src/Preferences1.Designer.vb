<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Preferences1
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.CheckBox01 = New System.Windows.Forms.CheckBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox1b = New System.Windows.Forms.GroupBox()
        Me.CheckBoxA2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxA1 = New System.Windows.Forms.CheckBox()
        Me.WrapperBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBox07 = New System.Windows.Forms.CheckBox()
        Me.CheckBox06 = New System.Windows.Forms.CheckBox()
        Me.CheckBox05 = New System.Windows.Forms.CheckBox()
        Me.CheckBox04 = New System.Windows.Forms.CheckBox()
        Me.CheckBox03 = New System.Windows.Forms.CheckBox()
        Me.CheckBox02 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1a = New System.Windows.Forms.GroupBox()
        Me.DesktopButton1 = New System.Windows.Forms.Button()
        Me.OpenButton1 = New System.Windows.Forms.Button()
        Me.PathBox1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBoxB3 = New System.Windows.Forms.GroupBox()
        Me.ColorButton0 = New System.Windows.Forms.Button()
        Me.ColorButton1 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SizeBox1 = New System.Windows.Forms.TextBox()
        Me.GroupBoxB1 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonB4 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonB3 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonB2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonB1 = New System.Windows.Forms.RadioButton()
        Me.GroupBoxB2 = New System.Windows.Forms.GroupBox()
        Me.DeskopButton2 = New System.Windows.Forms.Button()
        Me.SelectButtonB1 = New System.Windows.Forms.Button()
        Me.PathBoxB1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ShowButton1 = New System.Windows.Forms.Button()
        Me.SystemPath1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.Label19 = New System.Windows.Forms.Label()
        Me.SizeTimer1 = New System.Windows.Forms.Timer(Me.components)
        Me.RGBBox1 = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1b.SuspendLayout()
        Me.GroupBox1a.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBoxB3.SuspendLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxB1.SuspendLayout()
        Me.GroupBoxB2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(27, 444)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(520, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(226, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'CheckBox01
        '
        Me.CheckBox01.AutoSize = True
        Me.CheckBox01.Location = New System.Drawing.Point(20, 20)
        Me.CheckBox01.Name = "CheckBox01"
        Me.CheckBox01.Size = New System.Drawing.Size(305, 17)
        Me.CheckBox01.TabIndex = 1
        Me.CheckBox01.Text = "Don't prompt me for confirmation when accessing web sites"
        Me.CheckBox01.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(7, 30)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(560, 395)
        Me.TabControl1.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1b)
        Me.TabPage1.Controls.Add(Me.CheckBox07)
        Me.TabPage1.Controls.Add(Me.CheckBox06)
        Me.TabPage1.Controls.Add(Me.CheckBox05)
        Me.TabPage1.Controls.Add(Me.CheckBox04)
        Me.TabPage1.Controls.Add(Me.CheckBox03)
        Me.TabPage1.Controls.Add(Me.CheckBox02)
        Me.TabPage1.Controls.Add(Me.GroupBox1a)
        Me.TabPage1.Controls.Add(Me.CheckBox01)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(552, 369)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Settings"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox1b
        '
        Me.GroupBox1b.Controls.Add(Me.CheckBoxA2)
        Me.GroupBox1b.Controls.Add(Me.CheckBoxA1)
        Me.GroupBox1b.Controls.Add(Me.WrapperBox1)
        Me.GroupBox1b.Controls.Add(Me.Label1)
        Me.GroupBox1b.Location = New System.Drawing.Point(362, 20)
        Me.GroupBox1b.Name = "GroupBox1b"
        Me.GroupBox1b.Size = New System.Drawing.Size(170, 150)
        Me.GroupBox1b.TabIndex = 14
        Me.GroupBox1b.TabStop = False
        Me.GroupBox1b.Text = "Symbols"
        '
        'CheckBoxA2
        '
        Me.CheckBoxA2.AutoSize = True
        Me.CheckBoxA2.Location = New System.Drawing.Point(20, 115)
        Me.CheckBoxA2.Name = "CheckBoxA2"
        Me.CheckBoxA2.Size = New System.Drawing.Size(107, 17)
        Me.CheckBoxA2.TabIndex = 32
        Me.CheckBoxA2.Text = "Symbols to follow"
        Me.CheckBoxA2.UseVisualStyleBackColor = True
        '
        'CheckBoxA1
        '
        Me.CheckBoxA1.AutoSize = True
        Me.CheckBoxA1.Location = New System.Drawing.Point(20, 90)
        Me.CheckBoxA1.Name = "CheckBoxA1"
        Me.CheckBoxA1.Size = New System.Drawing.Size(118, 17)
        Me.CheckBoxA1.TabIndex = 31
        Me.CheckBoxA1.Text = "Show original value"
        Me.CheckBoxA1.UseVisualStyleBackColor = True
        '
        'WrapperBox1
        '
        Me.WrapperBox1.Location = New System.Drawing.Point(20, 50)
        Me.WrapperBox1.Name = "WrapperBox1"
        Me.WrapperBox1.Size = New System.Drawing.Size(60, 20)
        Me.WrapperBox1.TabIndex = 30
        Me.WrapperBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Character wrapper"
        '
        'CheckBox07
        '
        Me.CheckBox07.AutoSize = True
        Me.CheckBox07.Location = New System.Drawing.Point(20, 170)
        Me.CheckBox07.Name = "CheckBox07"
        Me.CheckBox07.Size = New System.Drawing.Size(41, 17)
        Me.CheckBox07.TabIndex = 7
        Me.CheckBox07.Text = "xxx"
        Me.CheckBox07.UseVisualStyleBackColor = True
        Me.CheckBox07.Visible = False
        '
        'CheckBox06
        '
        Me.CheckBox06.AutoSize = True
        Me.CheckBox06.Location = New System.Drawing.Point(20, 145)
        Me.CheckBox06.Name = "CheckBox06"
        Me.CheckBox06.Size = New System.Drawing.Size(41, 17)
        Me.CheckBox06.TabIndex = 6
        Me.CheckBox06.Text = "xxx"
        Me.CheckBox06.UseVisualStyleBackColor = True
        Me.CheckBox06.Visible = False
        '
        'CheckBox05
        '
        Me.CheckBox05.AutoSize = True
        Me.CheckBox05.Location = New System.Drawing.Point(20, 120)
        Me.CheckBox05.Name = "CheckBox05"
        Me.CheckBox05.Size = New System.Drawing.Size(41, 17)
        Me.CheckBox05.TabIndex = 5
        Me.CheckBox05.Text = "xxx"
        Me.CheckBox05.UseVisualStyleBackColor = True
        Me.CheckBox05.Visible = False
        '
        'CheckBox04
        '
        Me.CheckBox04.AutoSize = True
        Me.CheckBox04.Location = New System.Drawing.Point(20, 95)
        Me.CheckBox04.Name = "CheckBox04"
        Me.CheckBox04.Size = New System.Drawing.Size(41, 17)
        Me.CheckBox04.TabIndex = 4
        Me.CheckBox04.Text = "xxx"
        Me.CheckBox04.UseVisualStyleBackColor = True
        Me.CheckBox04.Visible = False
        '
        'CheckBox03
        '
        Me.CheckBox03.AutoSize = True
        Me.CheckBox03.Location = New System.Drawing.Point(20, 70)
        Me.CheckBox03.Name = "CheckBox03"
        Me.CheckBox03.Size = New System.Drawing.Size(151, 17)
        Me.CheckBox03.TabIndex = 3
        Me.CheckBox03.Text = "Canvas to follow Inspector"
        Me.CheckBox03.UseVisualStyleBackColor = True
        '
        'CheckBox02
        '
        Me.CheckBox02.AutoSize = True
        Me.CheckBox02.Location = New System.Drawing.Point(20, 45)
        Me.CheckBox02.Name = "CheckBox02"
        Me.CheckBox02.Size = New System.Drawing.Size(215, 17)
        Me.CheckBox02.TabIndex = 2
        Me.CheckBox02.Text = "Show original value (ASC, Chr, HTML...)"
        Me.CheckBox02.UseVisualStyleBackColor = True
        '
        'GroupBox1a
        '
        Me.GroupBox1a.Controls.Add(Me.DesktopButton1)
        Me.GroupBox1a.Controls.Add(Me.OpenButton1)
        Me.GroupBox1a.Controls.Add(Me.PathBox1)
        Me.GroupBox1a.Controls.Add(Me.Label3)
        Me.GroupBox1a.Location = New System.Drawing.Point(20, 215)
        Me.GroupBox1a.Name = "GroupBox1a"
        Me.GroupBox1a.Size = New System.Drawing.Size(512, 85)
        Me.GroupBox1a.TabIndex = 9
        Me.GroupBox1a.TabStop = False
        Me.GroupBox1a.Text = "Open folder"
        '
        'DesktopButton1
        '
        Me.DesktopButton1.Location = New System.Drawing.Point(90, 50)
        Me.DesktopButton1.Name = "DesktopButton1"
        Me.DesktopButton1.Size = New System.Drawing.Size(60, 23)
        Me.DesktopButton1.TabIndex = 16
        Me.DesktopButton1.Text = "Desktop"
        Me.DesktopButton1.UseVisualStyleBackColor = True
        '
        'OpenButton1
        '
        Me.OpenButton1.Location = New System.Drawing.Point(420, 50)
        Me.OpenButton1.Name = "OpenButton1"
        Me.OpenButton1.Size = New System.Drawing.Size(60, 23)
        Me.OpenButton1.TabIndex = 2
        Me.OpenButton1.Text = "Select"
        Me.OpenButton1.UseVisualStyleBackColor = True
        '
        'PathBox1
        '
        Me.PathBox1.Location = New System.Drawing.Point(90, 22)
        Me.PathBox1.Name = "PathBox1"
        Me.PathBox1.ReadOnly = True
        Me.PathBox1.Size = New System.Drawing.Size(390, 20)
        Me.PathBox1.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Folder path: "
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBoxB3)
        Me.TabPage3.Controls.Add(Me.GroupBoxB1)
        Me.TabPage3.Controls.Add(Me.GroupBoxB2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(552, 369)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Print"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBoxB3
        '
        Me.GroupBoxB3.Controls.Add(Me.RGBBox1)
        Me.GroupBoxB3.Controls.Add(Me.ColorButton0)
        Me.GroupBoxB3.Controls.Add(Me.ColorButton1)
        Me.GroupBoxB3.Controls.Add(Me.Label6)
        Me.GroupBoxB3.Controls.Add(Me.TrackBar2)
        Me.GroupBoxB3.Controls.Add(Me.Label5)
        Me.GroupBoxB3.Controls.Add(Me.SizeBox1)
        Me.GroupBoxB3.Location = New System.Drawing.Point(20, 20)
        Me.GroupBoxB3.Name = "GroupBoxB3"
        Me.GroupBoxB3.Size = New System.Drawing.Size(510, 125)
        Me.GroupBoxB3.TabIndex = 18
        Me.GroupBoxB3.TabStop = False
        Me.GroupBoxB3.Text = "Settings"
        '
        'ColorButton0
        '
        Me.ColorButton0.BackColor = System.Drawing.Color.Black
        Me.ColorButton0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ColorButton0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ColorButton0.Location = New System.Drawing.Point(151, 55)
        Me.ColorButton0.Name = "ColorButton0"
        Me.ColorButton0.Size = New System.Drawing.Size(30, 23)
        Me.ColorButton0.TabIndex = 250
        Me.ColorButton0.TabStop = False
        Me.ColorButton0.UseVisualStyleBackColor = False
        Me.ColorButton0.Visible = False
        '
        'ColorButton1
        '
        Me.ColorButton1.BackColor = System.Drawing.Color.Black
        Me.ColorButton1.BackgroundImage = My.Resources.Resources.Button5023
        Me.ColorButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ColorButton1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ColorButton1.FlatAppearance.BorderSize = 0
        Me.ColorButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ColorButton1.Location = New System.Drawing.Point(95, 55)
        Me.ColorButton1.Name = "ColorButton1"
        Me.ColorButton1.Size = New System.Drawing.Size(50, 23)
        Me.ColorButton1.TabIndex = 249
        Me.ColorButton1.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(20, 55)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 20)
        Me.Label6.TabIndex = 248
        Me.Label6.Text = "Chr. color:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TrackBar2
        '
        Me.TrackBar2.AutoSize = False
        Me.TrackBar2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TrackBar2.LargeChange = 100
        Me.TrackBar2.Location = New System.Drawing.Point(150, 25)
        Me.TrackBar2.Maximum = 500
        Me.TrackBar2.Minimum = 1
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Size = New System.Drawing.Size(250, 25)
        Me.TrackBar2.TabIndex = 247
        Me.TrackBar2.TickFrequency = 50
        Me.TrackBar2.Value = 120
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(20, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 20)
        Me.Label5.TabIndex = 246
        Me.Label5.Text = "Chr. size:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SizeBox1
        '
        Me.SizeBox1.Location = New System.Drawing.Point(95, 25)
        Me.SizeBox1.Name = "SizeBox1"
        Me.SizeBox1.Size = New System.Drawing.Size(40, 20)
        Me.SizeBox1.TabIndex = 245
        Me.SizeBox1.Text = "120"
        Me.SizeBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBoxB1
        '
        Me.GroupBoxB1.Controls.Add(Me.RadioButtonB4)
        Me.GroupBoxB1.Controls.Add(Me.RadioButtonB3)
        Me.GroupBoxB1.Controls.Add(Me.RadioButtonB2)
        Me.GroupBoxB1.Controls.Add(Me.RadioButtonB1)
        Me.GroupBoxB1.Location = New System.Drawing.Point(20, 170)
        Me.GroupBoxB1.Name = "GroupBoxB1"
        Me.GroupBoxB1.Size = New System.Drawing.Size(510, 60)
        Me.GroupBoxB1.TabIndex = 11
        Me.GroupBoxB1.TabStop = False
        Me.GroupBoxB1.Text = "Export format"
        '
        'RadioButtonB4
        '
        Me.RadioButtonB4.AutoSize = True
        Me.RadioButtonB4.Location = New System.Drawing.Point(235, 25)
        Me.RadioButtonB4.Name = "RadioButtonB4"
        Me.RadioButtonB4.Size = New System.Drawing.Size(47, 17)
        Me.RadioButtonB4.TabIndex = 3
        Me.RadioButtonB4.TabStop = True
        Me.RadioButtonB4.Text = "TIFF"
        Me.RadioButtonB4.UseVisualStyleBackColor = True
        '
        'RadioButtonB3
        '
        Me.RadioButtonB3.AutoSize = True
        Me.RadioButtonB3.Location = New System.Drawing.Point(165, 25)
        Me.RadioButtonB3.Name = "RadioButtonB3"
        Me.RadioButtonB3.Size = New System.Drawing.Size(48, 17)
        Me.RadioButtonB3.TabIndex = 2
        Me.RadioButtonB3.TabStop = True
        Me.RadioButtonB3.Text = "PNG"
        Me.RadioButtonB3.UseVisualStyleBackColor = True
        '
        'RadioButtonB2
        '
        Me.RadioButtonB2.AutoSize = True
        Me.RadioButtonB2.Location = New System.Drawing.Point(95, 25)
        Me.RadioButtonB2.Name = "RadioButtonB2"
        Me.RadioButtonB2.Size = New System.Drawing.Size(52, 17)
        Me.RadioButtonB2.TabIndex = 1
        Me.RadioButtonB2.TabStop = True
        Me.RadioButtonB2.Text = "JPEG"
        Me.RadioButtonB2.UseVisualStyleBackColor = True
        '
        'RadioButtonB1
        '
        Me.RadioButtonB1.AutoSize = True
        Me.RadioButtonB1.Location = New System.Drawing.Point(25, 25)
        Me.RadioButtonB1.Name = "RadioButtonB1"
        Me.RadioButtonB1.Size = New System.Drawing.Size(48, 17)
        Me.RadioButtonB1.TabIndex = 0
        Me.RadioButtonB1.TabStop = True
        Me.RadioButtonB1.Text = "BMP"
        Me.RadioButtonB1.UseVisualStyleBackColor = True
        '
        'GroupBoxB2
        '
        Me.GroupBoxB2.Controls.Add(Me.DeskopButton2)
        Me.GroupBoxB2.Controls.Add(Me.SelectButtonB1)
        Me.GroupBoxB2.Controls.Add(Me.PathBoxB1)
        Me.GroupBoxB2.Controls.Add(Me.Label4)
        Me.GroupBoxB2.Location = New System.Drawing.Point(20, 255)
        Me.GroupBoxB2.Name = "GroupBoxB2"
        Me.GroupBoxB2.Size = New System.Drawing.Size(512, 90)
        Me.GroupBoxB2.TabIndex = 10
        Me.GroupBoxB2.TabStop = False
        Me.GroupBoxB2.Text = "Export file and folder"
        '
        'DeskopButton2
        '
        Me.DeskopButton2.Location = New System.Drawing.Point(90, 50)
        Me.DeskopButton2.Name = "DeskopButton2"
        Me.DeskopButton2.Size = New System.Drawing.Size(60, 23)
        Me.DeskopButton2.TabIndex = 17
        Me.DeskopButton2.Text = "Desktop"
        Me.DeskopButton2.UseVisualStyleBackColor = True
        '
        'SelectButtonB1
        '
        Me.SelectButtonB1.Location = New System.Drawing.Point(420, 50)
        Me.SelectButtonB1.Name = "SelectButtonB1"
        Me.SelectButtonB1.Size = New System.Drawing.Size(60, 23)
        Me.SelectButtonB1.TabIndex = 2
        Me.SelectButtonB1.Text = "Select"
        Me.SelectButtonB1.UseVisualStyleBackColor = True
        '
        'PathBoxB1
        '
        Me.PathBoxB1.Location = New System.Drawing.Point(90, 22)
        Me.PathBoxB1.Name = "PathBoxB1"
        Me.PathBoxB1.ReadOnly = True
        Me.PathBoxB1.Size = New System.Drawing.Size(390, 20)
        Me.PathBoxB1.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Folder path: "
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ShowButton1)
        Me.TabPage2.Controls.Add(Me.SystemPath1)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(552, 369)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "System"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ShowButton1
        '
        Me.ShowButton1.Location = New System.Drawing.Point(110, 45)
        Me.ShowButton1.Name = "ShowButton1"
        Me.ShowButton1.Size = New System.Drawing.Size(60, 23)
        Me.ShowButton1.TabIndex = 2
        Me.ShowButton1.Text = "Show"
        Me.ShowButton1.UseVisualStyleBackColor = True
        '
        'SystemPath1
        '
        Me.SystemPath1.Location = New System.Drawing.Point(110, 20)
        Me.SystemPath1.Name = "SystemPath1"
        Me.SystemPath1.ReadOnly = True
        Me.SystemPath1.Size = New System.Drawing.Size(410, 20)
        Me.SystemPath1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(21, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "System folder: "
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(574, 24)
        Me.MenuStrip1.TabIndex = 5
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.QuitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'QuitToolStripMenuItem
        '
        Me.QuitToolStripMenuItem.Name = "QuitToolStripMenuItem"
        Me.QuitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.QuitToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.QuitToolStripMenuItem.Text = "Exit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.ToolStripSeparator2, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.SelectAllToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Image = My.Resources.Resources.Edit_UndoHS
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.UndoToolStripMenuItem.Text = "Undo"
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
        Me.CutToolStripMenuItem.Text = "Cut"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Image = My.Resources.Resources.CopyHS
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Image = My.Resources.Resources.PasteHS
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.PasteToolStripMenuItem.Text = "Paste"
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select All"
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
        'Label19
        '
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(7, 425)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(560, 18)
        Me.Label19.TabIndex = 13
        Me.Label19.Text = "Some changes may take effect after a restart"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SizeTimer1
        '
        Me.SizeTimer1.Enabled = True
        Me.SizeTimer1.Interval = 3000
        '
        'RGBBox1
        '
        Me.RGBBox1.Location = New System.Drawing.Point(208, 55)
        Me.RGBBox1.Name = "RGBBox1"
        Me.RGBBox1.ReadOnly = True
        Me.RGBBox1.Size = New System.Drawing.Size(100, 20)
        Me.RGBBox1.TabIndex = 251
        Me.RGBBox1.TabStop = False
        Me.RGBBox1.Visible = False
        '
        'Preferences1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(574, 495)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Preferences1"
        Me.Opacity = 0R
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Preferences1"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox1b.ResumeLayout(False)
        Me.GroupBox1b.PerformLayout()
        Me.GroupBox1a.ResumeLayout(False)
        Me.GroupBox1a.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBoxB3.ResumeLayout(False)
        Me.GroupBoxB3.PerformLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxB1.ResumeLayout(False)
        Me.GroupBoxB1.PerformLayout()
        Me.GroupBoxB2.ResumeLayout(False)
        Me.GroupBoxB2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents CheckBox01 As System.Windows.Forms.CheckBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents SystemPath1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ShowButton1 As System.Windows.Forms.Button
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
    Friend WithEvents CheckBox03 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox02 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1a As System.Windows.Forms.GroupBox
    Friend WithEvents OpenButton1 As System.Windows.Forms.Button
    Friend WithEvents PathBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBoxB1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonB4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonB3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonB2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonB1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBoxB2 As System.Windows.Forms.GroupBox
    Friend WithEvents SelectButtonB1 As System.Windows.Forms.Button
    Friend WithEvents PathBoxB1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TimerO As System.Windows.Forms.Timer
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents CheckBox07 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox06 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox05 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox04 As System.Windows.Forms.CheckBox
    Friend WithEvents DesktopButton1 As System.Windows.Forms.Button
    Friend WithEvents DeskopButton2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1b As System.Windows.Forms.GroupBox
    Friend WithEvents WrapperBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxA2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxA1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxB3 As System.Windows.Forms.GroupBox
    Friend WithEvents TrackBar2 As TrackBar
    Friend WithEvents Label5 As Label
    Friend WithEvents SizeBox1 As TextBox
    Friend WithEvents ColorButton0 As Button
    Friend WithEvents ColorButton1 As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents SizeTimer1 As Timer
    Friend WithEvents RGBBox1 As TextBox
End Class
