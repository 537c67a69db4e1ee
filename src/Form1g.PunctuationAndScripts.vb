' Fills the list control ListViewG1 with one reference row per Unicode character in two runs: 2000
' to 2064 from xPunctuat, and 2070 to 2094 from xSubscrSuperscr. Each row holds the character as
' its item text, then two subitems: the four-digit hexadecimal code and the character name. The
' list therefore needs at least three columns in details view for every cell to show. Neither
' method clears the list first, so rows are appended after whatever is already there, and calling
' a method twice adds every one of its rows twice. The two methods share no state except
' ListViewG1, so they can be called in either order, and that order decides which range comes
' first.
Partial Public Class Form1g
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends 101 rows, one for each code point from 2000 through 2064 in ascending order. Every
    ''' block repeats the same four steps: build the item from the character, add it to the list,
    ''' add the hex text, then add the name.
    ''' </summary>
    Public Sub xPunctuat()

        ' ChrW(&H2000) turns the hexadecimal literal into a single Char, which becomes the
        ' one-character item text. This form is used for invisible characters such as these
        ' spaces, so the code point is readable in the source rather than hidden inside an
        ' apparently blank string.
        Dim item2000 As New ListViewItem(ChrW(&H2000)) 'a space
        ' The item goes into the list before it has any subitems. This works because the
        ' collection holds this same object, so the SubItems.Add calls that follow fill columns 1
        ' and 2 of the row that is already displayed.
        ListViewG1.Items.Add(item2000)
        ' The hex text is a separate literal and is not computed from the character. If either one
        ' is edited, the other must be changed by hand, or the row will pair a glyph with a code
        ' that does not belong to it.
        item2000.SubItems.Add("2000")
        ' The name goes into column 2. Because every block supplies both subitems, all rows have
        ' the same three cells and the columns stay aligned.
        item2000.SubItems.Add("EN QUAD")

        Dim item2001 As New ListViewItem(ChrW(&H2001)) 'a space
        ListViewG1.Items.Add(item2001)
        item2001.SubItems.Add("2001")
        item2001.SubItems.Add("EM QUAD")

        Dim item2002 As New ListViewItem(ChrW(&H2002)) 'a space
        ListViewG1.Items.Add(item2002)
        item2002.SubItems.Add("2002")
        item2002.SubItems.Add("EN SPACE")

        Dim item2003 As New ListViewItem(ChrW(&H2003)) 'a space
        ListViewG1.Items.Add(item2003)
        item2003.SubItems.Add("2003")
        item2003.SubItems.Add("EM SPACE")

        Dim item2004 As New ListViewItem(ChrW(&H2004)) 'a space
        ListViewG1.Items.Add(item2004)
        item2004.SubItems.Add("2004")
        item2004.SubItems.Add("THREE-PER-EM SPACE")

        Dim item2005 As New ListViewItem(ChrW(&H2005)) ' a space
        ListViewG1.Items.Add(item2005)
        item2005.SubItems.Add("2005")
        item2005.SubItems.Add("FOUR-PER-EM SPACE")

        Dim item2006 As New ListViewItem(ChrW(&H2006)) ' a space
        ListViewG1.Items.Add(item2006)
        item2006.SubItems.Add("2006")
        item2006.SubItems.Add("SIX-PER-EM SPACE")

        Dim item2007 As New ListViewItem(ChrW(&H2007)) 'a space
        ListViewG1.Items.Add(item2007)
        item2007.SubItems.Add("2007")
        item2007.SubItems.Add("FIGURE SPACE")

        Dim item2008 As New ListViewItem(ChrW(&H2008)) 'a space
        ListViewG1.Items.Add(item2008)
        item2008.SubItems.Add("2008")
        item2008.SubItems.Add("PUNCTUATION SPACE")


        Dim item2009 As New ListViewItem(ChrW(&H2009)) 'a space
        ListViewG1.Items.Add(item2009)
        item2009.SubItems.Add("2009")
        item2009.SubItems.Add("THIN SPACE")

        Dim item200A As New ListViewItem(ChrW(&H200A)) 'a space
        ListViewG1.Items.Add(item200A)
        item200A.SubItems.Add("200A")
        item200A.SubItems.Add("HAIR SPACE")


        ' From 200B to 200F the characters are zero-width characters and direction marks that
        ' usually draw nothing. In the first column these rows look empty and can be told apart
        ' only by their code and name cells.
        Dim item200B As New ListViewItem(ChrW(&H200B))
        ListViewG1.Items.Add(item200B)
        item200B.SubItems.Add("200B")
        item200B.SubItems.Add("ZERO WIDTH SPACE")

        Dim item200C As New ListViewItem(ChrW(&H200C))
        ListViewG1.Items.Add(item200C)
        item200C.SubItems.Add("200C")
        item200C.SubItems.Add("ZERO WIDTH NON-JOINER")

        Dim item200D As New ListViewItem(ChrW(&H200D))
        ListViewG1.Items.Add(item200D)
        item200D.SubItems.Add("200D")
        item200D.SubItems.Add("ZERO WIDTH JOINER")

        Dim item200E As New ListViewItem(ChrW(&H200E))
        ListViewG1.Items.Add(item200E)
        item200E.SubItems.Add("200E")
        item200E.SubItems.Add("LEFT-TO-RIGHT MARK")

        Dim item200F As New ListViewItem(ChrW(&H200F))
        ListViewG1.Items.Add(item200F)
        item200F.SubItems.Add("200F")
        item200F.SubItems.Add("RIGHT-TO-LEFT MARK")

        ' From 2010 the visible characters are typed directly as string literals instead of going
        ' through ChrW. The source file's encoding must therefore preserve them, and each literal
        ' must stay matched to the hex text two statements below it.
        Dim item2010 As New ListViewItem("‐")
        ListViewG1.Items.Add(item2010)
        item2010.SubItems.Add("2010")
        item2010.SubItems.Add("HYPHEN")

        Dim item2011 As New ListViewItem("‑")
        ListViewG1.Items.Add(item2011)
        item2011.SubItems.Add("2011")
        item2011.SubItems.Add("NON-BREAKING HYPHEN")


        Dim item2012 As New ListViewItem("‒")
        ListViewG1.Items.Add(item2012)
        item2012.SubItems.Add("2012")
        item2012.SubItems.Add("FIGURE DASH")

        ' The en dash here and the em dash in the next block look alike in many fonts, so when
        ' editing, the code and name cells are the dependable way to tell which row is which.
        Dim item2013 As New ListViewItem("–")
        ListViewG1.Items.Add(item2013)
        item2013.SubItems.Add("2013")
        item2013.SubItems.Add("EN DASH")


        Dim item2014 As New ListViewItem("—")
        ListViewG1.Items.Add(item2014)
        item2014.SubItems.Add("2014")
        item2014.SubItems.Add("EM DASH")

        Dim item2015 As New ListViewItem("―")
        ListViewG1.Items.Add(item2015)
        item2015.SubItems.Add("2015")
        item2015.SubItems.Add("HORIZONTAL BAR")

        Dim item2016 As New ListViewItem("‖")
        ListViewG1.Items.Add(item2016)
        item2016.SubItems.Add("2016")
        item2016.SubItems.Add("DOUBLE VERTICAL LINE")


        Dim item2017 As New ListViewItem("‗")
        ListViewG1.Items.Add(item2017)
        item2017.SubItems.Add("2017")
        item2017.SubItems.Add("DOUBLE LOW LINE")


        Dim item2018 As New ListViewItem("‘")
        ListViewG1.Items.Add(item2018)
        item2018.SubItems.Add("2018")
        item2018.SubItems.Add("LEFT SINGLE QUOTATION MARK")


        Dim item2019 As New ListViewItem("’")
        ListViewG1.Items.Add(item2019)
        item2019.SubItems.Add("2019")
        item2019.SubItems.Add("RIGHT SINGLE QUOTATION MARK")


        Dim item201A As New ListViewItem("‚")
        ListViewG1.Items.Add(item201A)
        item201A.SubItems.Add("201A")
        item201A.SubItems.Add("SINGLE LOW-9 QUOTATION MARK")

        Dim item201B As New ListViewItem("‛")
        ListViewG1.Items.Add(item201B)
        item201B.SubItems.Add("201B")
        item201B.SubItems.Add("SINGLE HIGH-REVERSED-9 QUOTATION MARK")


        ' 201C and 201D use ChrW while their single-quote neighbours are literals. The Visual
        ' Basic lexer treats the curly double quotation marks as string delimiters, so writing
        ' either one inside a quoted literal would end or break the string. ChrW avoids that and
        ' gives the same one-character text.
        Dim item201C As New ListViewItem(ChrW(&H201C))
        ListViewG1.Items.Add(item201C)
        item201C.SubItems.Add("201C")
        item201C.SubItems.Add("LEFT DOUBLE QUOTATION MARK")

        Dim item201D As New ListViewItem(ChrW(&H201D))
        ListViewG1.Items.Add(item201D)
        item201D.SubItems.Add("201D")
        item201D.SubItems.Add("RIGHT DOUBLE QUOTATION MARK")

        Dim item201E As New ListViewItem("„")
        ListViewG1.Items.Add(item201E)
        item201E.SubItems.Add("201E")
        item201E.SubItems.Add("DOUBLE LOW-9 QUOTATION MARK")

        Dim item201F As New ListViewItem("‟")
        ListViewG1.Items.Add(item201F)
        item201F.SubItems.Add("201F")
        item201F.SubItems.Add("DOUBLE HIGH-REVERSED-9 QUOTATION MARK")


        Dim item2020 As New ListViewItem("†")
        ListViewG1.Items.Add(item2020)
        item2020.SubItems.Add("2020")
        item2020.SubItems.Add("DAGGER")


        Dim item2021 As New ListViewItem("‡")
        ListViewG1.Items.Add(item2021)
        item2021.SubItems.Add("2021")
        item2021.SubItems.Add("DOUBLE DAGGER")

        Dim item2022 As New ListViewItem("•")
        ListViewG1.Items.Add(item2022)
        item2022.SubItems.Add("2022")
        item2022.SubItems.Add("BULLET")


        Dim item2023 As New ListViewItem("‣")
        ListViewG1.Items.Add(item2023)
        item2023.SubItems.Add("2023")
        item2023.SubItems.Add("TRIANGULAR BULLET")

        Dim item2024 As New ListViewItem("․")
        ListViewG1.Items.Add(item2024)
        item2024.SubItems.Add("2024")
        item2024.SubItems.Add("ONE DOT LEADER")


        Dim item2025 As New ListViewItem("‥")
        ListViewG1.Items.Add(item2025)
        item2025.SubItems.Add("2025")
        item2025.SubItems.Add("TWO DOT LEADER")


        Dim item2026 As New ListViewItem("…")
        ListViewG1.Items.Add(item2026)
        item2026.SubItems.Add("2026")
        item2026.SubItems.Add("HORIZONTAL ELLIPSIS")

        Dim item2027 As New ListViewItem("‧")
        ListViewG1.Items.Add(item2027)
        item2027.SubItems.Add("2027")
        item2027.SubItems.Add("HYPHENATION POINT")

        ' The line and paragraph separators go through ChrW because Visual Basic counts both
        ' characters as line terminators. Typed literally, either one would split the statement
        ' across two source lines.
        Dim item2028 As New ListViewItem(ChrW(&H2028))
        ListViewG1.Items.Add(item2028)
        item2028.SubItems.Add("2028")
        item2028.SubItems.Add("LINE SEPARATOR")

        Dim item2029 As New ListViewItem(ChrW(&H2029))
        ListViewG1.Items.Add(item2029)
        item2029.SubItems.Add("2029")
        item2029.SubItems.Add("PARAGRAPH SEPARATOR")

        ' 202A to 202E are the bidirectional embedding, pop and override controls. Building them
        ' with ChrW keeps the raw control characters out of the source text, where they could
        ' change how the surrounding line is displayed in an editor.
        Dim item202A As New ListViewItem(ChrW(&H202A))
        ListViewG1.Items.Add(item202A)
        item202A.SubItems.Add("202A")
        item202A.SubItems.Add("LEFT-TO-RIGHT EMBEDDING")

        Dim item202B As New ListViewItem(ChrW(&H202B))
        ListViewG1.Items.Add(item202B)
        item202B.SubItems.Add("202B")
        item202B.SubItems.Add("RIGHT-TO-LEFT EMBEDDING")

        Dim item202C As New ListViewItem(ChrW(&H202C))
        ListViewG1.Items.Add(item202C)
        item202C.SubItems.Add("202C")
        item202C.SubItems.Add("POP DIRECTIONAL FORMATTING")

        Dim item202D As New ListViewItem(ChrW(&H202D))
        ListViewG1.Items.Add(item202D)
        item202D.SubItems.Add("202D")
        item202D.SubItems.Add("LEFT-TO-RIGHT OVERRIDE")

        Dim item202E As New ListViewItem(ChrW(&H202E))
        ListViewG1.Items.Add(item202E)
        item202E.SubItems.Add("202E")
        item202E.SubItems.Add("RIGHT-TO-LEFT OVERRIDE")

        ' The narrow no-break space goes back to the ChrW form used for the other spaces in the
        ' 2000 to 200A run, since its glyph is blank like theirs.
        Dim item202F As New ListViewItem(ChrW(&H202F)) 'a space
        ListViewG1.Items.Add(item202F)
        item202F.SubItems.Add("202F")
        item202F.SubItems.Add("NARROW NO-BREAK SPACE")


        ' From 2030 the rows return to literal characters. Literals continue until the invisible
        ' run that starts at 205F.
        Dim item2030 As New ListViewItem("‰")
        ListViewG1.Items.Add(item2030)
        item2030.SubItems.Add("2030")
        item2030.SubItems.Add("PER MILLE SIGN")


        Dim item2031 As New ListViewItem("‱")
        ListViewG1.Items.Add(item2031)
        item2031.SubItems.Add("2031")
        item2031.SubItems.Add("PER TEN THOUSAND SIGN")


        Dim item2032 As New ListViewItem("′")
        ListViewG1.Items.Add(item2032)
        item2032.SubItems.Add("2032")
        item2032.SubItems.Add("PRIME")

        Dim item2033 As New ListViewItem("″")
        ListViewG1.Items.Add(item2033)
        item2033.SubItems.Add("2033")
        item2033.SubItems.Add("DOUBLE PRIME")

        Dim item2034 As New ListViewItem("‴")
        ListViewG1.Items.Add(item2034)
        item2034.SubItems.Add("2034")
        item2034.SubItems.Add("TRIPLE PRIME")


        Dim item2035 As New ListViewItem("‵")
        ListViewG1.Items.Add(item2035)
        item2035.SubItems.Add("2035")
        item2035.SubItems.Add("REVERSED PRIME")

        Dim item2036 As New ListViewItem("‶")
        ListViewG1.Items.Add(item2036)
        item2036.SubItems.Add("2036")
        item2036.SubItems.Add("REVERSED DOUBLE PRIME")

        Dim item2037 As New ListViewItem("‷")
        ListViewG1.Items.Add(item2037)
        item2037.SubItems.Add("2037")
        item2037.SubItems.Add("REVERSED TRIPLE PRIME")


        Dim item2038 As New ListViewItem("‸")
        ListViewG1.Items.Add(item2038)
        item2038.SubItems.Add("2038")
        item2038.SubItems.Add("CARET")

        Dim item2039 As New ListViewItem("‹")
        ListViewG1.Items.Add(item2039)
        item2039.SubItems.Add("2039")
        item2039.SubItems.Add("SINGLE LEFT-POINTING ANGLE QUOTATION MARK")


        Dim item203A As New ListViewItem("›")
        ListViewG1.Items.Add(item203A)
        item203A.SubItems.Add("203A")
        item203A.SubItems.Add("SINGLE RIGHT-POINTING ANGLE QUOTATION MARK")


        Dim item203B As New ListViewItem("※")
        ListViewG1.Items.Add(item203B)
        item203B.SubItems.Add("203B")
        item203B.SubItems.Add("REFERENCE MARK")


        Dim item203C As New ListViewItem("‼")
        ListViewG1.Items.Add(item203C)
        item203C.SubItems.Add("203C")
        item203C.SubItems.Add("DOUBLE EXCLAMATION MARK")

        Dim item203D As New ListViewItem("‽")
        ListViewG1.Items.Add(item203D)
        item203D.SubItems.Add("203D")
        item203D.SubItems.Add("INTERROBANG")


        Dim item203E As New ListViewItem("‾")
        ListViewG1.Items.Add(item203E)
        item203E.SubItems.Add("203E")
        item203E.SubItems.Add("OVERLINE")

        Dim item203F As New ListViewItem("‿")
        ListViewG1.Items.Add(item203F)
        item203F.SubItems.Add("203F")
        item203F.SubItems.Add("UNDERTIE")

        Dim item2040 As New ListViewItem("⁀")
        ListViewG1.Items.Add(item2040)
        item2040.SubItems.Add("2040")
        item2040.SubItems.Add("CHARACTER TIE")


        Dim item2041 As New ListViewItem("⁁")
        ListViewG1.Items.Add(item2041)
        item2041.SubItems.Add("2041")
        item2041.SubItems.Add("CARET INSERTION POINT")

        Dim item2042 As New ListViewItem("⁂")
        ListViewG1.Items.Add(item2042)
        item2042.SubItems.Add("2042")
        item2042.SubItems.Add("ASTERISM")


        Dim item2043 As New ListViewItem("⁃")
        ListViewG1.Items.Add(item2043)
        item2043.SubItems.Add("2043")
        item2043.SubItems.Add("HYPHEN BULLET")


        Dim item2044 As New ListViewItem("⁄")
        ListViewG1.Items.Add(item2044)
        item2044.SubItems.Add("2044")
        item2044.SubItems.Add("FRACTION SLASH")


        Dim item2045 As New ListViewItem("⁅")
        ListViewG1.Items.Add(item2045)
        item2045.SubItems.Add("2045")
        item2045.SubItems.Add("LEFT SQUARE BRACKET WITH QUILL")

        Dim item2046 As New ListViewItem("⁆")
        ListViewG1.Items.Add(item2046)
        item2046.SubItems.Add("2046")
        item2046.SubItems.Add("RIGHT SQUARE BRACKET WITH QUILL")


        Dim item2047 As New ListViewItem("⁇")
        ListViewG1.Items.Add(item2047)
        item2047.SubItems.Add("2047")
        item2047.SubItems.Add("DOUBLE QUESTION MARK")


        Dim item2048 As New ListViewItem("⁈")
        ListViewG1.Items.Add(item2048)
        item2048.SubItems.Add("2048")
        item2048.SubItems.Add("QUESTION EXCLAMATION MARK")


        Dim item2049 As New ListViewItem("⁉")
        ListViewG1.Items.Add(item2049)
        item2049.SubItems.Add("2049")
        item2049.SubItems.Add("EXCLAMATION QUESTION MARK")

        ' To add a character, insert a new block at its code's position so the ascending order
        ' holds. Give it a new variable name, because each Dim name must be unique within the
        ' method or it will not compile.
        Dim item204A As New ListViewItem("⁊")
        ListViewG1.Items.Add(item204A)
        item204A.SubItems.Add("204A")
        item204A.SubItems.Add("TIRONIAN SIGN ET")

        Dim item204B As New ListViewItem("⁋")
        ListViewG1.Items.Add(item204B)
        item204B.SubItems.Add("204B")
        item204B.SubItems.Add("REVERSED PILCROW SIGN")


        Dim item204C As New ListViewItem("⁌")
        ListViewG1.Items.Add(item204C)
        item204C.SubItems.Add("204C")
        item204C.SubItems.Add("BLACK LEFTWARDS BULLET")


        Dim item204D As New ListViewItem("⁍")
        ListViewG1.Items.Add(item204D)
        item204D.SubItems.Add("204D")
        item204D.SubItems.Add("BLACK RIGHTWARDS BULLET")

        Dim item204E As New ListViewItem("⁎")
        ListViewG1.Items.Add(item204E)
        item204E.SubItems.Add("204E")
        item204E.SubItems.Add("LOW ASTERISK")


        Dim item204F As New ListViewItem("⁏")
        ListViewG1.Items.Add(item204F)
        item204F.SubItems.Add("204F")
        item204F.SubItems.Add("REVERSED SEMICOLON")

        Dim item2050 As New ListViewItem("⁐")
        ListViewG1.Items.Add(item2050)
        item2050.SubItems.Add("2050")
        item2050.SubItems.Add("CLOSE UP")


        Dim item2051 As New ListViewItem("⁑")
        ListViewG1.Items.Add(item2051)
        item2051.SubItems.Add("2051")
        item2051.SubItems.Add("TWO ASTERISKS ALIGNED VERTICALLY")


        Dim item2052 As New ListViewItem("⁒")
        ListViewG1.Items.Add(item2052)
        item2052.SubItems.Add("2052")
        item2052.SubItems.Add("COMMERCIAL MINUS SIGN")


        Dim item2053 As New ListViewItem("⁓")
        ListViewG1.Items.Add(item2053)
        item2053.SubItems.Add("2053")
        item2053.SubItems.Add("SWUNG DASH")

        Dim item2054 As New ListViewItem("⁔")
        ListViewG1.Items.Add(item2054)
        item2054.SubItems.Add("2054")
        item2054.SubItems.Add("INVERTED UNDERTIE")


        Dim item2055 As New ListViewItem("⁕")
        ListViewG1.Items.Add(item2055)
        item2055.SubItems.Add("2055")
        item2055.SubItems.Add("FLOWER PUNCTUATION MARK")

        Dim item2056 As New ListViewItem("⁖")
        ListViewG1.Items.Add(item2056)
        item2056.SubItems.Add("2056")
        item2056.SubItems.Add("THREE DOT PUNCTUATION")

        Dim item2057 As New ListViewItem("⁗")
        ListViewG1.Items.Add(item2057)
        item2057.SubItems.Add("2057")
        item2057.SubItems.Add("QUADRUPLE PRIME")

        Dim item2058 As New ListViewItem("⁘")
        ListViewG1.Items.Add(item2058)
        item2058.SubItems.Add("2058")
        item2058.SubItems.Add("FOUR DOT PUNCTUATION")


        Dim item2059 As New ListViewItem("⁙")
        ListViewG1.Items.Add(item2059)
        item2059.SubItems.Add("2059")
        item2059.SubItems.Add("FIVE DOT PUNCTUATION")


        Dim item205A As New ListViewItem("⁚")
        ListViewG1.Items.Add(item205A)
        item205A.SubItems.Add("205A")
        item205A.SubItems.Add("TWO DOT PUNCTUATION")

        Dim item205B As New ListViewItem("⁛")
        ListViewG1.Items.Add(item205B)
        item205B.SubItems.Add("205B")
        item205B.SubItems.Add("FOUR DOT MARK")

        Dim item205C As New ListViewItem("⁜")
        ListViewG1.Items.Add(item205C)
        item205C.SubItems.Add("205C")
        item205C.SubItems.Add("DOTTED CROSS")

        Dim item205D As New ListViewItem("⁝")
        ListViewG1.Items.Add(item205D)
        item205D.SubItems.Add("205D")
        item205D.SubItems.Add("TRICOLON")

        Dim item205E As New ListViewItem("⁞")
        ListViewG1.Items.Add(item205E)
        item205E.SubItems.Add("205E")
        item205E.SubItems.Add("VERTICAL FOUR DOTS")

        ' 205F is the last space in this range and is built with ChrW again. The five format
        ' characters 2060 to 2064 that follow are also invisible, so the method ends with a run of
        ' rows whose first cell usually looks blank.
        Dim item205F As New ListViewItem(ChrW(&H205F)) 'a space
        ListViewG1.Items.Add(item205F)
        item205F.SubItems.Add("205F")
        item205F.SubItems.Add("MEDIUM MATHEMATICAL SPACE")

        Dim item2060 As New ListViewItem(ChrW(&H2060))
        ListViewG1.Items.Add(item2060)
        item2060.SubItems.Add("2060")
        item2060.SubItems.Add("WORD JOINER")

        Dim item2061 As New ListViewItem(ChrW(&H2061))
        ListViewG1.Items.Add(item2061)
        item2061.SubItems.Add("2061")
        item2061.SubItems.Add("FUNCTION APPLICATION")

        Dim item2062 As New ListViewItem(ChrW(&H2062))
        ListViewG1.Items.Add(item2062)
        item2062.SubItems.Add("2062")
        item2062.SubItems.Add("INVISIBLE TIMES")


        Dim item2063 As New ListViewItem(ChrW(&H2063))
        ListViewG1.Items.Add(item2063)
        item2063.SubItems.Add("2063")
        item2063.SubItems.Add("INVISIBLE SEPARATOR")

        Dim item2064 As New ListViewItem(ChrW(&H2064))
        ListViewG1.Items.Add(item2064)
        item2064.SubItems.Add("2064")
        ' INVISIBLE PLUS at 2064 is the last row this method adds. Nothing is cleared, sorted or
        ' selected afterwards, so the list ends with this row until another call appends more.
        item2064.SubItems.Add("INVISIBLE PLUS")

    End Sub

    ''' <summary>
    ''' Appends 36 rows from 2070 to 2094 in ascending order, using the same three-cell layout as
    ''' xPunctuat. Because neither method clears the list, calling both puts the two ranges in one
    ''' list, one after the other.
    ''' </summary>
    Public Sub xSubscrSuperscr()
        Dim item2070 As New ListViewItem("⁰")
        ListViewG1.Items.Add(item2070)
        item2070.SubItems.Add("2070")
        item2070.SubItems.Add("SUPERSCRIPT ZERO")

        Dim item2071 As New ListViewItem("ⁱ")
        ListViewG1.Items.Add(item2071)
        item2071.SubItems.Add("2071")
        item2071.SubItems.Add("SUPERSCRIPT LATIN SMALL LETTER I")

        ' 2072 and 2073 are built with ChrW and given an empty name. Adding "" still creates the
        ' third cell, so these rows keep the same column count as their neighbours while the name
        ' column shows nothing.
        Dim item2072 As New ListViewItem(ChrW(&H2072))
        ListViewG1.Items.Add(item2072)
        item2072.SubItems.Add("2072")
        item2072.SubItems.Add("")

        Dim item2073 As New ListViewItem(ChrW(&H2073))
        ListViewG1.Items.Add(item2073)
        item2073.SubItems.Add("2073")
        item2073.SubItems.Add("")

        ' The superscript digits continue from four. Superscript one, two and three lie in the
        ' Latin-1 range, outside the 2070 run this method walks.
        Dim item2074 As New ListViewItem("⁴")
        ListViewG1.Items.Add(item2074)
        item2074.SubItems.Add("2074")
        item2074.SubItems.Add("SUPERSCRIPT FOUR")

        Dim item2075 As New ListViewItem("⁵")
        ListViewG1.Items.Add(item2075)
        item2075.SubItems.Add("2075")
        item2075.SubItems.Add("SUPERSCRIPT FIVE")

        Dim item2076 As New ListViewItem("⁶")
        ListViewG1.Items.Add(item2076)
        item2076.SubItems.Add("2076")
        item2076.SubItems.Add("SUPERSCRIPT SIX")

        Dim item2077 As New ListViewItem("⁷")
        ListViewG1.Items.Add(item2077)
        item2077.SubItems.Add("2077")
        item2077.SubItems.Add("SUPERSCRIPT SEVEN")

        Dim item2078 As New ListViewItem("⁸")
        ListViewG1.Items.Add(item2078)
        item2078.SubItems.Add("2078")
        item2078.SubItems.Add("SUPERSCRIPT EIGHT")

        Dim item2079 As New ListViewItem("⁹")
        ListViewG1.Items.Add(item2079)
        item2079.SubItems.Add("2079")
        item2079.SubItems.Add("SUPERSCRIPT NINE")

        Dim item207A As New ListViewItem("⁺")
        ListViewG1.Items.Add(item207A)
        ' Hex codes are always four uppercase digits, so text order matches code order. For
        ' example, "2079" sorts before "207A" because the digit 9 comes before the letter A.
        item207A.SubItems.Add("207A")
        item207A.SubItems.Add("SUPERSCRIPT PLUS SIGN")

        Dim item207B As New ListViewItem("⁻")
        ListViewG1.Items.Add(item207B)
        item207B.SubItems.Add("207B")
        item207B.SubItems.Add("SUPERSCRIPT MINUS")

        Dim item207C As New ListViewItem("⁼")
        ListViewG1.Items.Add(item207C)
        item207C.SubItems.Add("207C")
        item207C.SubItems.Add("SUPERSCRIPT EQUALS SIGN")

        Dim item207D As New ListViewItem("⁽")
        ListViewG1.Items.Add(item207D)
        item207D.SubItems.Add("207D")
        item207D.SubItems.Add("SUPERSCRIPT LEFT PARENTHESIS")

        Dim item207E As New ListViewItem("⁾")
        ListViewG1.Items.Add(item207E)
        item207E.SubItems.Add("207E")
        item207E.SubItems.Add("SUPERSCRIPT RIGHT PARENTHESIS")

        Dim item207F As New ListViewItem("ⁿ")
        ListViewG1.Items.Add(item207F)
        item207F.SubItems.Add("207F")
        item207F.SubItems.Add("SUPERSCRIPT LATIN SMALL LETTER N")

        ' The subscripts mirror the superscripts sixteen code points higher. For example, 207B
        ' SUPERSCRIPT MINUS pairs with 208B SUBSCRIPT MINUS. The pairing holds for zero and for
        ' four through the right parenthesis, but not for 2071, 2072 and 2073, whose counterparts
        ' are plain subscript digits.
        Dim item2080 As New ListViewItem("₀")
        ListViewG1.Items.Add(item2080)
        item2080.SubItems.Add("2080")
        item2080.SubItems.Add("SUBSCRIPT ZERO")

        Dim item2081 As New ListViewItem("₁")
        ListViewG1.Items.Add(item2081)
        item2081.SubItems.Add("2081")
        item2081.SubItems.Add("SUBSCRIPT ONE")

        Dim item2082 As New ListViewItem("₂")
        ListViewG1.Items.Add(item2082)
        item2082.SubItems.Add("2082")
        item2082.SubItems.Add("SUBSCRIPT TWO")

        Dim item2083 As New ListViewItem("₃")
        ListViewG1.Items.Add(item2083)
        item2083.SubItems.Add("2083")
        item2083.SubItems.Add("SUBSCRIPT THREE")

        Dim item2084 As New ListViewItem("₄")
        ListViewG1.Items.Add(item2084)
        item2084.SubItems.Add("2084")
        item2084.SubItems.Add("SUBSCRIPT FOUR")

        Dim item2085 As New ListViewItem("₅")
        ListViewG1.Items.Add(item2085)
        item2085.SubItems.Add("2085")
        item2085.SubItems.Add("SUBSCRIPT FIVE")

        Dim item2086 As New ListViewItem("₆")
        ListViewG1.Items.Add(item2086)
        item2086.SubItems.Add("2086")
        item2086.SubItems.Add("SUBSCRIPT SIX")

        Dim item2087 As New ListViewItem("₇")
        ListViewG1.Items.Add(item2087)
        item2087.SubItems.Add("2087")
        item2087.SubItems.Add("SUBSCRIPT SEVEN")

        Dim item2088 As New ListViewItem("₈")
        ListViewG1.Items.Add(item2088)
        item2088.SubItems.Add("2088")
        item2088.SubItems.Add("SUBSCRIPT EIGHT")

        Dim item2089 As New ListViewItem("₉")
        ListViewG1.Items.Add(item2089)
        item2089.SubItems.Add("2089")
        item2089.SubItems.Add("SUBSCRIPT NINE")

        Dim item208A As New ListViewItem("₊")
        ListViewG1.Items.Add(item208A)
        item208A.SubItems.Add("208A")
        item208A.SubItems.Add("SUBSCRIPT PLUS SIGN")

        Dim item208B As New ListViewItem("₋")
        ListViewG1.Items.Add(item208B)
        item208B.SubItems.Add("208B")
        item208B.SubItems.Add("SUBSCRIPT MINUS")

        Dim item208C As New ListViewItem("₌")
        ListViewG1.Items.Add(item208C)
        item208C.SubItems.Add("208C")
        item208C.SubItems.Add("SUBSCRIPT EQUALS SIGN")

        Dim item208D As New ListViewItem("₍")
        ListViewG1.Items.Add(item208D)
        item208D.SubItems.Add("208D")
        item208D.SubItems.Add("SUBSCRIPT LEFT PARENTHESIS")

        Dim item208E As New ListViewItem("₎")
        ListViewG1.Items.Add(item208E)
        item208E.SubItems.Add("208E")
        item208E.SubItems.Add("SUBSCRIPT RIGHT PARENTHESIS")

        ' After 208E the rows continue at 2090, and no row is added for 208F. As a result, 2080 to
        ' 2094 spans 21 code points but produces only 20 rows, so the row count cannot be found by
        ' subtracting the end code from the start code.
        Dim item2090 As New ListViewItem("ₐ")
        ListViewG1.Items.Add(item2090)
        item2090.SubItems.Add("2090")
        item2090.SubItems.Add("LATIN SUBSCRIPT SMALL LETTER A")

        Dim item2091 As New ListViewItem("ₑ")
        ListViewG1.Items.Add(item2091)
        item2091.SubItems.Add("2091")
        item2091.SubItems.Add("LATIN SUBSCRIPT SMALL LETTER E")

        Dim item2092 As New ListViewItem("ₒ")
        ListViewG1.Items.Add(item2092)
        item2092.SubItems.Add("2092")
        item2092.SubItems.Add("LATIN SUBSCRIPT SMALL LETTER O")

        Dim item2093 As New ListViewItem("ₓ")
        ListViewG1.Items.Add(item2093)
        item2093.SubItems.Add("2093")
        item2093.SubItems.Add("LATIN SUBSCRIPT SMALL LETTER X")

        ' SCHWA at 2094 is the last row this method appends, and the list is not cleared or sorted
        ' afterwards.
        Dim item2094 As New ListViewItem("ₔ")
        ListViewG1.Items.Add(item2094)
        item2094.SubItems.Add("2094")
        item2094.SubItems.Add("LATIN SUBSCRIPT SMALL LETTER SCHWA")

    End Sub

End Class
