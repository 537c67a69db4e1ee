' Fills the list view ListViewG1 with a reference table of the Unicode Letterlike Symbols block,
' with one row for each code point from U+2100 through U+214F, 80 rows in ascending order. The
' single method xLetterLike builds every row the same way. The character itself becomes the item
' text, then the four-digit uppercase hex code point and the standard character name are added as
' sub-items. Nothing is read back or cleared, so the list view must already exist with its columns
' set up before the call. Calling it again adds a second copy of every row.
Partial Public Class Form1g
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs straight through with no branching and no input: 80 blocks of four statements, one per
    ''' code point. It never clears ListViewG1.Items, so rows pile up after any that are already
    ''' there, and a caller that wants only this block should clear the list first. If ListViewG1 is
    ''' Nothing when this runs, the first Items.Add raises a NullReferenceException and no rows are
    ''' added. In Details view all three values show only if the control defines at least three
    ''' columns; sub-items beyond the column count are kept but not displayed.
    ''' </summary>
    Public Sub xLetterLike()
        ' The constructor argument sets the item's Text, which is also SubItems(0), so the
        ' character fills the first column. For this row SubItems(0) holds the symbol, SubItems(1)
        ' becomes "2100" and SubItems(2) becomes "ACCOUNT OF".
        Dim item2100 As New ListViewItem("℀")
        ' The item goes into the list before its sub-items are added. The collection holds this
        ' same ListViewItem reference, so the SubItems.Add calls that follow still appear in the
        ' row.
        ListViewG1.Items.Add(item2100)
        ' The code point is stored as a bare four-digit uppercase hex string with no U+ or &H
        ' prefix. Because it is text rather than a number, convert it back with Convert.ToInt32(s,
        ' 16); for example "2100" gives 8448, and ChrW(8448) returns the same character as the
        ' item text.
        item2100.SubItems.Add("2100")
        ' The third column holds the standard Unicode character name in its official uppercase
        ' form.
        item2100.SubItems.Add("ACCOUNT OF")

        Dim item2101 As New ListViewItem("℁")
        ListViewG1.Items.Add(item2101)
        item2101.SubItems.Add("2101")
        item2101.SubItems.Add("ADDRESSED TO THE SUBJECT")

        Dim item2102 As New ListViewItem("ℂ")
        ListViewG1.Items.Add(item2102)
        item2102.SubItems.Add("2102")
        item2102.SubItems.Add("DOUBLE-STRUCK CAPITAL C")

        Dim item2103 As New ListViewItem("℃")
        ListViewG1.Items.Add(item2103)
        item2103.SubItems.Add("2103")
        item2103.SubItems.Add("DEGREE CELSIUS")

        Dim item2104 As New ListViewItem("℄")
        ListViewG1.Items.Add(item2104)
        item2104.SubItems.Add("2104")
        item2104.SubItems.Add("CENTRE LINE SYMBOL")

        Dim item2105 As New ListViewItem("℅")
        ListViewG1.Items.Add(item2105)
        item2105.SubItems.Add("2105")
        item2105.SubItems.Add("CARE OF")

        Dim item2106 As New ListViewItem("℆")
        ListViewG1.Items.Add(item2106)
        item2106.SubItems.Add("2106")
        item2106.SubItems.Add("CADA UNA")

        Dim item2107 As New ListViewItem("ℇ")
        ListViewG1.Items.Add(item2107)
        item2107.SubItems.Add("2107")
        item2107.SubItems.Add("EULER CONSTANT")

        Dim item2108 As New ListViewItem("℈")
        ListViewG1.Items.Add(item2108)
        item2108.SubItems.Add("2108")
        item2108.SubItems.Add("SCRUPLE")

        Dim item2109 As New ListViewItem("℉")
        ListViewG1.Items.Add(item2109)
        item2109.SubItems.Add("2109")
        item2109.SubItems.Add("DEGREE FAHRENHEIT")

        ' This is the first code that contains a hex letter. Both the variable names and the code
        ' strings follow hex digits, so item210A comes after item2109, not item2110. If the rows
        ' are sorted as text, "2109" still comes before "210A" because digit characters order
        ' before letters, so text order matches numeric order for these equal-length strings.
        Dim item210A As New ListViewItem("ℊ")
        ListViewG1.Items.Add(item210A)
        item210A.SubItems.Add("210A")
        item210A.SubItems.Add("SCRIPT SMALL G")

        Dim item210B As New ListViewItem("ℋ")
        ListViewG1.Items.Add(item210B)
        item210B.SubItems.Add("210B")
        item210B.SubItems.Add("SCRIPT CAPITAL H")

        Dim item210C As New ListViewItem("ℌ")
        ListViewG1.Items.Add(item210C)
        item210C.SubItems.Add("210C")
        item210C.SubItems.Add("BLACK-LETTER CAPITAL H")

        Dim item210D As New ListViewItem("ℍ")
        ListViewG1.Items.Add(item210D)
        item210D.SubItems.Add("210D")
        item210D.SubItems.Add("DOUBLE-STRUCK CAPITAL H")

        Dim item210E As New ListViewItem("ℎ")
        ListViewG1.Items.Add(item210E)
        item210E.SubItems.Add("210E")
        item210E.SubItems.Add("PLANCK CONSTANT")

        Dim item210F As New ListViewItem("ℏ")
        ListViewG1.Items.Add(item210F)
        item210F.SubItems.Add("210F")
        item210F.SubItems.Add("PLANCK CONSTANT OVER TWO PI")

        Dim item2110 As New ListViewItem("ℐ")
        ListViewG1.Items.Add(item2110)
        item2110.SubItems.Add("2110")
        item2110.SubItems.Add("SCRIPT CAPITAL I")

        Dim item2111 As New ListViewItem("ℑ")
        ListViewG1.Items.Add(item2111)
        item2111.SubItems.Add("2111")
        item2111.SubItems.Add("BLACK-LETTER CAPITAL I")

        Dim item2112 As New ListViewItem("ℒ")
        ListViewG1.Items.Add(item2112)
        item2112.SubItems.Add("2112")
        item2112.SubItems.Add("SCRIPT CAPITAL L")

        Dim item2113 As New ListViewItem("ℓ")
        ListViewG1.Items.Add(item2113)
        item2113.SubItems.Add("2113")
        item2113.SubItems.Add("SCRIPT SMALL L")

        Dim item2114 As New ListViewItem("℔")
        ListViewG1.Items.Add(item2114)
        item2114.SubItems.Add("2114")
        item2114.SubItems.Add("L B BAR SYMBOL")

        Dim item2115 As New ListViewItem("ℕ")
        ListViewG1.Items.Add(item2115)
        item2115.SubItems.Add("2115")
        item2115.SubItems.Add("DOUBLE-STRUCK CAPITAL N")

        Dim item2116 As New ListViewItem("№")
        ListViewG1.Items.Add(item2116)
        item2116.SubItems.Add("2116")
        item2116.SubItems.Add("NUMERO SIGN")

        Dim item2117 As New ListViewItem("℗")
        ListViewG1.Items.Add(item2117)
        item2117.SubItems.Add("2117")
        item2117.SubItems.Add("SOUND RECORDING COPYRIGHT")

        Dim item2118 As New ListViewItem("℘")
        ListViewG1.Items.Add(item2118)
        item2118.SubItems.Add("2118")
        item2118.SubItems.Add("SCRIPT CAPITAL P")

        Dim item2119 As New ListViewItem("ℙ")
        ListViewG1.Items.Add(item2119)
        item2119.SubItems.Add("2119")
        item2119.SubItems.Add("DOUBLE-STRUCK CAPITAL P")

        Dim item211A As New ListViewItem("ℚ")
        ListViewG1.Items.Add(item211A)
        item211A.SubItems.Add("211A")
        item211A.SubItems.Add("DOUBLE-STRUCK CAPITAL Q")

        Dim item211B As New ListViewItem("ℛ")
        ListViewG1.Items.Add(item211B)
        item211B.SubItems.Add("211B")
        item211B.SubItems.Add("SCRIPT CAPITAL R")

        Dim item211C As New ListViewItem("ℜ")
        ListViewG1.Items.Add(item211C)
        item211C.SubItems.Add("211C")
        item211C.SubItems.Add("BLACK-LETTER CAPITAL R")

        Dim item211D As New ListViewItem("ℝ")
        ListViewG1.Items.Add(item211D)
        item211D.SubItems.Add("211D")
        item211D.SubItems.Add("DOUBLE-STRUCK CAPITAL R")

        Dim item211E As New ListViewItem("℞")
        ListViewG1.Items.Add(item211E)
        item211E.SubItems.Add("211E")
        item211E.SubItems.Add("PRESCRIPTION TAKE")

        Dim item211F As New ListViewItem("℟")
        ListViewG1.Items.Add(item211F)
        item211F.SubItems.Add("211F")
        item211F.SubItems.Add("RESPONSE")

        Dim item2120 As New ListViewItem("℠")
        ListViewG1.Items.Add(item2120)
        item2120.SubItems.Add("2120")
        item2120.SubItems.Add("SERVICE MARK")

        Dim item2121 As New ListViewItem("℡")
        ListViewG1.Items.Add(item2121)
        item2121.SubItems.Add("2121")
        item2121.SubItems.Add("TELEPHONE SIGN")

        Dim item2122 As New ListViewItem("™")
        ListViewG1.Items.Add(item2122)
        item2122.SubItems.Add("2122")
        item2122.SubItems.Add("TRADE MARK SIGN")

        Dim item2123 As New ListViewItem("℣")
        ListViewG1.Items.Add(item2123)
        item2123.SubItems.Add("2123")
        item2123.SubItems.Add("VERSICLE")

        Dim item2124 As New ListViewItem("ℤ")
        ListViewG1.Items.Add(item2124)
        item2124.SubItems.Add("2124")
        item2124.SubItems.Add("DOUBLE-STRUCK CAPITAL Z")

        Dim item2125 As New ListViewItem("℥")
        ListViewG1.Items.Add(item2125)
        item2125.SubItems.Add("2125")
        item2125.SubItems.Add("OUNCE SIGN")

        ' The ohm, Kelvin and angstrom signs in this block have canonical equivalents among
        ' ordinary letters, so Unicode normalization with String.Normalize turns them into those
        ' letters. Code that normalizes the item text before comparing or looking it up will not
        ' find these rows by their own characters. The code column still identifies them.
        Dim item2126 As New ListViewItem("Ω")
        ListViewG1.Items.Add(item2126)
        item2126.SubItems.Add("2126")
        item2126.SubItems.Add("OHM SIGN")

        Dim item2127 As New ListViewItem("℧")
        ListViewG1.Items.Add(item2127)
        item2127.SubItems.Add("2127")
        item2127.SubItems.Add("INVERTED OHM SIGN")

        Dim item2128 As New ListViewItem("ℨ")
        ListViewG1.Items.Add(item2128)
        item2128.SubItems.Add("2128")
        item2128.SubItems.Add("BLACK-LETTER CAPITAL Z")

        Dim item2129 As New ListViewItem("℩")
        ListViewG1.Items.Add(item2129)
        item2129.SubItems.Add("2129")
        item2129.SubItems.Add("TURNED GREEK SMALL LETTER IOTA")

        ' In many fonts this glyph looks the same as a Latin capital K. A user reading only the
        ' first column cannot tell the two apart, so the second and third columns carry the
        ' difference.
        Dim item212A As New ListViewItem("K")
        ListViewG1.Items.Add(item212A)
        item212A.SubItems.Add("212A")
        item212A.SubItems.Add("KELVIN SIGN")

        ' This row is in the same situation as the Kelvin row. The glyph can look identical to the
        ' ordinary letter, and the code and name columns are what set it apart.
        Dim item212B As New ListViewItem("Å")
        ListViewG1.Items.Add(item212B)
        item212B.SubItems.Add("212B")
        item212B.SubItems.Add("ANGSTROM SIGN")

        Dim item212C As New ListViewItem("ℬ")
        ListViewG1.Items.Add(item212C)
        item212C.SubItems.Add("212C")
        item212C.SubItems.Add("SCRIPT CAPITAL B")

        Dim item212D As New ListViewItem("ℭ")
        ListViewG1.Items.Add(item212D)
        item212D.SubItems.Add("212D")
        item212D.SubItems.Add("BLACK-LETTER CAPITAL C")

        Dim item212E As New ListViewItem("℮")
        ListViewG1.Items.Add(item212E)
        item212E.SubItems.Add("212E")
        item212E.SubItems.Add("ESTIMATED SYMBOL")

        Dim item212F As New ListViewItem("ℯ")
        ListViewG1.Items.Add(item212F)
        item212F.SubItems.Add("212F")
        item212F.SubItems.Add("SCRIPT SMALL E")

        Dim item2130 As New ListViewItem("ℰ")
        ListViewG1.Items.Add(item2130)
        item2130.SubItems.Add("2130")
        item2130.SubItems.Add("SCRIPT CAPITAL E")

        Dim item2131 As New ListViewItem("ℱ")
        ListViewG1.Items.Add(item2131)
        item2131.SubItems.Add("2131")
        item2131.SubItems.Add("SCRIPT CAPITAL F")

        Dim item2132 As New ListViewItem("Ⅎ")
        ListViewG1.Items.Add(item2132)
        item2132.SubItems.Add("2132")
        item2132.SubItems.Add("TURNED CAPITAL F")

        Dim item2133 As New ListViewItem("ℳ")
        ListViewG1.Items.Add(item2133)
        item2133.SubItems.Add("2133")
        item2133.SubItems.Add("SCRIPT CAPITAL M")

        Dim item2134 As New ListViewItem("ℴ")
        ListViewG1.Items.Add(item2134)
        item2134.SubItems.Add("2134")
        item2134.SubItems.Add("SCRIPT SMALL O")

        Dim item2135 As New ListViewItem("ℵ")
        ListViewG1.Items.Add(item2135)
        item2135.SubItems.Add("2135")
        item2135.SubItems.Add("ALEF SYMBOL")

        Dim item2136 As New ListViewItem("ℶ")
        ListViewG1.Items.Add(item2136)
        item2136.SubItems.Add("2136")
        item2136.SubItems.Add("BET SYMBOL")

        Dim item2137 As New ListViewItem("ℷ")
        ListViewG1.Items.Add(item2137)
        item2137.SubItems.Add("2137")
        item2137.SubItems.Add("GIMEL SYMBOL")

        Dim item2138 As New ListViewItem("ℸ")
        ListViewG1.Items.Add(item2138)
        item2138.SubItems.Add("2138")
        item2138.SubItems.Add("DALET SYMBOL")

        Dim item2139 As New ListViewItem("ℹ")
        ListViewG1.Items.Add(item2139)
        item2139.SubItems.Add("2139")
        item2139.SubItems.Add("INFORMATION SOURCE")

        Dim item213A As New ListViewItem("℺")
        ListViewG1.Items.Add(item213A)
        item213A.SubItems.Add("213A")
        item213A.SubItems.Add("ROTATED CAPITAL Q")

        Dim item213B As New ListViewItem("℻")
        ListViewG1.Items.Add(item213B)
        item213B.SubItems.Add("213B")
        item213B.SubItems.Add("FACSIMILE SIGN")

        Dim item213C As New ListViewItem("ℼ")
        ListViewG1.Items.Add(item213C)
        item213C.SubItems.Add("213C")
        item213C.SubItems.Add("DOUBLE-STRUCK SMALL PI")

        Dim item213D As New ListViewItem("ℽ")
        ListViewG1.Items.Add(item213D)
        item213D.SubItems.Add("213D")
        item213D.SubItems.Add("DOUBLE-STRUCK SMALL GAMMA")

        Dim item213E As New ListViewItem("ℾ")
        ListViewG1.Items.Add(item213E)
        item213E.SubItems.Add("213E")
        item213E.SubItems.Add("DOUBLE-STRUCK CAPITAL GAMMA")

        Dim item213F As New ListViewItem("ℿ")
        ListViewG1.Items.Add(item213F)
        item213F.SubItems.Add("213F")
        item213F.SubItems.Add("DOUBLE-STRUCK CAPITAL PI")

        ' The rows continue from U+213F into U+2140 without a gap. Every code point from 2100 to
        ' 214F has exactly one row, so this method adds 80 entries (0x2150 minus 0x2100 is 0x50,
        ' which is 80).
        Dim item2140 As New ListViewItem("⅀")
        ListViewG1.Items.Add(item2140)
        item2140.SubItems.Add("2140")
        item2140.SubItems.Add("DOUBLE-STRUCK N-ARY SUMMATION")

        Dim item2141 As New ListViewItem("⅁")
        ListViewG1.Items.Add(item2141)
        item2141.SubItems.Add("2141")
        item2141.SubItems.Add("TURNED SANS-SERIF CAPITAL G")

        Dim item2142 As New ListViewItem("⅂")
        ListViewG1.Items.Add(item2142)
        item2142.SubItems.Add("2142")
        item2142.SubItems.Add("TURNED SANS-SERIF CAPITAL L")

        Dim item2143 As New ListViewItem("⅃")
        ListViewG1.Items.Add(item2143)
        item2143.SubItems.Add("2143")
        item2143.SubItems.Add("REVERSED SANS-SERIF CAPITAL L")

        Dim item2144 As New ListViewItem("⅄")
        ListViewG1.Items.Add(item2144)
        item2144.SubItems.Add("2144")
        item2144.SubItems.Add("TURNED SANS-SERIF CAPITAL Y")

        ' Rows U+2145 through U+2149 are italic double-struck letters. With a font that lacks
        ' them, the first column may show a fallback or empty box, while the name column still
        ' reads correctly.
        Dim item2145 As New ListViewItem("ⅅ")
        ListViewG1.Items.Add(item2145)
        item2145.SubItems.Add("2145")
        item2145.SubItems.Add("DOUBLE-STRUCK ITALIC CAPITAL D")

        Dim item2146 As New ListViewItem("ⅆ")
        ListViewG1.Items.Add(item2146)
        item2146.SubItems.Add("2146")
        item2146.SubItems.Add("DOUBLE-STRUCK ITALIC SMALL D")

        Dim item2147 As New ListViewItem("ⅇ")
        ListViewG1.Items.Add(item2147)
        item2147.SubItems.Add("2147")
        item2147.SubItems.Add("DOUBLE-STRUCK ITALIC SMALL E")

        Dim item2148 As New ListViewItem("ⅈ")
        ListViewG1.Items.Add(item2148)
        item2148.SubItems.Add("2148")
        item2148.SubItems.Add("DOUBLE-STRUCK ITALIC SMALL I")

        Dim item2149 As New ListViewItem("ⅉ")
        ListViewG1.Items.Add(item2149)
        item2149.SubItems.Add("2149")
        item2149.SubItems.Add("DOUBLE-STRUCK ITALIC SMALL J")

        Dim item214A As New ListViewItem("⅊")
        ListViewG1.Items.Add(item214A)
        item214A.SubItems.Add("214A")
        item214A.SubItems.Add("PROPERTY LINE")

        Dim item214B As New ListViewItem("⅋")
        ListViewG1.Items.Add(item214B)
        item214B.SubItems.Add("214B")
        item214B.SubItems.Add("TURNED AMPERSAND")

        Dim item214C As New ListViewItem("⅌")
        ListViewG1.Items.Add(item214C)
        item214C.SubItems.Add("214C")
        item214C.SubItems.Add("PER SIGN")

        Dim item214D As New ListViewItem("⅍")
        ListViewG1.Items.Add(item214D)
        item214D.SubItems.Add("214D")
        item214D.SubItems.Add("AKTIESELSKAB")

        Dim item214E As New ListViewItem("ⅎ")
        ListViewG1.Items.Add(item214E)
        item214E.SubItems.Add("214E")
        item214E.SubItems.Add("TURNED SMALL F")

        ' This is the last row of the block, and the range ends at 214F. Any code point added from
        ' the following block belongs after this entry to keep the rows in ascending order.
        Dim item214F As New ListViewItem("⅏")
        ListViewG1.Items.Add(item214F)
        item214F.SubItems.Add("214F")
        item214F.SubItems.Add("SYMBOL FOR SAMARITAN SOURCE")


    End Sub

End Class
