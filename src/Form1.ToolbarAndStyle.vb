' Arranges an eight-button image toolbar with captions over a picture box. It keeps menu items and
' toolbar buttons enabled or disabled on a timer tick. It opens a preferences window and a symbols
' window, either at saved coordinates or at computed default positions. It restyles all text in
' OutBoxR1 from four style checkboxes, a size box and a chosen color. Windows share state through
' text boxes that hold "1"/"0" flags or coordinates, and through SettingsReader values; the tick
' handler reads those flags, and the click handlers set them. Two helpers build a reflected copy
' of an image and an aspect-preserving rescale.
Imports System.IO
Imports System.Drawing.Drawing2D
Imports System.Xml


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each button and caption is reparented to PictureBoxT so that Color.Transparent shows
    ''' PictureBoxT's image instead of the form, and each Location is then relative to PictureBoxT.
    ''' Buttons 2 to 8 step 60 px from x=120, and each caption at y=43 sits 8 px left of its button
    ''' (120 vs 112). The first pair breaks the pattern: button at 20, caption at 0.
    ''' </summary>
    Public Sub ControlsOver()
        ToolButton1.Parent = PictureBoxT
        ToolButton1.BackColor = Color.Transparent
        ToolButton1.Location = New Point(20, 7)
        ToolButton2.Parent = PictureBoxT
        ToolButton2.BackColor = Color.Transparent
        ToolButton2.Location = New Point(120, 7)
        ToolButton3.Parent = PictureBoxT
        ToolButton3.BackColor = Color.Transparent
        ToolButton3.Location = New Point(180, 7)
        ToolButton4.Parent = PictureBoxT
        ToolButton4.BackColor = Color.Transparent
        ToolButton4.Location = New Point(240, 7)
        ToolButton5.Parent = PictureBoxT
        ToolButton5.BackColor = Color.Transparent
        ToolButton5.Location = New Point(300, 7)
        ToolButton6.Parent = PictureBoxT
        ToolButton6.BackColor = Color.Transparent
        ToolButton6.Location = New Point(360, 7)
        ToolButton7.Parent = PictureBoxT
        ToolButton7.BackColor = Color.Transparent
        ToolButton7.Location = New Point(420, 7)
        ToolButton8.Parent = PictureBoxT
        ToolButton8.BackColor = Color.Transparent
        ToolButton8.Location = New Point(480, 7)
        Label31.Parent = PictureBoxT
        Label31.BackColor = Color.Transparent
        Label31.Location = New Point(0, 43)
        Label32.Parent = PictureBoxT
        Label32.BackColor = Color.Transparent
        Label32.Location = New Point(112, 43)
        Label33.Parent = PictureBoxT
        Label33.BackColor = Color.Transparent
        Label33.Location = New Point(172, 43)
        Label34.Parent = PictureBoxT
        Label34.BackColor = Color.Transparent
        Label34.Location = New Point(232, 43)
        Label35.Parent = PictureBoxT
        Label35.BackColor = Color.Transparent
        Label35.Location = New Point(292, 43)
        Label36.Parent = PictureBoxT
        Label36.BackColor = Color.Transparent
        Label36.Location = New Point(352, 43)
        Label37.Parent = PictureBoxT
        Label37.BackColor = Color.Transparent
        Label37.Location = New Point(412, 43)
        Label38.Parent = PictureBoxT
        Label38.BackColor = Color.Transparent
        Label38.Location = New Point(472, 43)
    End Sub

    ''' <summary>
    ''' Enabled states are recomputed from scratch on every tick, so the menus follow whatever the
    ''' flag boxes and settings hold at that moment rather than being set once at click time.
    ''' </summary>
    Private Sub MenuItems1_Tick(sender As System.Object, e As System.EventArgs) Handles MenuItems1.Tick

        ' Form5Box1 becomes "1" after the symbols window is first placed (see
        ' ShowSymbolsToolStripMenuItem_Click), which greys out this menu item from the next tick
        ' on.
        If Form5Box1.Text = "1" Then
            ShowSymbolsToolStripMenuItem.Enabled = False
        Else
            ShowSymbolsToolStripMenuItem.Enabled = True
        End If

        ' Exactly one of the follow/not-follow pair is clickable. Any set015 value other than "1",
        ' including empty, is treated as not following.
        If SettingsReader.set015 = "1" Then
            SymbolsFollowToolStripMenuItem.Enabled = False
            SymbolsNotFollowToolStripMenuItem.Enabled = True
        Else
            SymbolsFollowToolStripMenuItem.Enabled = True
            SymbolsNotFollowToolStripMenuItem.Enabled = False
        End If

        ' Shift items are usable only when at least one of the seven flag boxes reads "1". In that
        ' case ShiftBox1 "1" leaves only Left enabled, "0" leaves only Right enabled, and any
        ' other text, such as empty, disables both.
        If Form1aBox1.Text = "1" Or Form1bBox1.Text = "1" Or Form1cBox1.Text = "1" Or Form1dBox1.Text = "1" Or Form1eBox1.Text = "1" Or Form1fBox1.Text = "1" Or Form1gBox1.Text = "1" Then
            If ShiftBox1.Text = "1" Then
                ShiftRightToolStripMenuItem.Enabled = False
                ShiftLeftToolStripMenuItem.Enabled = True
            ElseIf ShiftBox1.Text = "0" Then
                ShiftRightToolStripMenuItem.Enabled = True
                ShiftLeftToolStripMenuItem.Enabled = False
            Else
                ShiftRightToolStripMenuItem.Enabled = False
                ShiftLeftToolStripMenuItem.Enabled = False
            End If
        Else
            ShiftRightToolStripMenuItem.Enabled = False
            ShiftLeftToolStripMenuItem.Enabled = False
        End If

        ' While ToolOn is True, all eight toolbar buttons are disabled together.
        If ToolOn = True Then
            ToolButton1.Enabled = False
            ToolButton2.Enabled = False
            ToolButton3.Enabled = False
            ToolButton4.Enabled = False
            ToolButton5.Enabled = False
            ToolButton6.Enabled = False
            ToolButton7.Enabled = False
            ToolButton8.Enabled = False
        Else
            ToolButton1.Enabled = True
            ToolButton2.Enabled = True
            ToolButton3.Enabled = True
            ToolButton4.Enabled = True
            ToolButton5.Enabled = True
            ToolButton6.Enabled = True
            ToolButton7.Enabled = True
            ToolButton8.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Each MouseDown/MouseUp pair below swaps a button between its pressed (_1 or 2) and released
    ''' (_0 or 1) image. This gives press feedback without changing what Click does.
    ''' </summary>
    Private Sub ToolButton1_MouseDown(sender As Object, e As MouseEventArgs) Handles ToolButton1.MouseDown
        ToolButton1.BackgroundImage = My.Resources.ToolPrefs2

    End Sub

    Private Sub ToolButton1_MouseUp(sender As Object, e As MouseEventArgs) Handles ToolButton1.MouseUp
        ToolButton1.BackgroundImage = My.Resources.ToolPrefs1

    End Sub

    Private Sub ToolButton2_MouseDown(sender As Object, e As MouseEventArgs) Handles ToolButton2.MouseDown
        ToolButton2.BackgroundImage = My.Resources.ToolAsc_1

    End Sub

    Private Sub ToolButton2_MouseUp(sender As Object, e As MouseEventArgs) Handles ToolButton2.MouseUp
        ToolButton2.BackgroundImage = My.Resources.ToolAsc_0

    End Sub

    Private Sub ToolButton3_MouseDown(sender As Object, e As MouseEventArgs) Handles ToolButton3.MouseDown
        ToolButton3.BackgroundImage = My.Resources.ToolChr_1

    End Sub

    Private Sub ToolButton3_MouseUp(sender As Object, e As MouseEventArgs) Handles ToolButton3.MouseUp
        ToolButton3.BackgroundImage = My.Resources.ToolChr_0

    End Sub

    Private Sub ToolButton4_MouseDown(sender As Object, e As MouseEventArgs) Handles ToolButton4.MouseDown
        ToolButton4.BackgroundImage = My.Resources.ToolHTML_1

    End Sub

    Private Sub ToolButton4_MouseUp(sender As Object, e As MouseEventArgs) Handles ToolButton4.MouseUp
        ToolButton4.BackgroundImage = My.Resources.ToolHTML_0

    End Sub

    Private Sub ToolButton5_MouseDown(sender As Object, e As MouseEventArgs) Handles ToolButton5.MouseDown
        ToolButton5.BackgroundImage = My.Resources.ToolKeyA_1

    End Sub

    Private Sub ToolButton5_MouseUp(sender As Object, e As MouseEventArgs) Handles ToolButton5.MouseUp
        ToolButton5.BackgroundImage = My.Resources.ToolKeyA_0

    End Sub

    Private Sub ToolButton6_MouseDown(sender As Object, e As MouseEventArgs) Handles ToolButton6.MouseDown
        ToolButton6.BackgroundImage = My.Resources.ToolKeyW_1

    End Sub

    Private Sub ToolButton6_MouseUp(sender As Object, e As MouseEventArgs) Handles ToolButton6.MouseUp
        ToolButton6.BackgroundImage = My.Resources.ToolKeyW_0

    End Sub

    Private Sub ToolButton7_MouseDown(sender As Object, e As MouseEventArgs) Handles ToolButton7.MouseDown
        ToolButton7.BackgroundImage = My.Resources.ToolSym1_1

    End Sub

    Private Sub ToolButton7_MouseUp(sender As Object, e As MouseEventArgs) Handles ToolButton7.MouseUp
        ToolButton7.BackgroundImage = My.Resources.ToolSym1_0

    End Sub

    Private Sub ToolButton8_MouseDown(sender As Object, e As MouseEventArgs) Handles ToolButton8.MouseDown
        ToolButton8.BackgroundImage = My.Resources.ToolSym2_1

    End Sub

    Private Sub ToolButton8_MouseUp(sender As Object, e As MouseEventArgs) Handles ToolButton8.MouseUp
        ToolButton8.BackgroundImage = My.Resources.ToolSym2_0

    End Sub


    ''' <summary>
    ''' The settings file must load before the preferences window opens. If Load throws, neither
    ''' Me.Enabled nor Preferences1 is touched, and only the message box appears.
    ''' </summary>
    Private Sub ToolButton1_Click(sender As System.Object, e As System.EventArgs) Handles ToolButton1.Click


        Dim doc As New XmlDocument

        Try

            doc.Load(settingsxml0)

            ' The main form is disabled before Show, so it cannot take input while Preferences1 is
            ' open.
            Me.Enabled = False
            Preferences1.Show()

            ' If either saved coordinate is empty, the window is top-aligned and centered
            ' horizontally. Example: Me.Left 100, Me.Width 800, Preferences1.Width 400 gives 100 +
            ' 200 = 300. Both branches give the same value as Left + (W − P)/2; the second just
            ' keeps the subtracted term positive when Preferences1 is wider.
            If FormPLBox1.Text = "" Or FormPTBox1.Text = "" Then
                Preferences1.Top = Me.Top
                If Me.Width >= Preferences1.Width Then
                    Preferences1.Left = Me.Left + ((Me.Width - Preferences1.Width) / 2)
                Else
                    Preferences1.Left = Me.Left - ((Preferences1.Width - Me.Width) / 2)
                End If
            Else
                ' The saved text converts implicitly to Integer. Non-numeric text throws and lands
                ' in the general Catch, which shows the same message.
                Preferences1.Left = FormPLBox1.Text
                Preferences1.Top = FormPTBox1.Text
            End If

            ' FormPBox1 "1" records that the preferences window has been opened.
            FormPBox1.Text = "1"

        Catch ex As FileNotFoundException

            MsgBox("An error has occurred reading application's file")

        Catch ex As Exception

            MsgBox("An error has occurred reading application's file")

        Finally

        End Try

    End Sub


    ''' <summary>
    ''' Returns an image Source.Height + xHeight tall. The original is drawn at the top, and a
    ''' vertically flipped copy fills the xHeight band below at xOpacity percent alpha. The caller
    ''' owns the returned bitmap. A Nothing Source throws NullReferenceException before any
    ''' allocation.
    ''' </summary>
    Private Function Reflection(ByVal Source As Image,
                            ByVal xHeight As Integer,
                            ByVal xOpacity As Integer,
                            Optional ByVal Quality As InterpolationMode = InterpolationMode.HighQualityBicubic) As Image

        If (IsNothing(Source) = True) Then
            Throw New NullReferenceException("Error: Source not defined...")
        End If

        Dim ResultImage As Bitmap
        Dim InnerImage As Bitmap
        Dim Inverted As Bitmap
        Dim ColorMatrix As System.Drawing.Imaging.ColorMatrix
        Dim DestRect, RefRect As Rectangle
        Dim xGraph As Graphics
        Dim xAttributes As System.Drawing.Imaging.ImageAttributes

        DestRect.Width = Source.Width
        DestRect.Height = Source.Height + xHeight

        ResultImage = New Bitmap(DestRect.Width, Source.Height + xHeight)
        InnerImage = New Bitmap(Source.Width, Source.Height)
        Inverted = New Bitmap(Source)

        ' Flipping on Y puts the source's bottom row first, so the reflection meets the original
        ' at the seam, as a mirror would.
        Inverted.RotateFlip(RotateFlipType.RotateNoneFlipY)
        DestRect = New Rectangle(0,
                                 0,
                                 Source.Width,
                                 Source.Height)

        RefRect = New Rectangle(0,
                                0,
                                Source.Width,
                                Source.Height)

        xGraph = Graphics.FromImage(ResultImage)

        Dim RefRectForImage As Rectangle = New Rectangle(0, Source.Height, Source.Width, xHeight)

        xGraph.InterpolationMode = Quality
        xGraph.DrawImage(Source, DestRect)
        ColorMatrix = New System.Drawing.Imaging.ColorMatrix
        ' RGB pass through unchanged, and Matrix33 scales each pixel's alpha. Example: xOpacity 40
        ' gives 0.4, so an opaque pixel is drawn at 40% alpha. Values over 100 scale alpha above
        ' the source.
        ColorMatrix.Matrix00 = 1
        ColorMatrix.Matrix11 = 1
        ColorMatrix.Matrix22 = 1
        ColorMatrix.Matrix33 = CSng((xOpacity * 0.01))
        ColorMatrix.Matrix44 = 1
        xAttributes = New System.Drawing.Imaging.ImageAttributes
        xAttributes.SetColorMatrix(ColorMatrix)
        ' The whole flipped source (Source.Width × Source.Height) is squeezed into the band rather
        ' than cropped. Example: a 100 px tall source with xHeight 30 yields a 30 px reflection
        ' compressed vertically.
        xGraph.DrawImage(Inverted,
                         New Rectangle(0, Source.Height, Source.Width, xHeight), 0, 0,
                         Source.Width, Source.Height,
                         GraphicsUnit.Pixel,
                         xAttributes)
        ' Only the temporaries are disposed; ResultImage is returned to the caller.
        xGraph.Dispose() : xAttributes.Dispose() : Inverted.Dispose() : InnerImage.Dispose()

        Return ResultImage

    End Function

    ''' <summary>
    ''' Fits Source inside a SizeW × SizeH box while keeping its aspect ratio, by comparing the
    ''' per-axis shrink factors and scaling by the larger one. Smaller sources are enlarged the same
    ''' way. A Nothing Source throws NullReferenceException.
    ''' </summary>
    Private Function Rescale(ByVal Source As Image,
                         ByVal SizeW As Integer,
                         ByVal SizeH As Integer,
                         Optional ByVal Quality As InterpolationMode = InterpolationMode.HighQualityBicubic) As Image
        If (IsNothing(Source) = True) Then
            Throw New NullReferenceException("Error: Source not defined...")
        End If
        Dim ResultImage As Bitmap
        Dim xGraph As Graphics
        Dim Dest As Rectangle

        ' Example: a 400×200 source into 100×100 gives factors 4 vs 2, so width is the binding
        ' side. Rapporto 0.25 gives 100×50. A 200×400 source takes the next branch and becomes
        ' 50×100.
        If ((Source.Size.Width / SizeW) > (Source.Size.Height / SizeH)) Then
            Dim Rapporto As Double = SizeW / Source.Size.Width
            Dim tHeight As Double = Source.Size.Height * Rapporto

            Dest.Width = SizeW
            Dest.Height = CInt(tHeight)

        ElseIf ((Source.Size.Width / SizeW) < (Source.Size.Height / SizeH)) Then
            Dim Rapporto As Double = SizeH / Source.Size.Height
            Dim tWidth As Double = Source.Size.Width * Rapporto

            Dest.Width = CInt(tWidth)
            Dest.Height = SizeH
        Else

            ' Equal factors mean the aspect ratios already match, so the box size is used
            ' directly. For example, 50×50 into 100×100 becomes 100×100.
            Dest.Width = SizeW
            Dest.Height = SizeH
        End If
        ' Dest keeps X=0 and Y=0, so DrawImage fills the new bitmap exactly.
        ResultImage = New System.Drawing.Bitmap(Dest.Width, Dest.Height)
        xGraph = System.Drawing.Graphics.FromImage(ResultImage)
        xGraph.InterpolationMode = Quality
        xGraph.DrawImage(Source, Dest)
        xGraph.Dispose()
        Return ResultImage
    End Function


    ''' <summary>
    ''' Applies the checkbox styles, size and chosen color to all text in OutBoxR1. An empty size is
    ''' replaced with "14", which raises TSizeBox1's TextChanged. That nested call runs xChange with
    ''' "14" before this call continues, so the styling is applied twice.
    ''' </summary>
    Sub xChange()

        If TSizeBox1.Text = "" Then
            TSizeBox1.Text = "14"
        End If

        Dim xFont As Font
        Dim xDraw As Brush

        ' The sixteen branches enumerate every on/off combination of the Bold, Italic, Underline
        ' and Strikeout boxes, OR-ing the matching FontStyle flags. CInt throws on non-numeric
        ' size text. The Font constructor throws on a size of zero or below. The callers catch
        ' both cases. CInt rounds halves to even, so "12.5" becomes 12.
        If CheckBoxB1.Checked = True And CheckBoxI1.Checked = True And CheckBoxU1.Checked = True And CheckBoxS1.Checked = True Then
            xFont = New Font(FontX, CInt(TSizeBox1.Text), FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline Or FontStyle.Strikeout)
        ElseIf CheckBoxB1.Checked = True And CheckBoxI1.Checked = True And CheckBoxU1.Checked = True And CheckBoxS1.Checked = False Then
            xFont = New Font(FontX, CInt(TSizeBox1.Text), FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)
        ElseIf CheckBoxB1.Checked = True And CheckBoxI1.Checked = True And CheckBoxU1.Checked = False And CheckBoxS1.Checked = True Then
            xFont = New Font(FontX, CInt(TSizeBox1.Text), FontStyle.Bold Or FontStyle.Italic Or FontStyle.Strikeout)
        ElseIf CheckBoxB1.Checked = True And CheckBoxI1.Checked = True And CheckBoxU1.Checked = False And CheckBoxS1.Checked = False Then
            xFont = New Font(FontX, CInt(TSizeBox1.Text), FontStyle.Bold Or FontStyle.Italic)
        ElseIf CheckBoxB1.Checked = True And CheckBoxI1.Checked = False And CheckBoxU1.Checked = True And CheckBoxS1.Checked = True Then
            xFont = New Font(FontX, CInt(TSizeBox1.Text), FontStyle.Bold Or FontStyle.Underline Or FontStyle.Strikeout)
        ElseIf CheckBoxB1.Checked = True And CheckBoxI1.Checked = False And CheckBoxU1.Checked = True And CheckBoxS1.Checked = False Then
            xFont = New Font(FontX, CInt(TSizeBox1.Text), FontStyle.Bold Or FontStyle.Underline)
        ElseIf CheckBoxB1.Checked = True And CheckBoxI1.Checked = False And CheckBoxU1.Checked = False And CheckBoxS1.Checked = True Then
            xFont = New Font(FontX, CInt(TSizeBox1.Text), FontStyle.Bold Or FontStyle.Strikeout)
        ElseIf CheckBoxB1.Checked = True And CheckBoxI1.Checked = False And CheckBoxU1.Checked = False And CheckBoxS1.Checked = False Then
            xFont = New Font(FontX, CInt(TSizeBox1.Text), FontStyle.Bold)
        ElseIf CheckBoxB1.Checked = False And CheckBoxI1.Checked = True And CheckBoxU1.Checked = True And CheckBoxS1.Checked = True Then
            xFont = New Font(FontX, CInt(TSizeBox1.Text), FontStyle.Italic Or FontStyle.Underline Or FontStyle.Strikeout)
        ElseIf CheckBoxB1.Checked = False And CheckBoxI1.Checked = True And CheckBoxU1.Checked = True And CheckBoxS1.Checked = False Then
            xFont = New Font(FontX, CInt(TSizeBox1.Text), FontStyle.Italic Or FontStyle.Underline)
        ElseIf CheckBoxB1.Checked = False And CheckBoxI1.Checked = True And CheckBoxU1.Checked = False And CheckBoxS1.Checked = True Then
            xFont = New Font(FontX, CInt(TSizeBox1.Text), FontStyle.Italic Or FontStyle.Strikeout)
        ElseIf CheckBoxB1.Checked = False And CheckBoxI1.Checked = True And CheckBoxU1.Checked = False And CheckBoxS1.Checked = False Then
            xFont = New Font(FontX, CInt(TSizeBox1.Text), FontStyle.Italic)
        ElseIf CheckBoxB1.Checked = False And CheckBoxI1.Checked = False And CheckBoxU1.Checked = True And CheckBoxS1.Checked = True Then
            xFont = New Font(FontX, CInt(TSizeBox1.Text), FontStyle.Underline Or FontStyle.Strikeout)
        ElseIf CheckBoxB1.Checked = False And CheckBoxI1.Checked = False And CheckBoxU1.Checked = True And CheckBoxS1.Checked = False Then
            xFont = New Font(FontX, CInt(TSizeBox1.Text), FontStyle.Underline)
        ElseIf CheckBoxB1.Checked = False And CheckBoxI1.Checked = False And CheckBoxU1.Checked = False And CheckBoxS1.Checked = True Then
            xFont = New Font(FontX, CInt(TSizeBox1.Text), FontStyle.Strikeout)
        ElseIf CheckBoxB1.Checked = False And CheckBoxI1.Checked = False And CheckBoxU1.Checked = False And CheckBoxS1.Checked = False Then
            xFont = New Font(FontX, CInt(TSizeBox1.Text), FontStyle.Regular)
        Else
            xFont = New Font(FontX, CInt(TSizeBox1.Text), FontStyle.Regular)
        End If

        xDraw = New SolidBrush(Color.FromArgb(100, ColorButton1.BackColor))

        OutBoxR1.Text = OutBoxR1.Text
        ' SelectAll before setting SelectionFont and SelectionColor applies the style to the
        ' entire content, not only to the caret position or later typing.
        OutBoxR1.SelectAll()
        OutBoxR1.SelectionFont = xFont
        OutBoxR1.SelectionColor = ColorButton1.BackColor

    End Sub

    ''' <summary>
    ''' This handler and the four checkbox handlers below all route through xChange. Any failure,
    ''' such as "abc" or "0" as the size, clears OutBoxR1 instead of raising. The bad size text
    ''' stays in TSizeBox1.
    ''' </summary>
    Private Sub TSizeBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TSizeBox1.TextChanged

        Try
            xChange()

        Catch ex As Exception

            OutBoxR1.Text = ""

        End Try

    End Sub

    Private Sub CheckBoxB1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxB1.CheckedChanged

        Try
            xChange()

        Catch ex As Exception

            OutBoxR1.Text = ""

        End Try

    End Sub

    Private Sub CheckBoxI1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxI1.CheckedChanged

        Try
            xChange()

        Catch ex As Exception

            OutBoxR1.Text = ""

        End Try

    End Sub

    Private Sub CheckBoxU1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxU1.CheckedChanged

        Try
            xChange()

        Catch ex As Exception

            OutBoxR1.Text = ""

        End Try

    End Sub

    Private Sub CheckBoxS1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxS1.CheckedChanged

        Try
            xChange()

        Catch ex As Exception

            OutBoxR1.Text = ""

        End Try

    End Sub

    ''' <summary>
    ''' ColorButton0 holds the last chosen color. Both mouse handlers restore it and the same
    ''' background image, so pressing the button does not alter its swatch.
    ''' </summary>
    Private Sub ColorButton1_MouseDown(sender As Object, e As MouseEventArgs) Handles ColorButton1.MouseDown

        ColorButton1.BackColor = ColorButton0.BackColor
        ColorButton1.BackgroundImage = My.Resources.Button5023

    End Sub

    Private Sub ColorButton1_MouseUp(sender As Object, e As MouseEventArgs) Handles ColorButton1.MouseUp

        ColorButton1.BackColor = ColorButton0.BackColor
        ColorButton1.BackgroundImage = My.Resources.Button5023

    End Sub

    ''' <summary>
    ''' On OK, the color is stored in ColorButton0 so the mouse handlers keep showing it, and then
    ''' the text is restyled. Cancel leaves everything unchanged. The dialog is disposed on both
    ''' paths.
    ''' </summary>
    Private Sub ColorButton1_Click(sender As System.Object, e As System.EventArgs) Handles ColorButton1.Click

        Dim xColor As New ColorDialog

        If xColor.ShowDialog() = DialogResult.OK Then
            ColorButton0.BackColor = xColor.Color
            ColorButton1.BackColor = xColor.Color
            Try
                xChange()

            Catch ex As Exception

                OutBoxR1.Text = ""

            End Try
        End If
        xColor.Dispose()

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' Copying the chosen size into TSizeBox1 triggers its TextChanged, which restyles the
        ' text. Picking a size in the combo therefore takes effect through that handler.
        TSizeBox1.Text = ComboBox1.Text

    End Sub

    ''' <summary>
    ''' Resets the text to 14 pt regular black. The checkboxes, TSizeBox1 and the color buttons are
    ''' left as they are, so the next xChange reapplies their settings.
    ''' </summary>
    Private Sub DefaultButton1_Click(sender As System.Object, e As System.EventArgs) Handles DefaultButton1.Click

        Dim xFont As Font
        xFont = New Font(FontX, 14.0F, FontStyle.Regular)
        OutBoxR1.Text = OutBoxR1.Text
        OutBoxR1.SelectAll()
        OutBoxR1.SelectionFont = xFont
        OutBoxR1.SelectionColor = Color.Black

    End Sub

    Private Sub ClearButton1_Click(sender As System.Object, e As System.EventArgs) Handles ClearButton1.Click

        OutBoxR1.Text = ""

    End Sub

    ''' <summary>
    ''' The symbols window is shown on every click, but it is positioned and sized only while
    ''' Form5Box1 is not "1". The default places it left of the main form with a 10 px gap. Example:
    ''' Me.Left 500 and Form5.Width 300 give Left 190.
    ''' </summary>
    Private Sub ShowSymbolsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ShowSymbolsToolStripMenuItem.Click

        Form5.Show()
        If Form5Box1.Text <> "1" Then
            If Form5LBox1.Text = "" Or Form5TBox1.Text = "" Then
                Form5.Left = Me.Left - Form5.Width - 10
                Form5.Top = Me.Top
            Else
                Form5.Left = Form5LBox1.Text
                Form5.Top = Form5TBox1.Text
            End If
            ' A saved size is applied only when both width and height are present. Otherwise Form5
            ' keeps its current size.
            If Form5WBox1.Text <> "" And Form5HBox1.Text <> "" Then
                Form5.Width = Form5WBox1.Text
                Form5.Height = Form5HBox1.Text
            End If
            ' Setting the flag after placement means later clicks keep the user's position. The
            ' tick handler also disables this menu item once the flag is "1".
            Form5Box1.Text = "1"
        End If

        ' Form5IBox1 maps to ComboBox5's index, with empty treated as 0. Any other text leaves the
        ' current selection untouched.
        If Form5IBox1.Text = "" Or Form5IBox1.Text = "0" Then
            Form5.ComboBox5.SelectedIndex = 0
        ElseIf Form5IBox1.Text = "1" Then
            Form5.ComboBox5.SelectedIndex = 1
        ElseIf Form5IBox1.Text = "2" Then
            Form5.ComboBox5.SelectedIndex = 2
        End If

        ' An empty or "0" set013 falls back to "Chr". Any other value is copied into WrapperBox1
        ' as is.
        If SettingsReader.set013 = "" Or SettingsReader.set013 = "0" Then
            Form5.WrapperBox1.Text = "Chr"
        Else
            Form5.WrapperBox1.Text = SettingsReader.set013
        End If

        ' Only "1" changes CheckBox1. Other values leave it as it was rather than unchecking it.
        If SettingsReader.set014 = "1" Then
            Form5.CheckBox1.Checked = True
        End If

        ' Runs last, after the combo index, wrapper text and checkbox have been set.
        Form5RefreshLV5()

    End Sub

    ''' <summary>
    ''' set015 is read by the tick handler, so the follow/not-follow menu pair swaps its enabled
    ''' state within one tick.
    ''' </summary>
    Private Sub SymbolsFollowToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SymbolsFollowToolStripMenuItem.Click

        SettingsReader.set015 = "1"

    End Sub

    Private Sub SymbolsNotFollowToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SymbolsNotFollowToolStripMenuItem.Click

        SettingsReader.set015 = "0"

    End Sub


End Class
