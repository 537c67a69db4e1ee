' Places a single character, given as a hexadecimal code, as coloured text with adjustable alpha,
' either over a loaded background image or on a blank bitmap, and shows the result in Form4's
' picture box. Changes to the image, colour, position, size and alpha controls call xChange.
' xChange rebuilds the shared brush and font from the current control values, then renders through
' Watermark and Rescale when an image is loaded, or through xDraw otherwise, and disposes the
' picture it replaces. An image must be opened or dropped first, because that fills img0; export
' repeats the same rendering into a new image and saves it in the format chosen by set004. On
' close, Form3 records its open flag and bounds in Form1's text boxes and then fades out.
Imports System.IO
Imports System.Drawing.Drawing2D.InterpolationMode

Public Class Form3


    Private myFName0 As String 'filename of background image file
    Private img0 As Image 'background image
    Private xColor As Color 'color of text
    Private xSize As Integer 'size of text
    ''' <summary>
    ''' Solid brush that xChange and export rebuild on every render, with alpha taken from
    ''' OTrackBar1. The old brush is disposed before each replacement, so this form owns it.
    ''' </summary>
    Private xBrush As Brush
    ''' <summary>
    ''' Font that is rebuilt alongside xBrush at xSize points and disposed before each replacement.
    ''' </summary>
    Private xFont As Font
    ''' <summary>
    ''' The single character decoded from CodeBox1 as hex. For example, the text 41 becomes &amp;H41
    ''' = 65, which ChrW turns into A.
    ''' </summary>
    Private xText As String
    ''' <summary>
    ''' Set True at the start of each open or drop attempt. xChange and export use it to pick the
    ''' Watermark path over xDraw.
    ''' </summary>
    Public eImage As Boolean = False

    ''' <summary>
    ''' Disables Quit, marks Form3 open for Form1, and restores the text size and colour from the
    ''' saved values set016 and set017.
    ''' </summary>
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        QuitToolStripMenuItem.Enabled = False

        '*** SET SKIN

        Dim xSkin As String = ""

        If xSkin = "" Then
            Me.Text = Form1.AppTitle
        Else
            Me.Text = xSkin

        End If

        ' "1" flags Form3 as open in Form1. FormClosed writes "0" back.
        Form1.Form3Box1.Text = "1"

        '*** SET OTHER STUFF ***

        PictureBox1.AllowDrop = True

        ' "" or "0" means no saved size. A saved size outside 1 to 500, the slider range, gets the
        ' default too, as setting Value would throw.
        If set016 = "" Or set016 = "0" Or Val(set016) < STrackBar1.Minimum Or Val(set016) > STrackBar1.Maximum Then 'size of text
            SizeBox1.Text = "120"
            STrackBar1.Value = 120
        Else
            SizeBox1.Text = set016
            STrackBar1.Value = CInt(set016)
        End If

        If set017 = "" Or set017 = "0" Then 'color
            ColorButton0.BackColor = Color.Black
            ColorButton1.BackColor = Color.Black
        Else
            ' Fields 1, 2 and 3 of set017, separated by commas, become red, green and blue. For
            ' example, "255,0,0" gives pure red, and both colour buttons take it.
            Dim xC As Color = Color.FromArgb(CInt(NthField(set017, ",", 1)), CInt(NthField(set017, ",", 2)), CInt(NthField(set017, ",", 3)))
            ColorButton0.BackColor = xC
            ColorButton1.BackColor = xC
        End If


    End Sub

    ''' <summary>
    ''' Stores the open flag and bounds in Form1's boxes, reopens Form5 or closes Form4 when their
    ''' flags say so, shows Form1 and Form1g, and then fades this form out.
    ''' </summary>
    Private Sub Form3_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed


        Form1.Form3Box1.Text = "0"
        ' Left, Top, Width and Height are stored as text, so they convert back implicitly when
        ' read.
        Form1.Form3LBox1.Text = Me.Left
        Form1.Form3TBox1.Text = Me.Top
        Form1.Form3WBox1.Text = Me.Width
        Form1.Form3HBox1.Text = Me.Height

        If Form1.Form5Box1.Text = "1" Then
            Form5.Show()
        End If

        If Form1.Form4Box1.Text = "1" Then
            Form4.Close()
        End If

        Form1.Show()
        Form1g.Show()

        ' TimerO is stopped first so its fade-in ticks cannot raise the opacity during the
        ' fade-out.
        TimerO.Enabled = False
        ' ic steps 100, 90, down to 10, giving ten opacity steps from 1.0 to 0.1 at 5 ms each.
        ' Refresh repaints every step because the loop blocks the message loop.
        Dim ic As Integer = 100
        Do
            Me.Opacity = ic / 100
            Me.Refresh()
            Threading.Thread.Sleep(5)
            ic = ic - 10
        Loop While ic >= 10


    End Sub

    ''' <summary>
    ''' While set006 is "1", Form4 stays 10 px to the right of Form3's right edge and 5 px above its
    ''' top.
    ''' </summary>
    Private Sub Form3_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        If set006 = "1" Then
            Form4.Left = Me.Left + Me.Width + 10
            Form4.Top = Me.Top - 5
        End If
    End Sub

    ''' <summary>
    ''' Fade-in: each tick adds 0.25, so starting from 0 it reaches 1 in four ticks, and then the
    ''' timer stops itself.
    ''' </summary>
    Private Sub TimerO_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerO.Tick
            Me.Opacity = Me.Opacity + 0.25
            If Me.Opacity >= 1 Then TimerO.Enabled = False
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The edit commands act on whichever control has focus. Both checks run, but a control matches
    ''' at most one of them, since RichTextBox and TextBox are separate TextBoxBase subclasses.
    ''' </summary>
    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        If TypeOf (Me.ActiveControl) Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Cut()
        End If

        If TypeOf (Me.ActiveControl) Is TextBox Then
            DirectCast(Me.ActiveControl, TextBox).Cut()
        End If
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        If TypeOf (Me.ActiveControl) Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Copy()
        End If

        If TypeOf (Me.ActiveControl) Is TextBox Then
            DirectCast(Me.ActiveControl, TextBox).Copy()
        End If
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        If TypeOf (Me.ActiveControl) Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Paste()
        End If

        If TypeOf (Me.ActiveControl) Is TextBox Then
            DirectCast(Me.ActiveControl, TextBox).Paste()
        End If
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        If TypeOf (Me.ActiveControl) Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).SelectAll()
        End If


        If TypeOf (Me.ActiveControl) Is TextBox Then
            DirectCast(Me.ActiveControl, TextBox).SelectAll()
        End If
    End Sub

    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click
        If TypeOf (Me.ActiveControl) Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Undo()
        End If
        If TypeOf (Me.ActiveControl) Is TextBox Then
            DirectCast(Me.ActiveControl, TextBox).Undo()
        End If
    End Sub

    ''' <summary>
    ''' The items suffixed 1 act only on a focused RichTextBox. With any other control focused, they
    ''' do nothing.
    ''' </summary>
    Private Sub CutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem1.Click
        If TypeOf (Me.ActiveControl) Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Cut()
        End If

    End Sub

    Private Sub CopyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem1.Click
        If TypeOf (Me.ActiveControl) Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Copy()
        End If


    End Sub

    Private Sub PasteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem1.Click
        If TypeOf (Me.ActiveControl) Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Paste()
        End If


    End Sub

    Private Sub SelectAllToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem1.Click
        If TypeOf (Me.ActiveControl) Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).SelectAll()
        End If


    End Sub

    Private Sub UndoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem1.Click
        If TypeOf (Me.ActiveControl) Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Undo()
        End If
    End Sub

    ''' <summary>
    ''' Redo appears only in the RichTextBox set, because TextBox has no Redo method.
    ''' </summary>
    Private Sub RedoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem1.Click
        If TypeOf (Me.ActiveControl) Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Redo()
        End If
    End Sub

    ''' <summary>
    ''' Polls the focused control to enable or disable the edit menu items. For a TextBox, the
    ''' RichTextBox-only items keep whatever state they last had.
    ''' </summary>
    Private Sub Timer0_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer0.Tick
        If TypeOf (Me.ActiveControl) Is TextBox Then
            If CType(Me.ActiveControl, TextBox).CanUndo Then
                UndoToolStripMenuItem.Enabled = True
            Else
                UndoToolStripMenuItem.Enabled = False
            End If
            ' SelectAll depends on CanSelect, which is False for a disabled or hidden box.
            If CType(Me.ActiveControl, TextBox).CanSelect Then
                SelectAllToolStripMenuItem.Enabled = True
            Else
                SelectAllToolStripMenuItem.Enabled = False
            End If
            CopyToolStripMenuItem.Enabled = True
            CutToolStripMenuItem.Enabled = True
            PasteToolStripMenuItem.Enabled = True


        ElseIf TypeOf (Me.ActiveControl) Is RichTextBox Then
            If CType(Me.ActiveControl, RichTextBox).CanUndo Then
                UndoToolStripMenuItem.Enabled = True
                UndoToolStripMenuItem1.Enabled = True
            Else
                UndoToolStripMenuItem.Enabled = False
                UndoToolStripMenuItem1.Enabled = False
            End If
            If CType(Me.ActiveControl, RichTextBox).CanRedo Then
                RedoToolStripMenuItem1.Enabled = True
            Else
                RedoToolStripMenuItem1.Enabled = False
            End If
            If CType(Me.ActiveControl, RichTextBox).CanSelect Then
                SelectAllToolStripMenuItem1.Enabled = True
            Else
                SelectAllToolStripMenuItem1.Enabled = False
            End If

            CopyToolStripMenuItem.Enabled = True
            CutToolStripMenuItem.Enabled = True
            PasteToolStripMenuItem.Enabled = True
            ' For a RichTextBox, SelectAll on the main menu is forced on regardless of CanSelect.
            SelectAllToolStripMenuItem.Enabled = True

            CutToolStripMenuItem1.Enabled = True
            CopyToolStripMenuItem1.Enabled = True
            PasteToolStripMenuItem1.Enabled = True


        Else

            ' Any other control, or none, disables every edit item in both sets.
            UndoToolStripMenuItem.Enabled = False
            CopyToolStripMenuItem.Enabled = False
            CutToolStripMenuItem.Enabled = False
            PasteToolStripMenuItem.Enabled = False
            SelectAllToolStripMenuItem.Enabled = False


            UndoToolStripMenuItem1.Enabled = False
            RedoToolStripMenuItem1.Enabled = False
            CutToolStripMenuItem1.Enabled = False
            CopyToolStripMenuItem1.Enabled = False
            PasteToolStripMenuItem1.Enabled = False
            SelectAllToolStripMenuItem1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Only the option not currently in effect is enabled, so the two items act as a toggle for
    ''' set006.
    ''' </summary>
    Private Sub MenuItems1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItems1.Tick
        If set006 = "1" Then
            CanvasFollowToolStripMenuItem.Enabled = False
            CanvasNotFollowToolStripMenuItem.Enabled = True
        Else
            CanvasFollowToolStripMenuItem.Enabled = True
            CanvasNotFollowToolStripMenuItem.Enabled = False
        End If


        ' Export settings stays disabled while Form2Box1 holds "1", the value its click handler
        ' writes after showing Form2.
        If Form1.Form2Box1.Text = "1" Then
            ExporSettingsToolStripMenuItem.Enabled = False

        Else
            ExporSettingsToolStripMenuItem.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Both colour buttons mirror the choice, but xChange reads only ColorButton0's colour.
    ''' </summary>
    Private Sub ColorButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorButton1.Click

        Dim xnewColor As New ColorDialog()

        If xnewColor.ShowDialog() = Windows.Forms.DialogResult.OK Then

            ColorButton0.BackColor = xnewColor.Color
            ColorButton1.BackColor = xnewColor.Color
            xChange()
        End If
    End Sub

    ''' <summary>
    ''' Only sets the flag. Form4 moves on Form3's next Move event.
    ''' </summary>
    Private Sub CanvasFollowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CanvasFollowToolStripMenuItem.Click
        set006 = "1"
    End Sub

    Private Sub CanvasNotFollowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CanvasNotFollowToolStripMenuItem.Click
        set006 = "0"
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        '*** OPEN BACKGROUND IMAGE FILE


        Dim myOpenFileDialog As New OpenFileDialog()
        ' Filter patterns are separated by semicolons, and the leading spaces are part of them.
        myOpenFileDialog.Filter = "Image Files (bmp, jpg, png, tif)|*.bmp;*.jpg; *.jpeg; *.png; *.tif; *.tiff"

        Dim xDir As String
        xDir = set002
        ' Starts in set002 when that folder exists, or on the Desktop otherwise.
        If IO.Directory.Exists(xDir) = False Then
            myOpenFileDialog.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        Else
            myOpenFileDialog.InitialDirectory = xDir
        End If

        If myOpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Try
                eImage = True
                myFName0 = myOpenFileDialog.FileName
                Dim myImage As Image
                ' The file is copied into a new Bitmap and the loaded Image is disposed, so GDI+
                ' does not keep the file locked while img0 is in use.
                myImage = Image.FromFile(myFName0)

                img0 = New Bitmap(myImage)
                myImage.Dispose()


                Label0.Text = "Image dimensions: " & img0.Width & " x " & img0.Height
                ' Both size pairs start at the image size. WidthBox1 and HeightBox1 are the target
                ' size that Rescale receives.
                WidthBox0.Text = img0.Width
                HeightBox0.Text = img0.Height
                WidthBox1.Text = img0.Width
                HeightBox1.Text = img0.Height

                ' img0 is shown directly at first. xChange then replaces it with a rendered copy
                ' and never disposes img0 itself.
                Form4.PictureBox1.Image = img0
                Form4.PictureBox1.Width = img0.Width
                Form4.PictureBox1.Height = img0.Height

                ' With CheckBox1 checked, Form4 becomes 16 px wider and 34 px taller than the
                ' image.
                If CheckBox1.Checked = True Then
                    Form4.Width = img0.Width + 16
                    Form4.Height = img0.Height + 34
                End If

                xChange()

            Catch FNotFoundException As FileNotFoundException
                ' Image.FromFile reports a missing file this way. An unreadable format falls
                ' through to the last Catch.
                MsgBox(Form1.AppTitle & " cannot locate the selected file.")
                Label0.Text = ""

            Catch FLoadException As FileLoadException
                MsgBox(Form1.AppTitle & " cannot load the selected file.")
                Label0.Text = ""

            Catch everyotherexception As Exception
                MsgBox(Form1.AppTitle & " cannot read the selected file.")
                Label0.Text = ""

            End Try

        End If
    End Sub

    ''' <summary>
    ''' Only file drops get the Copy effect. Any other data leaves Effect at None, so DragDrop does
    ''' not fire.
    ''' </summary>
    Private Sub PictureBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBox1.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.Copy
    End Sub

    ''' <summary>
    ''' Starts a drag with the form object itself as the data. DragEnter here accepts only file
    ''' drops, so dropping it back on PictureBox1 is refused.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        Dim ret As DragDropEffects
        ret = DoDragDrop(Me, DragDropEffects.Copy)
    End Sub

    Private Sub PictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBox1.DragDrop
        '*** OPENS DROPPED FILE AS BACKGROUND IMAGE

        Dim MyFiles As Array

        ' Assign the files to an array.
        MyFiles = e.Data.GetData(DataFormats.FileDrop)

        ' Loop through the array.
        For i As Integer = 0 To MyFiles.Length - 1
            ' FileInfo reads the path's attributes, and a folder carries the Directory flag.
            Dim attr As FileInfo = New FileInfo(MyFiles(i))

            ' A folder anywhere in the list stops processing there. Any files before it have
            ' already been loaded.
            If (attr.Attributes And FileAttributes.Directory) = FileAttributes.Directory Then
                MsgBox("Please drag and drop an image file")

                Exit Sub
            Else
                ' Each file replaces the previous one, so with several files the last one loaded
                ' ends up in img0.
                Try
                    eImage = True
                    myFName0 = attr.FullName
                    Dim myImage As Image
                    myImage = Image.FromFile(myFName0)

                    img0 = New Bitmap(myImage)
                    myImage.Dispose()


                    Label0.Text = "Image dimensions: " & img0.Width & " x " & img0.Height
                    WidthBox0.Text = img0.Width
                    HeightBox0.Text = img0.Height
                    WidthBox1.Text = img0.Width
                    HeightBox1.Text = img0.Height

                    Form4.PictureBox1.Image = img0
                    Form4.PictureBox1.Width = img0.Width
                    Form4.PictureBox1.Height = img0.Height

                    If CheckBox1.Checked = True Then
                        Form4.Width = img0.Width + 16
                        Form4.Height = img0.Height + 34
                    End If

                    xChange()

                Catch FNotFoundException As FileNotFoundException
                    MsgBox(Form1.AppTitle & " cannot locate the selected file.")
                    Label0.Text = ""

                    ' Unlike Open, any failure ends the whole drop, so later files are not tried.
                    Exit Sub

                Catch FLoadException As FileLoadException
                    MsgBox(Form1.AppTitle & " cannot load the selected file.")
                    Label0.Text = ""

                    Exit Sub

                Catch everyotherexception As Exception
                    MsgBox(Form1.AppTitle & " cannot read the selected file.")
                    Label0.Text = ""

                    Exit Sub
                End Try


            End If
        Next

    End Sub

    ''' <summary>
    ''' Fits Source inside SizeW by SizeH while keeping its aspect ratio. The side with the larger
    ''' ratio to its limit is pinned to that limit, and the other side is scaled by the same factor.
    ''' For example, 800x600 into 400x400 gives ratios 2 and 1.5, so width wins with a factor of 0.5
    ''' and the result is 400x300. Equal ratios use both limits as given. Source is disposed before
    ''' returning.
    ''' </summary>
    Private Function Rescale(Source As Image, SizeW As Integer, SizeH As Integer, Optional Quality As System.Drawing.Drawing2D.InterpolationMode = HighQualityBicubic) As Image
        If IsNothing(Source) Then Throw New NullReferenceException("Error: Source not defined...")

        Dim FactorW As Double
        Dim FactorH As Double

        Dim ScaledWidth As Double
        Dim ScaledHeight As Double

        Dim Target As System.Drawing.Bitmap
        Dim Grafic As System.Drawing.Graphics
        Dim Area As System.Drawing.Rectangle

        If ((Source.Size.Width / SizeW) > (Source.Size.Height / SizeH)) Then
            FactorW = (SizeW / Source.Size.Width)
            ScaledHeight = Source.Size.Height * FactorW
            Area.Width = SizeW
            ' Assigning the Double to the Integer property rounds to the nearest whole number,
            ' with halves going to even.
            Area.Height = ScaledHeight
        ElseIf ((Source.Size.Width / SizeW) < (Source.Size.Height / SizeH)) Then
            FactorH = (SizeH / Source.Size.Height)
            ScaledWidth = Source.Size.Width * FactorH
            Area.Width = ScaledWidth
            Area.Height = SizeH
        Else
            Area.Width = SizeW
            Area.Height = SizeH
        End If


        ' Area keeps X and Y at 0, so the image is drawn from the top-left corner of a bitmap
        ' exactly Area's size.
        Target = New System.Drawing.Bitmap(Area.Width, Area.Height)
        Grafic = System.Drawing.Graphics.FromImage(Target)

        Grafic.InterpolationMode = Quality
        Grafic.DrawImage(Source, Area)
        ' Both callers hand in the watermarked copy from Watermark, which nothing else holds.
        Grafic.Dispose() : Source.Dispose()

        Return Target

    End Function

    ''' <summary>
    ''' Copies Source into a new Bitmap and draws wText at pixel offset (H, V) with the given font
    ''' and brush. Source itself is left untouched, so img0 can serve every redraw.
    ''' </summary>
    Private Function Watermark(ByVal Source As Image, ByVal wText As String, ByVal wFont As Font, ByVal wBrush As Brush, ByVal H As Integer, ByVal V As Integer, ByVal fSize As Integer, Optional Quality As System.Drawing.Drawing2D.InterpolationMode = HighQualityBicubic) As Image
        If IsNothing(Source) Then Throw New NullReferenceException("Error: Source not defined...")


        Dim xBitmap As Bitmap
        Dim Target As New System.Drawing.Bitmap(Source)
        Dim Grafic As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(Target)

        xBitmap = New Bitmap(Source.Width, Source.Height)

        Grafic.DrawString(wText, wFont, wBrush, H, V)
        Grafic.InterpolationMode = Quality
        Grafic.Dispose() : xBitmap.Dispose()

        Return Target

    End Function


    ''' <summary>
    ''' Draws the text on a new bitmap sized to Form4's picture box. A new 32-bit bitmap starts
    ''' fully transparent, so only the text is visible.
    ''' </summary>
    Private Function xDraw(ByVal wText As String, ByVal wFont As Font, ByVal wBrush As Brush, ByVal H As Integer, ByVal V As Integer, ByVal fSize As Integer, Optional Quality As System.Drawing.Drawing2D.InterpolationMode = HighQualityBicubic) As Image
        Dim xBitmap As Bitmap = New Bitmap(Form4.PictureBox1.Width, Form4.PictureBox1.Height)

        Using xGraphics As Graphics = Graphics.FromImage(xBitmap)
            xGraphics.DrawString(wText, xFont, wBrush, H, V)
        End Using

        Return xBitmap
    End Function

    ''' <summary>
    ''' Rebuilds Form4's preview from the current control values. Every failure inside the three Try
    ''' blocks is swallowed, which leaves the last good preview in place.
    ''' </summary>
    Public Sub xChange()

        ' When Form4 is not flagged open, it is shown and placed using the bounds stored in
        ' Form1's boxes.
        If Form1.Form4Box1.Text <> "1" Then
            Form4.Show()

            Form4.Left = Form1.Form4LBox1.Text
            Form4.Top = Form1.Form4TBox1.Text
            Form4.Width = Form1.Form4WBox1.Text
            Form4.Height = Form1.Form4HBox1.Text
        End If

        ' myFName0 starts as Nothing, which VB compares as equal to "", so the blank-bitmap path
        ' runs until a file is chosen.
        If myFName0 <> "" Then

            If eImage Then  'choose image watermaring
                Try
                    ' CodeBox1 is read as hex. For example, "263A" becomes &H263A = 9786, and ChrW
                    ' returns that UTF-16 code unit. Text that is not hex, or a value above FFFF,
                    ' throws here.
                    xText = ChrW(CInt("&H" & CodeBox1.Text))
                    xColor = ColorButton0.BackColor

                    ' A size that is not an integer falls back to 120 points, the same default
                    ' that Load and SizeTimer2 use.
                    If IsInteger(SizeBox1.Text) Then
                        xSize = CInt(SizeBox1.Text)
                    Else
                        xSize = 120
                    End If

                    ' The old brush and font are disposed before being replaced, so repeated
                    ' redraws do not pile up GDI objects.
                    If xBrush IsNot Nothing Then xBrush.Dispose()
                    If xFont IsNot Nothing Then xFont.Dispose()
                    ' OTrackBar1's value becomes the alpha, from 0 (transparent) to 255 (opaque).
                    ' Color.FromArgb throws for values outside that range.
                    xBrush = New SolidBrush(Color.FromArgb(OTrackBar1.Value, xColor))
                    xFont = New Font("Microsoft Sans Serif", xSize)

                    ' The outgoing picture is disposed only after the swap. img0 is exempt because
                    ' Open and drop place it in the box, and it remains the source for later
                    ' redraws.
                    Dim previous As Image = Form4.PictureBox1.Image
                    ' Watermark draws on a copy of img0, and Rescale fits that copy into WidthBox1
                    ' by HeightBox1 and disposes it. The box text converts to Integer implicitly.
                    Form4.PictureBox1.Image = Rescale(Watermark(img0, xText, xFont, xBrush, HScrollBar1.Value, VScrollBar1.Value, xSize, HighQualityBicubic), WidthBox1.Text, HeightBox1.Text, HighQualityBicubic)
                    If previous IsNot Nothing AndAlso previous IsNot img0 Then previous.Dispose()

                Catch ex As Exception

                End Try
            Else

                ' With eImage False, the text goes on a blank bitmap even though a file name
                ' exists.
                Try
                    xText = ChrW(CInt("&H" & CodeBox1.Text))
                    xColor = ColorButton0.BackColor
                    If IsInteger(SizeBox1.Text) Then
                        xSize = CInt(SizeBox1.Text)
                    Else
                        xSize = 120
                    End If

                    If xBrush IsNot Nothing Then xBrush.Dispose()
                    If xFont IsNot Nothing Then xFont.Dispose()
                    xBrush = New SolidBrush(Color.FromArgb(OTrackBar1.Value, xColor))
                    xFont = New Font("Microsoft Sans Serif", xSize)

                    Dim previous As Image = Form4.PictureBox1.Image
                    Form4.PictureBox1.Image = xDraw(xText, xFont, xBrush, HScrollBar1.Value, VScrollBar1.Value, xSize, HighQualityBicubic)
                    If previous IsNot Nothing AndAlso previous IsNot img0 Then previous.Dispose()
                Catch ex As Exception

                End Try
            End If

        Else

            ' No file has been chosen yet, so the text is drawn alone on a transparent bitmap
            ' sized to Form4's picture box.
            Try
                xText = ChrW(CInt("&H" & CodeBox1.Text))
                xColor = ColorButton0.BackColor
                If IsInteger(SizeBox1.Text) Then
                    xSize = CInt(SizeBox1.Text)
                Else
                    xSize = 120
                End If

                If xBrush IsNot Nothing Then xBrush.Dispose()
                If xFont IsNot Nothing Then xFont.Dispose()
                xBrush = New SolidBrush(Color.FromArgb(OTrackBar1.Value, xColor))
                xFont = New Font("Microsoft Sans Serif", xSize)

                Dim previous As Image = Form4.PictureBox1.Image
                Form4.PictureBox1.Image = xDraw(xText, xFont, xBrush, HScrollBar1.Value, VScrollBar1.Value, xSize, HighQualityBicubic)
                If previous IsNot Nothing AndAlso previous IsNot img0 Then previous.Dispose()
            Catch ex As Exception

            End Try
        End If


    End Sub

    ''' <summary>
    ''' One-shot: draws the first preview, then stops itself.
    ''' </summary>
    Private Sub InitialTimer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InitialTimer1.Tick
        xChange()
        InitialTimer1.Enabled = False
    End Sub

    ''' <summary>
    ''' XBox1 shows the horizontal offset. xChange reads the scroll bar directly, so the order of
    ''' these two lines does not affect the drawing.
    ''' </summary>
    Private Sub HScrollBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar1.ValueChanged
        xChange()
        XBox1.Text = HScrollBar1.Value
    End Sub

    ''' <summary>
    ''' Handles Scroll rather than ValueChanged, so setting VScrollBar1.Value from code does not
    ''' redraw.
    ''' </summary>
    Private Sub VScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBar1.Scroll
        xChange()
        YBox1.Text = VScrollBar1.Value
    End Sub

    Private Sub SizeBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SizeBox1.TextChanged

        Try
            ' Text that IsNumeric rejects skips the redraw. xChange still applies its own integer
            ' check.
            If IsNumeric(SizeBox1.Text) Then
                xChange()
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The value must lie within 1 to 500, the slider range; other text is left for SizeTimer2.
    ''' </summary>
    Private Sub SizeBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SizeBox1.KeyDown
        ' Return commits the size: the slider follows the box and the preview redraws.
        If e.KeyCode = Keys.Return Then
            ' AndAlso short-circuits, so CInt runs only on text that IsInteger accepts.
            If IsInteger(SizeBox1.Text) AndAlso CInt(SizeBox1.Text) >= STrackBar1.Minimum AndAlso CInt(SizeBox1.Text) <= STrackBar1.Maximum Then
                STrackBar1.Value = CInt(SizeBox1.Text)
                xChange()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The new alpha is read inside xChange, so a redraw is all that is needed here.
    ''' </summary>
    Private Sub OTrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OTrackBar1.Scroll
        xChange()
    End Sub

    Private Sub STrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STrackBar1.Scroll
        ' Setting SizeBox1.Text fires TextChanged whenever the text changes, which also calls
        ' xChange, so each scroll step can draw twice.
        SizeBox1.Text = STrackBar1.Value
        xChange()
    End Sub

    Private Sub SizeTimer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SizeTimer1.Tick
        ' Keeps the position bars' maximum equal to Form4's current width and height, so the text
        ' can be placed anywhere across the window's extent.
        HScrollBar1.Maximum = Form4.Width
        VScrollBar1.Maximum = Form4.Height
    End Sub

    ''' <summary>
    ''' Every 3000 ms the size slider is resynced from the box. Text that is not an integer from 1
    ''' to 500, the slider range, resets both to 120.
    ''' </summary>
    Private Sub SizeTimer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SizeTimer2.Tick
        If IsInteger(SizeBox1.Text) AndAlso CInt(SizeBox1.Text) >= STrackBar1.Minimum AndAlso CInt(SizeBox1.Text) <= STrackBar1.Maximum Then
            STrackBar1.Value = CInt(SizeBox1.Text)
        Else
            ' Resetting the box fires TextChanged, which redraws at 120.
            SizeBox1.Text = "120"
            STrackBar1.Value = 120
        End If
    End Sub

    ''' <summary>
    ''' Only shows or hides the position controls. The scroll values, and so the drawn position,
    ''' stay as they were.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged

        If CheckBox2.Checked = True Then

            HScrollBar1.Visible = True
            VScrollBar1.Visible = True
            Label4.Visible = True
            Label5.Visible = True
            XBox1.Visible = True
            YBox1.Visible = True


        Else

            HScrollBar1.Visible = False
            VScrollBar1.Visible = False
            Label4.Visible = False
            Label5.Visible = False
            XBox1.Visible = False
            YBox1.Visible = False


        End If

    End Sub

    Private Sub ExportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToolStripMenuItem.Click

        Dim myFileDialog As New SaveFileDialog()
        Dim myFile As String

        Dim Xt As Integer
        Xt = 0

        ' set004 picks the format: "1" is BMP, "2" JPEG, "4" TIFF, and anything else PNG. Xt
        ' carries that choice to the Save call, with 3 standing for PNG.
        If set004 = "1" Then
            myFileDialog.Filter = "Image files (*.bmp)|*.bmp|All files (*.*)|*.*"
            myFileDialog.FileName = "Untitled.bmp"
            Xt = 1
        ElseIf set004 = "2" Then
            myFileDialog.Filter = "Image files (*.jpg)|*.jpg|All files (*.*)|*.*"
            myFileDialog.FileName = "Untitled.jpg"
            Xt = 2
        ElseIf set004 = "4" Then
            myFileDialog.Filter = "Image files (*.tif)|*.tif|All files (*.*)|*.*"
            myFileDialog.FileName = "Untitled.tif"
            Xt = 4
        Else
            myFileDialog.Filter = "Image files (*.png)|*.png|All files (*.*)|*.*"
            myFileDialog.FileName = "Untitled.png"
            Xt = 3
        End If

        ' Starts the dialog in set003.
        myFileDialog.InitialDirectory = set003

        If myFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            myFile = myFileDialog.FileName

            ' The wait cursor is restored in Finally, whether the export succeeds or fails.
            Me.Cursor = Cursors.WaitCursor

            Dim ximg As Image = Nothing

            Try

                ' Renders a new image the same way xChange does, rather than saving Form4's
                ' preview.
                If eImage Then
                    xText = ChrW(CInt("&H" & CodeBox1.Text))
                    xColor = ColorButton0.BackColor

                    If IsInteger(SizeBox1.Text) Then
                        xSize = CInt(SizeBox1.Text)
                    Else
                        xSize = 120
                    End If

                    If xBrush IsNot Nothing Then xBrush.Dispose()
                    If xFont IsNot Nothing Then xFont.Dispose()
                    xBrush = New SolidBrush(Color.FromArgb(OTrackBar1.Value, xColor))
                    xFont = New Font("Microsoft Sans Serif", xSize)

                    ' Rescale disposes the intermediate copy that Watermark returns, so ximg is
                    ' the only image left from this step.
                    ximg = Rescale(Watermark(img0, xText, xFont, xBrush, HScrollBar1.Value, VScrollBar1.Value, xSize, HighQualityBicubic), WidthBox1.Text, HeightBox1.Text, HighQualityBicubic)
                Else
                    xText = ChrW(CInt("&H" & CodeBox1.Text))
                    xColor = ColorButton0.BackColor

                    If IsInteger(SizeBox1.Text) Then
                        xSize = CInt(SizeBox1.Text)
                    Else
                        xSize = 120
                    End If

                    If xBrush IsNot Nothing Then xBrush.Dispose()
                    If xFont IsNot Nothing Then xFont.Dispose()
                    xBrush = New SolidBrush(Color.FromArgb(OTrackBar1.Value, xColor))
                    xFont = New Font("Microsoft Sans Serif", xSize)

                    ' Without an image, the result is sized to Form4's picture box, just like the
                    ' preview.
                    ximg = xDraw(xText, xFont, xBrush, HScrollBar1.Value, VScrollBar1.Value, xSize, HighQualityBicubic)

                End If

                ' Save runs inside the Try, so an error while writing the file is reported too.
                If ximg IsNot Nothing Then
                    ' The format follows set004 even if the user typed another extension, since
                    ' All files is also offered.
                    If Xt = 1 Then
                        ximg.Save(myFile, System.Drawing.Imaging.ImageFormat.Bmp)
                    ElseIf Xt = 2 Then
                        ximg.Save(myFile, System.Drawing.Imaging.ImageFormat.Jpeg)
                    ElseIf Xt = 3 Then
                        ximg.Save(myFile, System.Drawing.Imaging.ImageFormat.Png)
                    ElseIf Xt = 4 Then
                        ximg.Save(myFile, System.Drawing.Imaging.ImageFormat.Tiff)
                    End If
                End If

                ' Shown only once the file is written. ExportTimer1 hides the label after 5000 ms.
                Label6.Visible = True
                ExportTimer1.Enabled = True

            Catch ex As Exception
                ' Any failure, from decoding the code through writing the file, ends up here, and
                ' Label6 stays hidden.
                MsgBox("An error has occured.")

            Finally
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Hides the saved notice and disables itself, making each export's notice one-shot.
    ''' </summary>
    Private Sub ExportTimer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportTimer1.Tick
        Label6.Visible = False
        ExportTimer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Shows Form2. When it is not already flagged open, it is placed at the stored coordinates, or
    ''' at Form3's position when none are stored.
    ''' </summary>
    Private Sub ExporSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExporSettingsToolStripMenuItem.Click
        Form2.Show()

        If Form1.Form2Box1.Text <> "1" Then


            ' A blank value in either coordinate box counts as no stored position.
            If Form1.Form2LBox1.Text = "" Or Form1.Form2TBox1.Text = "" Then
                Form2.Left = Me.Left
                Form2.Top = Me.Top
            Else
                ' The stored text converts to Integer implicitly.
                Form2.Left = Form1.Form2LBox1.Text
                Form2.Top = Form1.Form2TBox1.Text
            End If

        End If
        ' Marks Form2 as open, which MenuItems1 reads to disable this menu item.
        Form1.Form2Box1.Text = "1"
    End Sub

End Class
