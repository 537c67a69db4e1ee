' Fills the ListViewG1 list on this form with one row per character in the run of geometric-shape
' symbols from code point 25A0 to 25FF, in rising order. The single method builds every row in the
' same three steps. First it creates a ListViewItem whose text is the glyph itself. Then it adds a
' subitem holding the code point as four hexadecimal digits, and a subitem holding the character's
' name in capitals. Rows are appended after whatever the list already holds, so how often and when
' the method is called decides what ends up on screen.
Partial Public Class Form1g
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds exactly 96 rows, because the range 25A0 to 25FF spans 0x25FF - 0x25A0 + 1 = 95 + 1 = 96
    ''' code points, and every one of them gets a row. Nothing empties the list before the first
    ''' Add. A second call therefore appends a second full copy, leaving 192 rows with each glyph
    ''' shown twice. A caller that wants a fresh list must empty ListViewG1 first.
    ''' </summary>
    Public Sub xGeometricShapes()
        ' The constructor argument becomes the item's Text, shown in the first column. Every glyph
        ' here lies in the Basic Multilingual Plane, so each string is a single UTF-16 Char; for
        ' this first row it equals ChrW(&H25A0).
        Dim Item1 As New ListViewItem("■")
        ' The item can go into the list before its subitems are added because the collection keeps
        ' the same ListViewItem object, so subitems added afterwards still appear in this row.
        ' Adding the subitems first would give the same result.
        ListViewG1.Items.Add(Item1)
        ' The second column is plain text, not a number: four uppercase hex digits with no prefix.
        ' Every entry has the same width and uses uppercase A to F, so sorting these strings
        ' ordinally gives the same order as the numeric code points. For example, 25A0 is 9632 in
        ' decimal.
        Item1.SubItems.Add("25A0")
        ' The third column holds the character name in capitals, with words separated by spaces or
        ' hyphens, following the Unicode name of the glyph.
        Item1.SubItems.Add("BLACK SQUARE")

        ' Every later block repeats the pattern with a new local, ItemN, used only within its own
        ' four lines. If the list was empty before the call, ItemN lands at index N - 1 and its
        ' code point is 0x25A0 + (N - 1); here N = 2 gives 25A1.
        Dim Item2 As New ListViewItem("□")
        ListViewG1.Items.Add(Item2)
        Item2.SubItems.Add("25A1")
        Item2.SubItems.Add("WHITE SQUARE")

        Dim Item3 As New ListViewItem("▢")
        ListViewG1.Items.Add(Item3)
        Item3.SubItems.Add("25A2")
        Item3.SubItems.Add("WHITE SQUARE WITH ROUNDED CORNERS")

        Dim Item4 As New ListViewItem("▣")
        ListViewG1.Items.Add(Item4)
        Item4.SubItems.Add("25A3")
        Item4.SubItems.Add("WHITE SQUARE CONTAINING BLACK SMALL SQUARE")

        Dim Item5 As New ListViewItem("▤")
        ListViewG1.Items.Add(Item5)
        Item5.SubItems.Add("25A4")
        Item5.SubItems.Add("SQUARE WITH HORIZONTAL FILL")

        Dim Item6 As New ListViewItem("▥")
        ListViewG1.Items.Add(Item6)
        Item6.SubItems.Add("25A5")
        Item6.SubItems.Add("SQUARE WITH VERTICAL FILL")

        Dim Item7 As New ListViewItem("▦")
        ListViewG1.Items.Add(Item7)
        Item7.SubItems.Add("25A6")
        Item7.SubItems.Add("SQUARE WITH ORTHOGONAL CROSSHATCH FILL")

        Dim Item8 As New ListViewItem("▧")
        ListViewG1.Items.Add(Item8)
        Item8.SubItems.Add("25A7")
        Item8.SubItems.Add("SQUARE WITH UPPER LEFT TO LOWER RIGHT FILL")

        Dim Item9 As New ListViewItem("▨")
        ListViewG1.Items.Add(Item9)
        Item9.SubItems.Add("25A8")
        Item9.SubItems.Add("SQUARE WITH UPPER RIGHT TO LOWER LEFT FILL")

        Dim Item10 As New ListViewItem("▩")
        ListViewG1.Items.Add(Item10)
        Item10.SubItems.Add("25A9")
        Item10.SubItems.Add("SQUARE WITH DIAGONAL CROSSHATCH FILL")

        ' Item11 sits at offset 10 = 0xA, and 0x25A0 + 0xA = 0x25AA, which matches the text below.
        ' A maintainer inserting a row must keep this offset rule intact for all later items.
        Dim Item11 As New ListViewItem("▪")
        ListViewG1.Items.Add(Item11)
        Item11.SubItems.Add("25AA")
        Item11.SubItems.Add("BLACK SMALL SQUARE")

        Dim Item12 As New ListViewItem("▫")
        ListViewG1.Items.Add(Item12)
        Item12.SubItems.Add("25AB")
        Item12.SubItems.Add("WHITE SMALL SQUARE")

        ' Item13 has offset 12 = 0xC, giving 0x25AC. The rectangle rows come in black-then-white
        ' pairs, so even offsets are black and odd offsets are white through Item18.
        Dim Item13 As New ListViewItem("▬")
        ListViewG1.Items.Add(Item13)
        Item13.SubItems.Add("25AC")
        Item13.SubItems.Add("BLACK RECTANGLE")

        Dim Item14 As New ListViewItem("▭")
        ListViewG1.Items.Add(Item14)
        Item14.SubItems.Add("25AD")
        Item14.SubItems.Add("WHITE RECTANGLE")

        Dim Item15 As New ListViewItem("▮")
        ListViewG1.Items.Add(Item15)
        Item15.SubItems.Add("25AE")
        Item15.SubItems.Add("BLACK VERTICAL RECTANGLE")

        Dim Item16 As New ListViewItem("▯")
        ListViewG1.Items.Add(Item16)
        Item16.SubItems.Add("25AF")
        Item16.SubItems.Add("WHITE VERTICAL RECTANGLE")

        Dim Item17 As New ListViewItem("▰")
        ListViewG1.Items.Add(Item17)
        Item17.SubItems.Add("25B0")
        Item17.SubItems.Add("BLACK PARALLELOGRAM")

        Dim Item18 As New ListViewItem("▱")
        ListViewG1.Items.Add(Item18)
        Item18.SubItems.Add("25B1")
        Item18.SubItems.Add("WHITE PARALLELOGRAM")

        ' Item19 has offset 18 = 0x12, giving 0x25B2. From here the triangles run by direction:
        ' up, right, down, left. Each direction has black, white, small black and small white rows
        ' in that order.
        Dim Item19 As New ListViewItem("▲")
        ListViewG1.Items.Add(Item19)
        Item19.SubItems.Add("25B2")
        Item19.SubItems.Add("BLACK UP-POINTING TRIANGLE")

        Dim Item20 As New ListViewItem("△")
        ListViewG1.Items.Add(Item20)
        Item20.SubItems.Add("25B3")
        Item20.SubItems.Add("WHITE UP-POINTING TRIANGLE")

        Dim Item21 As New ListViewItem("▴")
        ListViewG1.Items.Add(Item21)
        Item21.SubItems.Add("25B4")
        Item21.SubItems.Add("BLACK UP-POINTING SMALL TRIANGLE")

        Dim Item22 As New ListViewItem("▵")
        ListViewG1.Items.Add(Item22)
        Item22.SubItems.Add("25B5")
        Item22.SubItems.Add("WHITE UP-POINTING SMALL TRIANGLE")

        Dim Item23 As New ListViewItem("▶")
        ListViewG1.Items.Add(Item23)
        Item23.SubItems.Add("25B6")
        Item23.SubItems.Add("BLACK RIGHT-POINTING TRIANGLE")

        Dim Item24 As New ListViewItem("▷")
        ListViewG1.Items.Add(Item24)
        Item24.SubItems.Add("25B7")
        Item24.SubItems.Add("WHITE RIGHT-POINTING TRIANGLE")

        Dim Item25 As New ListViewItem("▸")
        ListViewG1.Items.Add(Item25)
        Item25.SubItems.Add("25B8")
        Item25.SubItems.Add("BLACK RIGHT-POINTING SMALL TRIANGLE")

        Dim Item26 As New ListViewItem("▹")
        ListViewG1.Items.Add(Item26)
        Item26.SubItems.Add("25B9")
        Item26.SubItems.Add("WHITE RIGHT-POINTING SMALL TRIANGLE")

        ' Item27 has offset 26 = 0x1A, giving 0x25BA. Only the right-pointing and left-pointing
        ' groups carry a black and white pointer pair after their four triangles. The down group
        ' at 25BC to 25BF has none, so it is followed directly by the left group.
        Dim Item27 As New ListViewItem("►")
        ListViewG1.Items.Add(Item27)
        Item27.SubItems.Add("25BA")
        Item27.SubItems.Add("BLACK RIGHT-POINTING POINTER")

        Dim Item28 As New ListViewItem("▻")
        ListViewG1.Items.Add(Item28)
        Item28.SubItems.Add("25BB")
        Item28.SubItems.Add("WHITE RIGHT-POINTING POINTER")

        Dim Item29 As New ListViewItem("▼")
        ListViewG1.Items.Add(Item29)
        Item29.SubItems.Add("25BC")
        Item29.SubItems.Add("BLACK DOWN-POINTING TRIANGLE")

        Dim Item30 As New ListViewItem("▽")
        ListViewG1.Items.Add(Item30)
        Item30.SubItems.Add("25BD")
        Item30.SubItems.Add("WHITE DOWN-POINTING TRIANGLE")

        Dim Item31 As New ListViewItem("▾")
        ListViewG1.Items.Add(Item31)
        Item31.SubItems.Add("25BE")
        Item31.SubItems.Add("BLACK DOWN-POINTING SMALL TRIANGLE")

        Dim Item32 As New ListViewItem("▿")
        ListViewG1.Items.Add(Item32)
        Item32.SubItems.Add("25BF")
        Item32.SubItems.Add("WHITE DOWN-POINTING SMALL TRIANGLE")

        Dim Item33 As New ListViewItem("◀")
        ListViewG1.Items.Add(Item33)
        Item33.SubItems.Add("25C0")
        Item33.SubItems.Add("BLACK LEFT-POINTING TRIANGLE")

        Dim Item34 As New ListViewItem("◁")
        ListViewG1.Items.Add(Item34)
        Item34.SubItems.Add("25C1")
        Item34.SubItems.Add("WHITE LEFT-POINTING TRIANGLE")

        Dim Item35 As New ListViewItem("◂")
        ListViewG1.Items.Add(Item35)
        Item35.SubItems.Add("25C2")
        Item35.SubItems.Add("BLACK LEFT-POINTING SMALL TRIANGLE")

        Dim Item36 As New ListViewItem("◃")
        ListViewG1.Items.Add(Item36)
        Item36.SubItems.Add("25C3")
        Item36.SubItems.Add("WHITE LEFT-POINTING SMALL TRIANGLE")

        Dim Item37 As New ListViewItem("◄")
        ListViewG1.Items.Add(Item37)
        Item37.SubItems.Add("25C4")
        Item37.SubItems.Add("BLACK LEFT-POINTING POINTER")

        Dim Item38 As New ListViewItem("◅")
        ListViewG1.Items.Add(Item38)
        Item38.SubItems.Add("25C5")
        Item38.SubItems.Add("WHITE LEFT-POINTING POINTER")

        ' Item39 has offset 38 = 0x26, giving 0x25C6. The diamond rows end at 25C8, and the next
        ' two rows are single shapes that belong to no pair.
        Dim Item39 As New ListViewItem("◆")
        ListViewG1.Items.Add(Item39)
        Item39.SubItems.Add("25C6")
        Item39.SubItems.Add("BLACK DIAMOND")

        Dim Item40 As New ListViewItem("◇")
        ListViewG1.Items.Add(Item40)
        Item40.SubItems.Add("25C7")
        Item40.SubItems.Add("WHITE DIAMOND")

        Dim Item41 As New ListViewItem("◈")
        ListViewG1.Items.Add(Item41)
        Item41.SubItems.Add("25C8")
        Item41.SubItems.Add("WHITE DIAMOND CONTAINING BLACK SMALL DIAMOND")

        ' Item42 has offset 41 = 0x29, giving 0x25C9. This row is a handy spot check that the hex
        ' text, the glyph and the item number still agree after an edit.
        Dim Item42 As New ListViewItem("◉")
        ListViewG1.Items.Add(Item42)
        Item42.SubItems.Add("25C9")
        Item42.SubItems.Add("FISHEYE")

        Dim Item43 As New ListViewItem("◊")
        ListViewG1.Items.Add(Item43)
        Item43.SubItems.Add("25CA")
        Item43.SubItems.Add("LOZENGE")

        ' Item44 has offset 43 = 0x2B, giving 0x25CB. The circle rows are not grouped by colour:
        ' white, dotted, filled and black variants alternate as the code points dictate.
        Dim Item44 As New ListViewItem("○")
        ListViewG1.Items.Add(Item44)
        Item44.SubItems.Add("25CB")
        Item44.SubItems.Add("WHITE CIRCLE")

        Dim Item45 As New ListViewItem("◌")
        ListViewG1.Items.Add(Item45)
        Item45.SubItems.Add("25CC")
        Item45.SubItems.Add("DOTTED CIRCLE")

        Dim Item46 As New ListViewItem("◍")
        ListViewG1.Items.Add(Item46)
        Item46.SubItems.Add("25CD")
        Item46.SubItems.Add("CIRCLE WITH VERTICAL FILL")

        Dim Item47 As New ListViewItem("◎")
        ListViewG1.Items.Add(Item47)
        Item47.SubItems.Add("25CE")
        Item47.SubItems.Add("BULLSEYE")

        Dim Item48 As New ListViewItem("●")
        ListViewG1.Items.Add(Item48)
        Item48.SubItems.Add("25CF")
        Item48.SubItems.Add("BLACK CIRCLE")

        ' Item49 has offset 48 = 0x30, giving 0x25D0. The four half-black circles that follow name
        ' the black half as left, right, lower, then upper, which is code-point order rather than
        ' a rotation.
        Dim Item49 As New ListViewItem("◐")
        ListViewG1.Items.Add(Item49)
        Item49.SubItems.Add("25D0")
        Item49.SubItems.Add("CIRCLE WITH LEFT HALF BLACK")

        Dim Item50 As New ListViewItem("◑")
        ListViewG1.Items.Add(Item50)
        Item50.SubItems.Add("25D1")
        Item50.SubItems.Add("CIRCLE WITH RIGHT HALF BLACK")

        Dim Item51 As New ListViewItem("◒")
        ListViewG1.Items.Add(Item51)
        Item51.SubItems.Add("25D2")
        Item51.SubItems.Add("CIRCLE WITH LOWER HALF BLACK")

        Dim Item52 As New ListViewItem("◓")
        ListViewG1.Items.Add(Item52)
        Item52.SubItems.Add("25D3")
        Item52.SubItems.Add("CIRCLE WITH UPPER HALF BLACK")

        Dim Item53 As New ListViewItem("◔")
        ListViewG1.Items.Add(Item53)
        Item53.SubItems.Add("25D4")
        Item53.SubItems.Add("CIRCLE WITH UPPER RIGHT QUADRANT BLACK")

        Dim Item54 As New ListViewItem("◕")
        ListViewG1.Items.Add(Item54)
        Item54.SubItems.Add("25D5")
        Item54.SubItems.Add("CIRCLE WITH ALL BUT UPPER LEFT QUADRANT BLACK")

        Dim Item55 As New ListViewItem("◖")
        ListViewG1.Items.Add(Item55)
        Item55.SubItems.Add("25D6")
        Item55.SubItems.Add("LEFT HALF BLACK CIRCLE")

        Dim Item56 As New ListViewItem("◗")
        ListViewG1.Items.Add(Item56)
        Item56.SubItems.Add("25D7")
        Item56.SubItems.Add("RIGHT HALF BLACK CIRCLE")

        ' Item57 has offset 56 = 0x38, giving 0x25D8. The inverse rows keep the same three-column
        ' layout even though the glyphs are drawn light on dark.
        Dim Item57 As New ListViewItem("◘")
        ListViewG1.Items.Add(Item57)
        Item57.SubItems.Add("25D8")
        Item57.SubItems.Add("INVERSE BULLET")

        Dim Item58 As New ListViewItem("◙")
        ListViewG1.Items.Add(Item58)
        Item58.SubItems.Add("25D9")
        Item58.SubItems.Add("INVERSE WHITE CIRCLE")

        Dim Item59 As New ListViewItem("◚")
        ListViewG1.Items.Add(Item59)
        Item59.SubItems.Add("25DA")
        Item59.SubItems.Add("UPPER HALF INVERSE WHITE CIRCLE")

        Dim Item60 As New ListViewItem("◛")
        ListViewG1.Items.Add(Item60)
        Item60.SubItems.Add("25DB")
        Item60.SubItems.Add("LOWER HALF INVERSE WHITE CIRCLE")

        ' Item61 has offset 60 = 0x3C, giving 0x25DC. The four arcs go clockwise from the upper
        ' left: upper left, upper right, lower right, lower left.
        Dim Item61 As New ListViewItem("◜")
        ListViewG1.Items.Add(Item61)
        Item61.SubItems.Add("25DC")
        Item61.SubItems.Add("UPPER LEFT QUADRANT CIRCULAR ARC")

        Dim Item62 As New ListViewItem("◝")
        ListViewG1.Items.Add(Item62)
        Item62.SubItems.Add("25DD")
        Item62.SubItems.Add("UPPER RIGHT QUADRANT CIRCULAR ARC")

        Dim Item63 As New ListViewItem("◞")
        ListViewG1.Items.Add(Item63)
        Item63.SubItems.Add("25DE")
        Item63.SubItems.Add("LOWER RIGHT QUADRANT CIRCULAR ARC")

        Dim Item64 As New ListViewItem("◟")
        ListViewG1.Items.Add(Item64)
        Item64.SubItems.Add("25DF")
        Item64.SubItems.Add("LOWER LEFT QUADRANT CIRCULAR ARC")

        Dim Item65 As New ListViewItem("◠")
        ListViewG1.Items.Add(Item65)
        Item65.SubItems.Add("25E0")
        Item65.SubItems.Add("UPPER HALF CIRCLE")

        Dim Item66 As New ListViewItem("◡")
        ListViewG1.Items.Add(Item66)
        Item66.SubItems.Add("25E1")
        Item66.SubItems.Add("LOWER HALF CIRCLE")

        ' Item67 has offset 66 = 0x42, giving 0x25E2. The four black corner triangles go lower
        ' right, lower left, upper left, upper right, so their order is not the same as that of
        ' the arcs above.
        Dim Item67 As New ListViewItem("◢")
        ListViewG1.Items.Add(Item67)
        Item67.SubItems.Add("25E2")
        Item67.SubItems.Add("BLACK LOWER RIGHT TRIANGLE")

        Dim Item68 As New ListViewItem("◣")
        ListViewG1.Items.Add(Item68)
        Item68.SubItems.Add("25E3")
        Item68.SubItems.Add("BLACK LOWER LEFT TRIANGLE")

        Dim Item69 As New ListViewItem("◤")
        ListViewG1.Items.Add(Item69)
        Item69.SubItems.Add("25E4")
        Item69.SubItems.Add("BLACK UPPER LEFT TRIANGLE")

        Dim Item70 As New ListViewItem("◥")
        ListViewG1.Items.Add(Item70)
        Item70.SubItems.Add("25E5")
        Item70.SubItems.Add("BLACK UPPER RIGHT TRIANGLE")

        Dim Item71 As New ListViewItem("◦")
        ListViewG1.Items.Add(Item71)
        Item71.SubItems.Add("25E6")
        Item71.SubItems.Add("WHITE BULLET")

        ' Item72 has offset 71 = 0x47, giving 0x25E7. The half-black squares here are separate
        ' rows from the similar-looking fill squares near the start of the list.
        Dim Item72 As New ListViewItem("◧")
        ListViewG1.Items.Add(Item72)
        Item72.SubItems.Add("25E7")
        Item72.SubItems.Add("SQUARE WITH LEFT HALF BLACK")

        Dim Item73 As New ListViewItem("◨")
        ListViewG1.Items.Add(Item73)
        Item73.SubItems.Add("25E8")
        Item73.SubItems.Add("SQUARE WITH RIGHT HALF BLACK")

        Dim Item74 As New ListViewItem("◩")
        ListViewG1.Items.Add(Item74)
        Item74.SubItems.Add("25E9")
        Item74.SubItems.Add("SQUARE WITH UPPER LEFT DIAGONAL HALF BLACK")

        Dim Item75 As New ListViewItem("◪")
        ListViewG1.Items.Add(Item75)
        Item75.SubItems.Add("25EA")
        Item75.SubItems.Add("SQUARE WITH LOWER RIGHT DIAGONAL HALF BLACK")

        Dim Item76 As New ListViewItem("◫")
        ListViewG1.Items.Add(Item76)
        Item76.SubItems.Add("25EB")
        Item76.SubItems.Add("WHITE SQUARE WITH VERTICAL BISECTING LINE")

        Dim Item77 As New ListViewItem("◬")
        ListViewG1.Items.Add(Item77)
        Item77.SubItems.Add("25EC")
        Item77.SubItems.Add("WHITE UP-POINTING TRIANGLE WITH DOT")

        Dim Item78 As New ListViewItem("◭")
        ListViewG1.Items.Add(Item78)
        Item78.SubItems.Add("25ED")
        Item78.SubItems.Add("UP-POINTING TRIANGLE WITH LEFT HALF BLACK")

        Dim Item79 As New ListViewItem("◮")
        ListViewG1.Items.Add(Item79)
        Item79.SubItems.Add("25EE")
        Item79.SubItems.Add("UP-POINTING TRIANGLE WITH RIGHT HALF BLACK")

        Dim Item80 As New ListViewItem("◯")
        ListViewG1.Items.Add(Item80)
        Item80.SubItems.Add("25EF")
        Item80.SubItems.Add("LARGE CIRCLE")

        ' Item81 has offset 80 = 0x50, giving 0x25F0. The squares and circles with a marked
        ' quadrant both run upper left, lower left, lower right, upper right, which is
        ' counterclockwise.
        Dim Item81 As New ListViewItem("◰")
        ListViewG1.Items.Add(Item81)
        Item81.SubItems.Add("25F0")
        Item81.SubItems.Add("WHITE SQUARE WITH UPPER LEFT QUADRANT")

        Dim Item82 As New ListViewItem("◱")
        ListViewG1.Items.Add(Item82)
        Item82.SubItems.Add("25F1")
        Item82.SubItems.Add("WHITE SQUARE WITH LOWER LEFT QUADRANT")

        Dim Item83 As New ListViewItem("◲")
        ListViewG1.Items.Add(Item83)
        Item83.SubItems.Add("25F2")
        Item83.SubItems.Add("WHITE SQUARE WITH LOWER RIGHT QUADRANT")

        Dim Item84 As New ListViewItem("◳")
        ListViewG1.Items.Add(Item84)
        Item84.SubItems.Add("25F3")
        Item84.SubItems.Add("WHITE SQUARE WITH UPPER RIGHT QUADRANT")

        Dim Item85 As New ListViewItem("◴")
        ListViewG1.Items.Add(Item85)
        Item85.SubItems.Add("25F4")
        Item85.SubItems.Add("WHITE CIRCLE WITH UPPER LEFT QUADRANT")

        Dim Item86 As New ListViewItem("◵")
        ListViewG1.Items.Add(Item86)
        Item86.SubItems.Add("25F5")
        Item86.SubItems.Add("WHITE CIRCLE WITH LOWER LEFT QUADRANT")

        Dim Item87 As New ListViewItem("◶")
        ListViewG1.Items.Add(Item87)
        Item87.SubItems.Add("25F6")
        Item87.SubItems.Add("WHITE CIRCLE WITH LOWER RIGHT QUADRANT")

        Dim Item88 As New ListViewItem("◷")
        ListViewG1.Items.Add(Item88)
        Item88.SubItems.Add("25F7")
        Item88.SubItems.Add("WHITE CIRCLE WITH UPPER RIGHT QUADRANT")

        ' Item89 has offset 88 = 0x58, giving 0x25F8. Only three outline corner triangles appear
        ' here. The fourth, lower right, comes last, after the medium squares, because the list
        ' follows strict code-point order rather than grouping by shape.
        Dim Item89 As New ListViewItem("◸")
        ListViewG1.Items.Add(Item89)
        Item89.SubItems.Add("25F8")
        Item89.SubItems.Add("UPPER LEFT TRIANGLE")

        Dim Item90 As New ListViewItem("◹")
        ListViewG1.Items.Add(Item90)
        Item90.SubItems.Add("25F9")
        Item90.SubItems.Add("UPPER RIGHT TRIANGLE")

        Dim Item91 As New ListViewItem("◺")
        ListViewG1.Items.Add(Item91)
        Item91.SubItems.Add("25FA")
        Item91.SubItems.Add("LOWER LEFT TRIANGLE")

        ' Item92 has offset 91 = 0x5B, giving 0x25FB. The medium squares alternate white then
        ' black, first at medium size and then at medium-small size.
        Dim Item92 As New ListViewItem("◻")
        ListViewG1.Items.Add(Item92)
        Item92.SubItems.Add("25FB")
        Item92.SubItems.Add("WHITE MEDIUM SQUARE")

        Dim Item93 As New ListViewItem("◼")
        ListViewG1.Items.Add(Item93)
        Item93.SubItems.Add("25FC")
        Item93.SubItems.Add("BLACK MEDIUM SQUARE")

        Dim Item94 As New ListViewItem("◽")
        ListViewG1.Items.Add(Item94)
        Item94.SubItems.Add("25FD")
        Item94.SubItems.Add("WHITE MEDIUM SMALL SQUARE")

        Dim Item95 As New ListViewItem("◾")
        ListViewG1.Items.Add(Item95)
        Item95.SubItems.Add("25FE")
        Item95.SubItems.Add("BLACK MEDIUM SMALL SQUARE")

        ' Item96 has offset 95 = 0x5F, giving 0x25FF, the last code point of the run. It brings
        ' the row count to the 96 stated for the method.
        Dim Item96 As New ListViewItem("◿")
        ListViewG1.Items.Add(Item96)
        Item96.SubItems.Add("25FF")
        Item96.SubItems.Add("LOWER RIGHT TRIANGLE")
    End Sub

End Class
