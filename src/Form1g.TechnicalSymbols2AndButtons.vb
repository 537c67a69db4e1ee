' Fills the list view ListViewG1 with one row per technical symbol from U+2380 through U+23E8,
' each row holding the glyph, its four-digit hex code and its name, and turns the selected glyph
' into a preview picture. xChange reads the selected row's glyph, has FView draw it onto a fresh
' bitmap, and swaps that bitmap into PictureBox1. The button handlers show hover hints in Label0,
' append the selected glyph to the main window's OutBoxR1, or pass the hex code to Form3 and Form4
' for editing as an image. Every reader depends on the same column layout set up by xTechSymbols2:
' column 0 is the glyph, column 1 the hex code, column 2 the name.
Imports System.Drawing.Drawing2D

Partial Public Class Form1g
    Inherits System.Windows.Forms.Form

#Region "InsertSamples"
#Region "xTechSymbols"

    ''' <summary>
    ''' Appends 105 rows, techItem0 to techItem104, in rising code-point order: 0x23E8 - 0x2380 =
    ''' 0x68 = 104, so the range has no gaps. Nothing clears the list first, so a second call adds
    ''' every row again.
    ''' </summary>
    Public Sub xTechSymbols2()

        ' The item's own text becomes column 0. Each SubItems.Add then appends the next column, so
        ' the order of the two Add calls fixes the hex code in column 1 and the name in column 2.
        ' Every later block follows the same three-step pattern.
        Dim techItem0 As New ListViewItem("⎀")
        ListViewG1.Items.Add(techItem0)
        techItem0.SubItems.Add("2380")
        techItem0.SubItems.Add("INSERTION SYMBOL")

        Dim techItem1 As New ListViewItem("⎁")
        ListViewG1.Items.Add(techItem1)
        techItem1.SubItems.Add("2381")
        techItem1.SubItems.Add("CONTINUOUS UNDERLINE SYMBOL")

        Dim techItem2 As New ListViewItem("⎂")
        ListViewG1.Items.Add(techItem2)
        techItem2.SubItems.Add("2382")
        techItem2.SubItems.Add("DISCONTINUOUS UNDERLINE SYMBOL")

        Dim techItem3 As New ListViewItem("⎃")
        ListViewG1.Items.Add(techItem3)
        techItem3.SubItems.Add("2383")
        techItem3.SubItems.Add("EMPHASIS SYMBOL")

        Dim techItem4 As New ListViewItem("⎄")
        ListViewG1.Items.Add(techItem4)
        techItem4.SubItems.Add("2384")
        techItem4.SubItems.Add("COMPOSITION SYMBOL")

        Dim techItem5 As New ListViewItem("⎅")
        ListViewG1.Items.Add(techItem5)
        techItem5.SubItems.Add("2385")
        techItem5.SubItems.Add("WHITE SQUARE WITH CENTRE VERTICAL LINE")

        Dim techItem6 As New ListViewItem("⎆")
        ListViewG1.Items.Add(techItem6)
        techItem6.SubItems.Add("2386")
        techItem6.SubItems.Add("ENTER SYMBOL")

        Dim techItem7 As New ListViewItem("⎇")
        ListViewG1.Items.Add(techItem7)
        techItem7.SubItems.Add("2387")
        techItem7.SubItems.Add("ALTERNATIVE KEY SYMBOL")

        Dim techItem8 As New ListViewItem("⎈")
        ListViewG1.Items.Add(techItem8)
        techItem8.SubItems.Add("2388")
        techItem8.SubItems.Add("HELM SYMBOL")

        Dim techItem9 As New ListViewItem("⎉")
        ListViewG1.Items.Add(techItem9)
        techItem9.SubItems.Add("2389")
        techItem9.SubItems.Add("CIRCLED HORIZONTAL BAR WITH NOTCH")

        Dim techItem10 As New ListViewItem("⎊")
        ListViewG1.Items.Add(techItem10)
        ' The hex codes are plain text, uppercase, four digits and with no prefix. After 2389 the
        ' count runs into letters, so 238A follows 2389, not 2390. Any code that parses column 1
        ' must read it as base 16.
        techItem10.SubItems.Add("238A")
        techItem10.SubItems.Add("CIRCLED TRIANGLE DOWN")

        Dim techItem11 As New ListViewItem("⎋")
        ListViewG1.Items.Add(techItem11)
        techItem11.SubItems.Add("238B")
        techItem11.SubItems.Add("BROKEN CIRCLE WITH NORTHWEST ARROW")

        Dim techItem12 As New ListViewItem("⎌")
        ListViewG1.Items.Add(techItem12)
        techItem12.SubItems.Add("238C")
        techItem12.SubItems.Add("UNDO SYMBOL")

        Dim techItem13 As New ListViewItem("⎍")
        ListViewG1.Items.Add(techItem13)
        techItem13.SubItems.Add("238D")
        techItem13.SubItems.Add("MONOSTABLE SYMBOL")

        Dim techItem14 As New ListViewItem("⎎")
        ListViewG1.Items.Add(techItem14)
        techItem14.SubItems.Add("238E")
        techItem14.SubItems.Add("HYSTERESIS SYMBOL")

        Dim techItem15 As New ListViewItem("⎏")
        ListViewG1.Items.Add(techItem15)
        techItem15.SubItems.Add("238F")
        techItem15.SubItems.Add("OPEN-CIRCUIT-OUTPUT H-TYPE SYMBOL")

        Dim techItem16 As New ListViewItem("⎐")
        ListViewG1.Items.Add(techItem16)
        techItem16.SubItems.Add("2390")
        techItem16.SubItems.Add("OPEN-CIRCUIT-OUTPUT L-TYPE SYMBOL")

        Dim techItem17 As New ListViewItem("⎑")
        ListViewG1.Items.Add(techItem17)
        techItem17.SubItems.Add("2391")
        techItem17.SubItems.Add("PASSIVE-PULL-DOWN-OUTPUT SYMBOL")

        Dim techItem18 As New ListViewItem("⎒")
        ListViewG1.Items.Add(techItem18)
        techItem18.SubItems.Add("2392")
        techItem18.SubItems.Add("PASSIVE-PULL-UP-OUTPUT SYMBOL")

        Dim techItem19 As New ListViewItem("⎓")
        ListViewG1.Items.Add(techItem19)
        techItem19.SubItems.Add("2393")
        techItem19.SubItems.Add("DIRECT CURRENT SYMBOL FORM TWO")

        Dim techItem20 As New ListViewItem("⎔")
        ListViewG1.Items.Add(techItem20)
        techItem20.SubItems.Add("2394")
        techItem20.SubItems.Add("SOFTWARE-FUNCTION SYMBOL")

        Dim techItem21 As New ListViewItem("⎕")
        ListViewG1.Items.Add(techItem21)
        techItem21.SubItems.Add("2395")
        techItem21.SubItems.Add("APL FUNCTIONAL SYMBOL QUAD")

        Dim techItem22 As New ListViewItem("⎖")
        ListViewG1.Items.Add(techItem22)
        techItem22.SubItems.Add("2396")
        techItem22.SubItems.Add("DECIMAL SEPARATOR KEY SYMBOL")

        Dim techItem23 As New ListViewItem("⎗")
        ListViewG1.Items.Add(techItem23)
        techItem23.SubItems.Add("2397")
        techItem23.SubItems.Add("PREVIOUS PAGE")

        Dim techItem24 As New ListViewItem("⎘")
        ListViewG1.Items.Add(techItem24)
        techItem24.SubItems.Add("2398")
        techItem24.SubItems.Add("NEXT PAGE")

        Dim techItem25 As New ListViewItem("⎙")
        ListViewG1.Items.Add(techItem25)
        techItem25.SubItems.Add("2399")
        techItem25.SubItems.Add("PRINT SCREEN SYMBOL")

        Dim techItem26 As New ListViewItem("⎚")
        ListViewG1.Items.Add(techItem26)
        techItem26.SubItems.Add("239A")
        techItem26.SubItems.Add("CLEAR SCREEN SYMBOL")

        Dim techItem27 As New ListViewItem("⎛")
        ListViewG1.Items.Add(techItem27)
        techItem27.SubItems.Add("239B")
        techItem27.SubItems.Add("LEFT PARENTHESIS UPPER HOOK")

        Dim techItem28 As New ListViewItem("⎜")
        ListViewG1.Items.Add(techItem28)
        techItem28.SubItems.Add("239C")
        techItem28.SubItems.Add("LEFT PARENTHESIS EXTENSION")

        Dim techItem29 As New ListViewItem("⎝")
        ListViewG1.Items.Add(techItem29)
        techItem29.SubItems.Add("239D")
        techItem29.SubItems.Add("LEFT PARENTHESIS LOWER HOOK")

        Dim techItem30 As New ListViewItem("⎞")
        ListViewG1.Items.Add(techItem30)
        techItem30.SubItems.Add("239E")
        techItem30.SubItems.Add("RIGHT PARENTHESIS UPPER HOOK")

        Dim techItem31 As New ListViewItem("⎟")
        ListViewG1.Items.Add(techItem31)
        techItem31.SubItems.Add("239F")
        techItem31.SubItems.Add("RIGHT PARENTHESIS EXTENSION")

        Dim techItem32 As New ListViewItem("⎠")
        ListViewG1.Items.Add(techItem32)
        techItem32.SubItems.Add("23A0")
        techItem32.SubItems.Add("RIGHT PARENTHESIS LOWER HOOK")

        Dim techItem33 As New ListViewItem("⎡")
        ListViewG1.Items.Add(techItem33)
        techItem33.SubItems.Add("23A1")
        techItem33.SubItems.Add("LEFT SQUARE BRACKET UPPER CORNER")

        Dim techItem34 As New ListViewItem("⎢")
        ListViewG1.Items.Add(techItem34)
        techItem34.SubItems.Add("23A2")
        techItem34.SubItems.Add("LEFT SQUARE BRACKET EXTENSION")

        Dim techItem35 As New ListViewItem("⎣")
        ListViewG1.Items.Add(techItem35)
        techItem35.SubItems.Add("23A3")
        techItem35.SubItems.Add("LEFT SQUARE BRACKET LOWER CORNER")

        Dim techItem36 As New ListViewItem("⎤")
        ListViewG1.Items.Add(techItem36)
        techItem36.SubItems.Add("23A4")
        techItem36.SubItems.Add("RIGHT SQUARE BRACKET UPPER CORNER")

        Dim techItem37 As New ListViewItem("⎥")
        ListViewG1.Items.Add(techItem37)
        techItem37.SubItems.Add("23A5")
        techItem37.SubItems.Add("RIGHT SQUARE BRACKET EXTENSION")

        Dim techItem38 As New ListViewItem("⎦")
        ListViewG1.Items.Add(techItem38)
        techItem38.SubItems.Add("23A6")
        techItem38.SubItems.Add("RIGHT SQUARE BRACKET LOWER CORNER")

        Dim techItem39 As New ListViewItem("⎧")
        ListViewG1.Items.Add(techItem39)
        techItem39.SubItems.Add("23A7")
        techItem39.SubItems.Add("LEFT CURLY BRACKET UPPER HOOK")

        Dim techItem40 As New ListViewItem("⎨")
        ListViewG1.Items.Add(techItem40)
        techItem40.SubItems.Add("23A8")
        techItem40.SubItems.Add("LEFT CURLY BRACKET MIDDLE PIECE")

        Dim techItem41 As New ListViewItem("⎩")
        ListViewG1.Items.Add(techItem41)
        techItem41.SubItems.Add("23A9")
        techItem41.SubItems.Add("LEFT CURLY BRACKET LOWER HOOK")

        Dim techItem42 As New ListViewItem("⎪")
        ListViewG1.Items.Add(techItem42)
        techItem42.SubItems.Add("23AA")
        techItem42.SubItems.Add("CURLY BRACKET EXTENSION")

        Dim techItem43 As New ListViewItem("⎫")
        ListViewG1.Items.Add(techItem43)
        techItem43.SubItems.Add("23AB")
        techItem43.SubItems.Add("RIGHT CURLY BRACKET UPPER HOOK")

        Dim techItem44 As New ListViewItem("⎬")
        ListViewG1.Items.Add(techItem44)
        techItem44.SubItems.Add("23AC")
        techItem44.SubItems.Add("RIGHT CURLY BRACKET MIDDLE PIECE")

        Dim techItem45 As New ListViewItem("⎭")
        ListViewG1.Items.Add(techItem45)
        techItem45.SubItems.Add("23AD")
        techItem45.SubItems.Add("RIGHT CURLY BRACKET LOWER HOOK")

        Dim techItem46 As New ListViewItem("⎮")
        ListViewG1.Items.Add(techItem46)
        techItem46.SubItems.Add("23AE")
        techItem46.SubItems.Add("INTEGRAL EXTENSION")

        Dim techItem47 As New ListViewItem("⎯")
        ListViewG1.Items.Add(techItem47)
        techItem47.SubItems.Add("23AF")
        techItem47.SubItems.Add("HORIZONTAL LINE EXTENSION")

        Dim techItem48 As New ListViewItem("⎰")
        ListViewG1.Items.Add(techItem48)
        techItem48.SubItems.Add("23B0")
        techItem48.SubItems.Add("UPPER LEFT OR LOWER RIGHT CURLY BRACKET SECTION")

        Dim techItem49 As New ListViewItem("⎱")
        ListViewG1.Items.Add(techItem49)
        techItem49.SubItems.Add("23B1")
        techItem49.SubItems.Add("UPPER RIGHT OR LOWER LEFT CURLY BRACKET SECTION")

        Dim techItem50 As New ListViewItem("⎲")
        ListViewG1.Items.Add(techItem50)
        techItem50.SubItems.Add("23B2")
        techItem50.SubItems.Add("SUMMATION TOP")

        Dim techItem51 As New ListViewItem("⎳")
        ListViewG1.Items.Add(techItem51)
        techItem51.SubItems.Add("23B3")
        techItem51.SubItems.Add("SUMMATION BOTTOM")

        Dim techItem52 As New ListViewItem("⎴")
        ListViewG1.Items.Add(techItem52)
        techItem52.SubItems.Add("23B4")
        techItem52.SubItems.Add("TOP SQUARE BRACKET")

        Dim techItem53 As New ListViewItem("⎵")
        ListViewG1.Items.Add(techItem53)
        techItem53.SubItems.Add("23B5")
        techItem53.SubItems.Add("BOTTOM SQUARE BRACKET")

        Dim techItem54 As New ListViewItem("⎶")
        ListViewG1.Items.Add(techItem54)
        techItem54.SubItems.Add("23B6")
        techItem54.SubItems.Add("BOTTOM SQUARE BRACKET OVER TOP SQUARE BRACKET")

        Dim techItem55 As New ListViewItem("⎷")
        ListViewG1.Items.Add(techItem55)
        techItem55.SubItems.Add("23B7")
        techItem55.SubItems.Add("RADICAL SYMBOL BOTTOM")

        Dim techItem56 As New ListViewItem("⎸")
        ListViewG1.Items.Add(techItem56)
        techItem56.SubItems.Add("23B8")
        techItem56.SubItems.Add("LEFT VERTICAL BOX LINE")

        Dim techItem57 As New ListViewItem("⎹")
        ListViewG1.Items.Add(techItem57)
        techItem57.SubItems.Add("23B9")
        techItem57.SubItems.Add("RIGHT VERTICAL BOX LINE")

        Dim techItem58 As New ListViewItem("⎺")
        ListViewG1.Items.Add(techItem58)
        techItem58.SubItems.Add("23BA")
        techItem58.SubItems.Add("HORIZONTAL SCAN LINE-1")

        Dim techItem59 As New ListViewItem("⎻")
        ListViewG1.Items.Add(techItem59)
        techItem59.SubItems.Add("23BB")
        techItem59.SubItems.Add("HORIZONTAL SCAN LINE-3")

        Dim techItem60 As New ListViewItem("⎼")
        ListViewG1.Items.Add(techItem60)
        techItem60.SubItems.Add("23BC")
        techItem60.SubItems.Add("HORIZONTAL SCAN LINE-7")

        Dim techItem61 As New ListViewItem("⎽")
        ListViewG1.Items.Add(techItem61)
        techItem61.SubItems.Add("23BD")
        techItem61.SubItems.Add("HORIZONTAL SCAN LINE-9")

        Dim techItem62 As New ListViewItem("⎾")
        ListViewG1.Items.Add(techItem62)
        techItem62.SubItems.Add("23BE")
        techItem62.SubItems.Add("DENTISTRY SYMBOL LIGHT VERTICAL AND TOP RIGHT")

        Dim techItem63 As New ListViewItem("⎿")
        ListViewG1.Items.Add(techItem63)
        techItem63.SubItems.Add("23BF")
        techItem63.SubItems.Add("DENTISTRY SYMBOL LIGHT VERTICAL AND BOTTOM RIGHT")

        ' From here the glyphs move into the 23C0 to 23E8 part of the range, but each row is still
        ' built the same way, with the code point rising by one per item.
        Dim techItem64 As New ListViewItem("⏀")
        ListViewG1.Items.Add(techItem64)
        techItem64.SubItems.Add("23C0")
        techItem64.SubItems.Add("DENTISTRY SYMBOL LIGHT VERTICAL WITH CIRCLE")

        Dim techItem65 As New ListViewItem("⏁")
        ListViewG1.Items.Add(techItem65)
        techItem65.SubItems.Add("23C1")
        techItem65.SubItems.Add("DENTISTRY SYMBOL LIGHT DOWN AND HORIZONTAL WITH CIRCLE")

        Dim techItem66 As New ListViewItem("⏂")
        ListViewG1.Items.Add(techItem66)
        techItem66.SubItems.Add("23C2")
        techItem66.SubItems.Add("DENTISTRY SYMBOL LIGHT UP AND HORIZONTAL WITH CIRCLE")

        Dim techItem67 As New ListViewItem("⏃")
        ListViewG1.Items.Add(techItem67)
        techItem67.SubItems.Add("23C3")
        techItem67.SubItems.Add("DENTISTRY SYMBOL LIGHT VERTICAL WITH TRIANGLE")

        Dim techItem68 As New ListViewItem("⏄")
        ListViewG1.Items.Add(techItem68)
        techItem68.SubItems.Add("23C4")
        techItem68.SubItems.Add("DENTISTRY SYMBOL LIGHT DOWN AND HORIZONTAL WITH TRIANGLE")

        Dim techItem69 As New ListViewItem("⏅")
        ListViewG1.Items.Add(techItem69)
        techItem69.SubItems.Add("23C5")
        techItem69.SubItems.Add("DENTISTRY SYMBOL LIGHT UP AND HORIZONTAL WITH TRIANGLE")

        Dim techItem70 As New ListViewItem("⏆")
        ListViewG1.Items.Add(techItem70)
        techItem70.SubItems.Add("23C6")
        techItem70.SubItems.Add("DENTISTRY SYMBOL LIGHT VERTICAL AND WAVE")

        Dim techItem71 As New ListViewItem("⏇")
        ListViewG1.Items.Add(techItem71)
        techItem71.SubItems.Add("23C7")
        techItem71.SubItems.Add("DENTISTRY SYMBOL LIGHT DOWN AND HORIZONTAL WITH WAVE")

        Dim techItem72 As New ListViewItem("⏈")
        ListViewG1.Items.Add(techItem72)
        techItem72.SubItems.Add("23C8")
        techItem72.SubItems.Add("DENTISTRY SYMBOL LIGHT UP AND HORIZONTAL WITH WAVE")

        Dim techItem73 As New ListViewItem("⏉")
        ListViewG1.Items.Add(techItem73)
        techItem73.SubItems.Add("23C9")
        techItem73.SubItems.Add("DENTISTRY SYMBOL LIGHT DOWN AND HORIZONTAL")

        Dim techItem74 As New ListViewItem("⏊")
        ListViewG1.Items.Add(techItem74)
        techItem74.SubItems.Add("23CA")
        techItem74.SubItems.Add("DENTISTRY SYMBOL LIGHT UP AND HORIZONTAL")

        Dim techItem75 As New ListViewItem("⏋")
        ListViewG1.Items.Add(techItem75)
        techItem75.SubItems.Add("23CB")
        techItem75.SubItems.Add("DENTISTRY SYMBOL LIGHT VERTICAL AND TOP LEFT")

        Dim techItem76 As New ListViewItem("⏌")
        ListViewG1.Items.Add(techItem76)
        techItem76.SubItems.Add("23CC")
        techItem76.SubItems.Add("DENTISTRY SYMBOL LIGHT VERTICAL AND BOTTOM LEFT")

        Dim techItem77 As New ListViewItem("⏍")
        ListViewG1.Items.Add(techItem77)
        techItem77.SubItems.Add("23CD")
        techItem77.SubItems.Add("SQUARE FOOT")

        Dim techItem78 As New ListViewItem("⏎")
        ListViewG1.Items.Add(techItem78)
        techItem78.SubItems.Add("23CE")
        techItem78.SubItems.Add("RETURN SYMBOL")

        Dim techItem79 As New ListViewItem("⏏")
        ListViewG1.Items.Add(techItem79)
        techItem79.SubItems.Add("23CF")
        techItem79.SubItems.Add("EJECT SYMBOL")

        Dim techItem80 As New ListViewItem("⏐")
        ListViewG1.Items.Add(techItem80)
        techItem80.SubItems.Add("23D0")
        techItem80.SubItems.Add("VERTICAL LINE EXTENSION")

        Dim techItem81 As New ListViewItem("⏑")
        ListViewG1.Items.Add(techItem81)
        techItem81.SubItems.Add("23D1")
        techItem81.SubItems.Add("METRICAL BREVE")

        Dim techItem82 As New ListViewItem("⏒")
        ListViewG1.Items.Add(techItem82)
        techItem82.SubItems.Add("23D2")
        techItem82.SubItems.Add("METRICAL LONG OVER SHORT")

        Dim techItem83 As New ListViewItem("⏓")
        ListViewG1.Items.Add(techItem83)
        techItem83.SubItems.Add("23D3")
        techItem83.SubItems.Add("METRICAL SHORT OVER LONG")

        Dim techItem84 As New ListViewItem("⏔")
        ListViewG1.Items.Add(techItem84)
        techItem84.SubItems.Add("23D4")
        techItem84.SubItems.Add("METRICAL LONG OVER TWO SHORTS")

        Dim techItem85 As New ListViewItem("⏕")
        ListViewG1.Items.Add(techItem85)
        techItem85.SubItems.Add("23D5")
        techItem85.SubItems.Add("METRICAL TWO SHORTS OVER LONG")

        Dim techItem86 As New ListViewItem("⏖")
        ListViewG1.Items.Add(techItem86)
        techItem86.SubItems.Add("23D6")
        techItem86.SubItems.Add("METRICAL TWO SHORTS JOINED")

        Dim techItem87 As New ListViewItem("⏗")
        ListViewG1.Items.Add(techItem87)
        techItem87.SubItems.Add("23D7")
        techItem87.SubItems.Add("METRICAL TRISEME")

        Dim techItem88 As New ListViewItem("⏘")
        ListViewG1.Items.Add(techItem88)
        techItem88.SubItems.Add("23D8")
        techItem88.SubItems.Add("METRICAL TETRASEME")

        Dim techItem89 As New ListViewItem("⏙")
        ListViewG1.Items.Add(techItem89)
        techItem89.SubItems.Add("23D9")
        techItem89.SubItems.Add("METRICAL PENTASEME")

        Dim techItem90 As New ListViewItem("⏚")
        ListViewG1.Items.Add(techItem90)
        techItem90.SubItems.Add("23DA")
        techItem90.SubItems.Add("EARTH GROUND")

        Dim techItem91 As New ListViewItem("⏛")
        ListViewG1.Items.Add(techItem91)
        techItem91.SubItems.Add("23DB")
        techItem91.SubItems.Add("FUSE")

        Dim techItem92 As New ListViewItem("⏜")
        ListViewG1.Items.Add(techItem92)
        techItem92.SubItems.Add("23DC")
        techItem92.SubItems.Add("TOP PARENTHESIS")

        Dim techItem93 As New ListViewItem("⏝")
        ListViewG1.Items.Add(techItem93)
        techItem93.SubItems.Add("23DD")
        techItem93.SubItems.Add("BOTTOM PARENTHESIS")

        Dim techItem94 As New ListViewItem("⏞")
        ListViewG1.Items.Add(techItem94)
        techItem94.SubItems.Add("23DE")
        techItem94.SubItems.Add("TOP CURLY BRACKET")

        Dim techItem95 As New ListViewItem("⏟")
        ListViewG1.Items.Add(techItem95)
        techItem95.SubItems.Add("23DF")
        techItem95.SubItems.Add("BOTTOM CURLY BRACKET")

        Dim techItem96 As New ListViewItem("⏠")
        ListViewG1.Items.Add(techItem96)
        techItem96.SubItems.Add("23E0")
        techItem96.SubItems.Add("TOP TORTOISE SHELL BRACKET")

        Dim techItem97 As New ListViewItem("⏡")
        ListViewG1.Items.Add(techItem97)
        techItem97.SubItems.Add("23E1")
        techItem97.SubItems.Add("BOTTOM TORTOISE SHELL BRACKET")

        Dim techItem98 As New ListViewItem("⏢")
        ListViewG1.Items.Add(techItem98)
        techItem98.SubItems.Add("23E2")
        techItem98.SubItems.Add("WHITE TRAPEZIUM")

        Dim techItem99 As New ListViewItem("⏣")
        ListViewG1.Items.Add(techItem99)
        techItem99.SubItems.Add("23E3")
        techItem99.SubItems.Add("BENZENE RING WITH CIRCLE")

        Dim techItem100 As New ListViewItem("⏤")
        ListViewG1.Items.Add(techItem100)
        techItem100.SubItems.Add("23E4")
        techItem100.SubItems.Add("STRAIGHTNESS")

        Dim techItem101 As New ListViewItem("⏥")
        ListViewG1.Items.Add(techItem101)
        techItem101.SubItems.Add("23E5")
        techItem101.SubItems.Add("FLATNESS")

        Dim techItem102 As New ListViewItem("⏦")
        ListViewG1.Items.Add(techItem102)
        techItem102.SubItems.Add("23E6")
        techItem102.SubItems.Add("AC CURRENT")

        Dim techItem103 As New ListViewItem("⏧")
        ListViewG1.Items.Add(techItem103)
        techItem103.SubItems.Add("23E7")
        techItem103.SubItems.Add("ELECTRICAL INTERSECTION")

        ' Last row: 23E8 is the top of the range, so the list ends with 105 rows in all.
        Dim techItem104 As New ListViewItem("⏨")
        ListViewG1.Items.Add(techItem104)
        techItem104.SubItems.Add("23E8")
        techItem104.SubItems.Add("DECIMAL EXPONENT SYMBOL")

    End Sub

#End Region

    ''' <summary>
    ''' Draws wText in wFont with wBrush at pixel offset (x, y) onto a new w by h bitmap and returns
    ''' that bitmap. The caller takes ownership and must dispose it, as xChange does before
    ''' replacing PictureBox1.Image. A zero or negative w or h makes the Bitmap constructor throw,
    ''' which xChange catches.
    ''' </summary>
    Private Function FView(
                      ByVal w As Integer,
                      ByVal h As Integer,
                      ByVal x As Integer,
                      ByVal y As Integer,
                      ByVal wText As String,
                      ByVal wFont As Font,
                      ByVal wBrush As Brush,
                      ByVal fSize As Integer,
                      Optional ByVal Quality As System.Drawing.Drawing2D.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic) As Drawing.Image

        ' A Bitmap built from width and height alone is 32-bit ARGB with every pixel transparent.
        ' Only the drawn glyph is painted, and the PictureBox background shows through everywhere
        ' else.
        Dim bmp As New Bitmap(w, h)

        ' The Using block disposes only the Graphics object once drawing is done. The bitmap
        ' outlives it because it is returned.
        Using g As Graphics = Graphics.FromImage(bmp)
            g.DrawString(wText, wFont, wBrush, x, y)
            g.InterpolationMode = Drawing2D.InterpolationMode.High
        End Using

        Return bmp

    End Function

    ''' <summary>
    ''' Rebuilds the preview from the current selection: it takes the glyph from column 0, builds a
    ''' 50-unit font from Form1.FontX and a translucent brush from Form1.ColorButton0's back colour,
    ''' then hands both to FView. Any exception on the way, including having no row selected, leaves
    ''' PictureBox1 empty.
    ''' </summary>
    Public Sub xChange()

        Try
            Dim EntryText As String = ""

            ' SelectedItems(0) throws when no row is selected, and control then jumps straight to
            ' the Catch block. Looking the index back up in Items returns the same row, and column
            ' 0 holds the glyph, not the hex code.
            EntryText = ListViewG1.Items(ListViewG1.SelectedItems(0).Index).SubItems(0).Text

            ' Font sizes in this constructor are in points. The glyph is drawn at 50 pt whatever
            ' the list view's own font is.
            Dim wFont As New Font(Form1.FontX, 50, FontStyle.Regular)

            ' FromArgb(100, colour) keeps the red, green and blue of the button colour and
            ' replaces only its alpha, so the glyph is drawn at 100 of 255, about 39% opacity. For
            ' example, an opaque red back colour (255, 255, 0, 0) gives a brush of (100, 255, 0,
            ' 0).
            Dim wBrush As Brush = New SolidBrush(Color.FromArgb(100, Form1.ColorButton0.BackColor))

            ' The old bitmap is released before a new one is made, so repeated selection changes
            ' do not pile up undisposed GDI bitmaps. If FView then throws, Image still points at
            ' the disposed bitmap, and the Catch block clears it so the box never paints a
            ' disposed image.
            If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
            ' The bitmap matches the picture box size and the text starts 50 pixels in from the
            ' top-left corner. In a box smaller than about 50 pixels on either side, the glyph
            ' lands outside the bitmap and is clipped.
            PictureBox1.Image = FView(PictureBox1.Width,
                             PictureBox1.Height,
                             50,
                             50,
                             EntryText,
                             wFont,
                             wBrush,
                             50,
                             InterpolationMode.HighQualityBicubic)
            ' FView has finished drawing by this point and the returned bitmap does not need the
            ' font or brush again, so both are released here.
            wFont.Dispose() : wBrush.Dispose()

        Catch ex As Exception
            ' Reached when nothing is selected, when the box has no usable size, or when the font
            ' or brush cannot be built. The preview is blanked instead of showing a stale or
            ' disposed image.
            PictureBox1.Image = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Each hover pair sets a one-line hint in Label0 on enter and empties it on leave, so the
    ''' label never keeps the hint of a button the pointer has already left.
    ''' </summary>
    Private Sub CloseButton1_MouseEnter(sender As Object, e As EventArgs) Handles CloseButton1.MouseEnter
        Label0.Text = "Click to close the window."
    End Sub

    Private Sub CloseButton1_MouseLeave(sender As Object, e As EventArgs) Handles CloseButton1.MouseLeave
        Label0.Text = ""
    End Sub

    ''' <summary>
    ''' The hint for PrintButton1 describes the hand-off to the editing windows that
    ''' PrintButton1_Click performs.
    ''' </summary>
    Private Sub PrintButton1_MouseEnter(sender As Object, e As EventArgs) Handles PrintButton1.MouseEnter
        Label0.Text = "Click to edit the selected Unicode symbol as an image."
    End Sub

    Private Sub PrintButton1_MouseLeave(sender As Object, e As EventArgs) Handles PrintButton1.MouseLeave
        Label0.Text = ""
    End Sub

    ''' <summary>
    ''' The hint for InsertButton1 describes what InsertButton1_Click writes into Form1.OutBoxR1.
    ''' </summary>
    Private Sub InsertButton1_MouseEnter(sender As Object, e As EventArgs) Handles InsertButton1.MouseEnter
        Label0.Text = "Click to insert the selected Unicode symbol to the edit box on the main window."
    End Sub

    Private Sub InsertButton1_MouseLeave(sender As Object, e As EventArgs) Handles InsertButton1.MouseLeave
        Label0.Text = ""
    End Sub

    Private Sub InsertButton1_Click(sender As Object, e As EventArgs) Handles InsertButton1.Click
        ' Column 1 holds the hex code, so the " for " form gives e.g. "⎀ for 2380". A row is
        ' selected, since the button is enabled only while one is.
        Dim ItemName As String = ListViewG1.Items(ListViewG1.SelectedItems(0).Index).SubItems(1).Text
        ' ItemValue is the glyph itself from column 0. ItemName, read above, is the hex code from
        ' column 1, not the symbol's name in column 2.
        Dim ItemValue As String = ListViewG1.Items(ListViewG1.SelectedItems(0).Index).SubItems(0).Text

        ' When OutBoxR1 already holds text, the new entry goes on a new line after it. When it is
        ' empty, the entry replaces it, so the box never starts with a blank line. For example,
        ' "⎀" then "⎁" gives "⎀" followed by a line holding "⎁".
        If Form1.OutBoxR1.Text <> "" Then
            ' CheckBox1 decides whether the hex code is added after the glyph. With it ticked, row
            ' 0 is written as "⎀ for 2380", and with it clear, just "⎀".
            If CheckBox1.Checked = True Then
                Form1.OutBoxR1.Text = Form1.OutBoxR1.Text & vbNewLine & ItemValue & " for " & ItemName
            Else
                Form1.OutBoxR1.Text = Form1.OutBoxR1.Text & vbNewLine & ItemValue
            End If
        Else
            If CheckBox1.Checked = True Then
                Form1.OutBoxR1.Text = ItemValue & " for " & ItemName
            Else
                Form1.OutBoxR1.Text = ItemValue
            End If
        End If

        ' This calls Form1's own xChange, not the one in this class, and only after OutBoxR1 holds
        ' the new entry.
        Form1.xChange()
        ' With CheckBox2 ticked the symbol window closes after each insert. Otherwise it stays
        ' open, so several symbols can be added in a row.
        If CheckBox2.Checked = True Then
            Close()
        End If

    End Sub

    ''' <summary>
    ''' Switches from the symbol list to the editing pair: it may hide Form5, shows Form3 at Form1's
    ''' position with the selected hex code, places Form4 beside it, then hides Form1 and this form.
    ''' Hide is used instead of Close, so both forms keep their state and can be shown again.
    ''' </summary>
    Private Sub PrintButton1_Click(sender As Object, e As EventArgs) Handles PrintButton1.Click

        ' This is an exact string comparison: Form5 is hidden only when Form5Box1 holds exactly
        ' "1", and any other text leaves it as it is.
        If Form1.Form5Box1.Text = "1" Then
            Form5.Hide()
        End If

        ' Form3 takes Form1's top-left corner, so the editor opens where the main window was
        ' before Form1 is hidden below.
        Form3.Show()
        Form3.Left = Form1.Left
        Form3.Top = Form1.Top

        ' Form3 gets the hex code from column 1, not the glyph. A row must be selected before this
        ' runs, since SelectedItems(0) has nothing to return otherwise.
        Form3.CodeBox1.Text = ListViewG1.Items(ListViewG1.SelectedItems(0).Index).SubItems(1).Text

        Form4.Show()
        ' Form4 sits 10 pixels to the right of Form3 and 5 pixels above Form1's top. For example,
        ' with Form1 at (200, 100) and Form3 600 pixels wide, Form4 is placed at (810, 95).
        Form4.Left = Form3.Left + Form3.Width + 10
        Form4.Top = Form1.Top - 5

        ' Both windows are hidden only after Form3 and Form4 are shown and positioned, because
        ' Form3's placement reads Form1.Left and Form1.Top.
        Form1.Hide()
        Me.Hide()

    End Sub

#End Region

End Class
