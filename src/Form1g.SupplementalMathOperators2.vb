' Fills a three-column list view with one row per character for the code points U+2A66 through
' U+2AFF. Each row holds the glyph itself, its code as four uppercase hex digits, and its
' uppercase character name. One sub does all the work through repeated calls on the ListViewG1
' item collection, with no loop or computed value, so every string is a literal written out in
' code point order. The only state it touches is that control, which must exist before the sub
' runs. The second and third values show in Details view only when the control has at least three
' columns.
Partial Public Class Form1g
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends 154 rows, one per code point from &amp;H2A66 (10854) to &amp;H2AFF (11007), since
    ''' 11007 - 10854 + 1 = 154. It never clears the list or checks for rows already present, so any
    ''' earlier rows stay ahead of these, and calling it twice lists every character twice. Each
    ''' Items.Add inserts straight into the live control, one row at a time.
    ''' </summary>
    Public Sub xMathOpSupp2()
        ' Items.Add(String) creates a ListViewItem whose Text, which is also SubItems(0), is the
        ' glyph, and returns that item. The With block holds it so the next line adds to the same
        ' row without a variable. Every code point in this range lies in the Basic Multilingual
        ' Plane, so the literal is normally one UTF-16 char: AscW("⩦") gives &H2A66, which is
        ' 10854.
        With ListViewG1.Items.Add("⩦")
            ' AddRange appends after SubItems(0), so the hex string lands at index 1 and the name
            ' at index 2. For this row the cells are "⩦", "2A66" and "EQUALS SIGN WITH DOT BELOW".
            ' The hex value is text, not a number: Convert.ToInt32("2A66", 16) returns 10854, and
            ' ChrW(10854) gives back the first column. Swapping the array order in any one row
            ' would move that row's code and name between columns 1 and 2.
            .SubItems.AddRange(New String() {"2A66", "EQUALS SIGN WITH DOT BELOW"})
        End With
        With ListViewG1.Items.Add("⩧")
            .SubItems.AddRange(New String() {"2A67", "IDENTICAL WITH DOT ABOVE"})
        End With
        With ListViewG1.Items.Add("⩨")
            .SubItems.AddRange(New String() {"2A68", "TRIPLE HORIZONTAL BAR WITH DOUBLE VERTICAL STROKE"})
        End With
        With ListViewG1.Items.Add("⩩")
            .SubItems.AddRange(New String() {"2A69", "TRIPLE HORIZONTAL BAR WITH TRIPLE VERTICAL STROKE"})
        End With
        With ListViewG1.Items.Add("⩪")
            .SubItems.AddRange(New String() {"2A6A", "TILDE OPERATOR WITH DOT ABOVE"})
        End With
        With ListViewG1.Items.Add("⩫")
            .SubItems.AddRange(New String() {"2A6B", "TILDE OPERATOR WITH RISING DOTS"})
        End With
        With ListViewG1.Items.Add("⩬")
            .SubItems.AddRange(New String() {"2A6C", "SIMILAR MINUS SIMILAR"})
        End With
        With ListViewG1.Items.Add("⩭")
            .SubItems.AddRange(New String() {"2A6D", "CONGRUENT WITH DOT ABOVE"})
        End With
        With ListViewG1.Items.Add("⩮")
            ' The names are not uniform in wording. This one says EQUALS where neighbours such as
            ' 2A71 say EQUALS SIGN, so a substring search for "EQUALS SIGN" in column 2 skips this
            ' row. Whole-word or looser matching is needed to catch every equals variant.
            .SubItems.AddRange(New String() {"2A6E", "EQUALS WITH ASTERISK"})
        End With
        With ListViewG1.Items.Add("⩯")
            .SubItems.AddRange(New String() {"2A6F", "ALMOST EQUAL TO WITH CIRCUMFLEX ACCENT"})
        End With
        With ListViewG1.Items.Add("⩰")
            .SubItems.AddRange(New String() {"2A70", "APPROXIMATELY EQUAL OR EQUAL TO"})
        End With
        With ListViewG1.Items.Add("⩱")
            .SubItems.AddRange(New String() {"2A71", "EQUALS SIGN ABOVE PLUS SIGN"})
        End With
        With ListViewG1.Items.Add("⩲")
            .SubItems.AddRange(New String() {"2A72", "PLUS SIGN ABOVE EQUALS SIGN"})
        End With
        With ListViewG1.Items.Add("⩳")
            .SubItems.AddRange(New String() {"2A73", "EQUALS SIGN ABOVE TILDE OPERATOR"})
        End With
        ' U+2A74 is one character even though it looks like three, and Len of the first-column
        ' text is 1. Under Unicode compatibility normalization (NFKC or NFKD) it becomes the three
        ' ASCII characters "::=". Text passed through String.Normalize in those forms therefore no
        ' longer equals this row's glyph.
        With ListViewG1.Items.Add("⩴")
            .SubItems.AddRange(New String() {"2A74", "DOUBLE COLON EQUAL"})
        End With
        ' The same holds for this row and the next. Under NFKC, U+2A75 becomes "==" (length 2) and
        ' U+2A76 becomes "===" (length 3), while the first column keeps the single character.
        ' Typed ASCII compared against this column matches neither row unless both sides are
        ' normalized the same way.
        With ListViewG1.Items.Add("⩵")
            .SubItems.AddRange(New String() {"2A75", "TWO CONSECUTIVE EQUALS SIGNS"})
        End With
        With ListViewG1.Items.Add("⩶")
            .SubItems.AddRange(New String() {"2A76", "THREE CONSECUTIVE EQUALS SIGNS"})
        End With
        With ListViewG1.Items.Add("⩷")
            .SubItems.AddRange(New String() {"2A77", "EQUALS SIGN WITH TWO DOTS ABOVE AND TWO DOTS BELOW"})
        End With
        With ListViewG1.Items.Add("⩸")
            .SubItems.AddRange(New String() {"2A78", "EQUIVALENT WITH FOUR DOTS ABOVE"})
        End With
        ' From here the rows largely run in mirrored pairs: the less-than form sits on an odd code
        ' and its greater-than twin on the next even code. Examples are 2A79/2A7A, 2A7D/2A7E and
        ' 2A7F/2A80. A LESS-THAN name landing on an even code in this stretch is a quick sign that
        ' two rows got swapped.
        With ListViewG1.Items.Add("⩹")
            .SubItems.AddRange(New String() {"2A79", "LESS-THAN WITH CIRCLE INSIDE"})
        End With
        With ListViewG1.Items.Add("⩺")
            .SubItems.AddRange(New String() {"2A7A", "GREATER-THAN WITH CIRCLE INSIDE"})
        End With
        With ListViewG1.Items.Add("⩻")
            .SubItems.AddRange(New String() {"2A7B", "LESS-THAN WITH QUESTION MARK ABOVE"})
        End With
        With ListViewG1.Items.Add("⩼")
            .SubItems.AddRange(New String() {"2A7C", "GREATER-THAN WITH QUESTION MARK ABOVE"})
        End With
        With ListViewG1.Items.Add("⩽")
            .SubItems.AddRange(New String() {"2A7D", "LESS-THAN OR SLANTED EQUAL TO"})
        End With
        With ListViewG1.Items.Add("⩾")
            .SubItems.AddRange(New String() {"2A7E", "GREATER-THAN OR SLANTED EQUAL TO"})
        End With
        With ListViewG1.Items.Add("⩿")
            .SubItems.AddRange(New String() {"2A7F", "LESS-THAN OR SLANTED EQUAL TO WITH DOT INSIDE"})
        End With
        With ListViewG1.Items.Add("⪀")
            .SubItems.AddRange(New String() {"2A80", "GREATER-THAN OR SLANTED EQUAL TO WITH DOT INSIDE"})
        End With
        With ListViewG1.Items.Add("⪁")
            .SubItems.AddRange(New String() {"2A81", "LESS-THAN OR SLANTED EQUAL TO WITH DOT ABOVE"})
        End With
        With ListViewG1.Items.Add("⪂")
            .SubItems.AddRange(New String() {"2A82", "GREATER-THAN OR SLANTED EQUAL TO WITH DOT ABOVE"})
        End With
        With ListViewG1.Items.Add("⪃")
            .SubItems.AddRange(New String() {"2A83", "LESS-THAN OR SLANTED EQUAL TO WITH DOT ABOVE RIGHT"})
        End With
        With ListViewG1.Items.Add("⪄")
            .SubItems.AddRange(New String() {"2A84", "GREATER-THAN OR SLANTED EQUAL TO WITH DOT ABOVE LEFT"})
        End With
        With ListViewG1.Items.Add("⪅")
            .SubItems.AddRange(New String() {"2A85", "LESS-THAN OR APPROXIMATE"})
        End With
        With ListViewG1.Items.Add("⪆")
            .SubItems.AddRange(New String() {"2A86", "GREATER-THAN OR APPROXIMATE"})
        End With
        With ListViewG1.Items.Add("⪇")
            .SubItems.AddRange(New String() {"2A87", "LESS-THAN AND SINGLE-LINE NOT EQUAL TO"})
        End With
        With ListViewG1.Items.Add("⪈")
            .SubItems.AddRange(New String() {"2A88", "GREATER-THAN AND SINGLE-LINE NOT EQUAL TO"})
        End With
        With ListViewG1.Items.Add("⪉")
            .SubItems.AddRange(New String() {"2A89", "LESS-THAN AND NOT APPROXIMATE"})
        End With
        With ListViewG1.Items.Add("⪊")
            .SubItems.AddRange(New String() {"2A8A", "GREATER-THAN AND NOT APPROXIMATE"})
        End With
        With ListViewG1.Items.Add("⪋")
            .SubItems.AddRange(New String() {"2A8B", "LESS-THAN ABOVE DOUBLE-LINE EQUAL ABOVE GREATER-THAN"})
        End With
        With ListViewG1.Items.Add("⪌")
            .SubItems.AddRange(New String() {"2A8C", "GREATER-THAN ABOVE DOUBLE-LINE EQUAL ABOVE LESS-THAN"})
        End With
        With ListViewG1.Items.Add("⪍")
            .SubItems.AddRange(New String() {"2A8D", "LESS-THAN ABOVE SIMILAR OR EQUAL"})
        End With
        With ListViewG1.Items.Add("⪎")
            .SubItems.AddRange(New String() {"2A8E", "GREATER-THAN ABOVE SIMILAR OR EQUAL"})
        End With
        With ListViewG1.Items.Add("⪏")
            .SubItems.AddRange(New String() {"2A8F", "LESS-THAN ABOVE SIMILAR ABOVE GREATER-THAN"})
        End With
        With ListViewG1.Items.Add("⪐")
            .SubItems.AddRange(New String() {"2A90", "GREATER-THAN ABOVE SIMILAR ABOVE LESS-THAN"})
        End With
        With ListViewG1.Items.Add("⪑")
            .SubItems.AddRange(New String() {"2A91", "LESS-THAN ABOVE GREATER-THAN ABOVE DOUBLE-LINE EQUAL"})
        End With
        With ListViewG1.Items.Add("⪒")
            .SubItems.AddRange(New String() {"2A92", "GREATER-THAN ABOVE LESS-THAN ABOVE DOUBLE-LINE EQUAL"})
        End With
        ' This name and the next run to 68 characters each. In Details view, a name column sized
        ' for the shorter names clips them. Their codes, 2A93 and 2A94, keep the odd-less,
        ' even-greater pattern.
        With ListViewG1.Items.Add("⪓")
            .SubItems.AddRange(New String() {"2A93", "LESS-THAN ABOVE SLANTED EQUAL ABOVE GREATER-THAN ABOVE SLANTED EQUAL"})
        End With
        With ListViewG1.Items.Add("⪔")
            .SubItems.AddRange(New String() {"2A94", "GREATER-THAN ABOVE SLANTED EQUAL ABOVE LESS-THAN ABOVE SLANTED EQUAL"})
        End With
        With ListViewG1.Items.Add("⪕")
            .SubItems.AddRange(New String() {"2A95", "SLANTED EQUAL TO OR LESS-THAN"})
        End With
        With ListViewG1.Items.Add("⪖")
            .SubItems.AddRange(New String() {"2A96", "SLANTED EQUAL TO OR GREATER-THAN"})
        End With
        With ListViewG1.Items.Add("⪗")
            .SubItems.AddRange(New String() {"2A97", "SLANTED EQUAL TO OR LESS-THAN WITH DOT INSIDE"})
        End With
        With ListViewG1.Items.Add("⪘")
            .SubItems.AddRange(New String() {"2A98", "SLANTED EQUAL TO OR GREATER-THAN WITH DOT INSIDE"})
        End With
        With ListViewG1.Items.Add("⪙")
            .SubItems.AddRange(New String() {"2A99", "DOUBLE-LINE EQUAL TO OR LESS-THAN"})
        End With
        With ListViewG1.Items.Add("⪚")
            .SubItems.AddRange(New String() {"2A9A", "DOUBLE-LINE EQUAL TO OR GREATER-THAN"})
        End With
        With ListViewG1.Items.Add("⪛")
            .SubItems.AddRange(New String() {"2A9B", "DOUBLE-LINE SLANTED EQUAL TO OR LESS-THAN"})
        End With
        With ListViewG1.Items.Add("⪜")
            .SubItems.AddRange(New String() {"2A9C", "DOUBLE-LINE SLANTED EQUAL TO OR GREATER-THAN"})
        End With
        With ListViewG1.Items.Add("⪝")
            .SubItems.AddRange(New String() {"2A9D", "SIMILAR OR LESS-THAN"})
        End With
        With ListViewG1.Items.Add("⪞")
            .SubItems.AddRange(New String() {"2A9E", "SIMILAR OR GREATER-THAN"})
        End With
        With ListViewG1.Items.Add("⪟")
            .SubItems.AddRange(New String() {"2A9F", "SIMILAR ABOVE LESS-THAN ABOVE EQUALS SIGN"})
        End With
        ' Every code string here is exactly four uppercase hex digits, so a plain ordinal text
        ' sort on column 1 reproduces numeric order. For example, "2A9F" sorts before "2AA0"
        ' because '9' (&H39) is below 'A' (&H41). A row written with lowercase digits, fewer
        ' digits or a "U+" prefix would fall out of that order when sorted.
        With ListViewG1.Items.Add("⪠")
            .SubItems.AddRange(New String() {"2AA0", "SIMILAR ABOVE GREATER-THAN ABOVE EQUALS SIGN"})
        End With
        With ListViewG1.Items.Add("⪡")
            .SubItems.AddRange(New String() {"2AA1", "DOUBLE NESTED LESS-THAN"})
        End With
        With ListViewG1.Items.Add("⪢")
            .SubItems.AddRange(New String() {"2AA2", "DOUBLE NESTED GREATER-THAN"})
        End With
        With ListViewG1.Items.Add("⪣")
            .SubItems.AddRange(New String() {"2AA3", "DOUBLE NESTED LESS-THAN WITH UNDERBAR"})
        End With
        With ListViewG1.Items.Add("⪤")
            .SubItems.AddRange(New String() {"2AA4", "GREATER-THAN OVERLAPPING LESS-THAN"})
        End With
        With ListViewG1.Items.Add("⪥")
            .SubItems.AddRange(New String() {"2AA5", "GREATER-THAN BESIDE LESS-THAN"})
        End With
        With ListViewG1.Items.Add("⪦")
            .SubItems.AddRange(New String() {"2AA6", "LESS-THAN CLOSED BY CURVE"})
        End With
        With ListViewG1.Items.Add("⪧")
            .SubItems.AddRange(New String() {"2AA7", "GREATER-THAN CLOSED BY CURVE"})
        End With
        With ListViewG1.Items.Add("⪨")
            .SubItems.AddRange(New String() {"2AA8", "LESS-THAN CLOSED BY CURVE ABOVE SLANTED EQUAL"})
        End With
        With ListViewG1.Items.Add("⪩")
            .SubItems.AddRange(New String() {"2AA9", "GREATER-THAN CLOSED BY CURVE ABOVE SLANTED EQUAL"})
        End With
        ' These four names use SMALLER and LARGER rather than LESS-THAN and GREATER-THAN, so a
        ' search for "LESS-THAN" in the name column skips 2AAA through 2AAD. All names are
        ' uppercase, so an ordinal search for "less-than" matches no row at all. Case-insensitive
        ' comparison, or uppercasing the query first, is needed.
        With ListViewG1.Items.Add("⪪")
            .SubItems.AddRange(New String() {"2AAA", "SMALLER THAN"})
        End With
        With ListViewG1.Items.Add("⪫")
            .SubItems.AddRange(New String() {"2AAB", "LARGER THAN"})
        End With
        With ListViewG1.Items.Add("⪬")
            .SubItems.AddRange(New String() {"2AAC", "SMALLER THAN OR EQUAL TO"})
        End With
        With ListViewG1.Items.Add("⪭")
            .SubItems.AddRange(New String() {"2AAD", "LARGER THAN OR EQUAL TO"})
        End With
        With ListViewG1.Items.Add("⪮")
            .SubItems.AddRange(New String() {"2AAE", "EQUALS SIGN WITH BUMPY ABOVE"})
        End With
        ' From 2AAF to 2ABC the pattern continues with PRECEDES on each odd code and SUCCEEDS on
        ' the following even code. For instance, 2AB7 is PRECEDES ABOVE ALMOST EQUAL TO and 2AB8
        ' is the SUCCEEDS form. Only the operator word differs within a pair.
        With ListViewG1.Items.Add("⪯")
            .SubItems.AddRange(New String() {"2AAF", "PRECEDES ABOVE SINGLE-LINE EQUALS SIGN"})
        End With
        With ListViewG1.Items.Add("⪰")
            .SubItems.AddRange(New String() {"2AB0", "SUCCEEDS ABOVE SINGLE-LINE EQUALS SIGN"})
        End With
        With ListViewG1.Items.Add("⪱")
            .SubItems.AddRange(New String() {"2AB1", "PRECEDES ABOVE SINGLE-LINE NOT EQUAL TO"})
        End With
        With ListViewG1.Items.Add("⪲")
            .SubItems.AddRange(New String() {"2AB2", "SUCCEEDS ABOVE SINGLE-LINE NOT EQUAL TO"})
        End With
        With ListViewG1.Items.Add("⪳")
            .SubItems.AddRange(New String() {"2AB3", "PRECEDES ABOVE EQUALS SIGN"})
        End With
        With ListViewG1.Items.Add("⪴")
            .SubItems.AddRange(New String() {"2AB4", "SUCCEEDS ABOVE EQUALS SIGN"})
        End With
        With ListViewG1.Items.Add("⪵")
            .SubItems.AddRange(New String() {"2AB5", "PRECEDES ABOVE NOT EQUAL TO"})
        End With
        With ListViewG1.Items.Add("⪶")
            .SubItems.AddRange(New String() {"2AB6", "SUCCEEDS ABOVE NOT EQUAL TO"})
        End With
        With ListViewG1.Items.Add("⪷")
            .SubItems.AddRange(New String() {"2AB7", "PRECEDES ABOVE ALMOST EQUAL TO"})
        End With
        With ListViewG1.Items.Add("⪸")
            .SubItems.AddRange(New String() {"2AB8", "SUCCEEDS ABOVE ALMOST EQUAL TO"})
        End With
        With ListViewG1.Items.Add("⪹")
            .SubItems.AddRange(New String() {"2AB9", "PRECEDES ABOVE NOT ALMOST EQUAL TO"})
        End With
        With ListViewG1.Items.Add("⪺")
            .SubItems.AddRange(New String() {"2ABA", "SUCCEEDS ABOVE NOT ALMOST EQUAL TO"})
        End With
        With ListViewG1.Items.Add("⪻")
            .SubItems.AddRange(New String() {"2ABB", "DOUBLE PRECEDES"})
        End With
        With ListViewG1.Items.Add("⪼")
            .SubItems.AddRange(New String() {"2ABC", "DOUBLE SUCCEEDS"})
        End With
        ' Subset and superset rows alternate the same way, subset on the odd code and superset on
        ' the even one. The run goes from 2ABD to 2ACC, resumes after the two square open box rows
        ' at 2ACD and 2ACE, and continues through 2AD6. SUPERSET BESIDE SUBSET at 2AD7 is the
        ' first row after that with no twin.
        With ListViewG1.Items.Add("⪽")
            .SubItems.AddRange(New String() {"2ABD", "SUBSET WITH DOT"})
        End With
        With ListViewG1.Items.Add("⪾")
            .SubItems.AddRange(New String() {"2ABE", "SUPERSET WITH DOT"})
        End With
        With ListViewG1.Items.Add("⪿")
            .SubItems.AddRange(New String() {"2ABF", "SUBSET WITH PLUS SIGN BELOW"})
        End With
        With ListViewG1.Items.Add("⫀")
            .SubItems.AddRange(New String() {"2AC0", "SUPERSET WITH PLUS SIGN BELOW"})
        End With
        With ListViewG1.Items.Add("⫁")
            .SubItems.AddRange(New String() {"2AC1", "SUBSET WITH MULTIPLICATION SIGN BELOW"})
        End With
        With ListViewG1.Items.Add("⫂")
            .SubItems.AddRange(New String() {"2AC2", "SUPERSET WITH MULTIPLICATION SIGN BELOW"})
        End With
        With ListViewG1.Items.Add("⫃")
            .SubItems.AddRange(New String() {"2AC3", "SUBSET OF OR EQUAL TO WITH DOT ABOVE"})
        End With
        With ListViewG1.Items.Add("⫄")
            .SubItems.AddRange(New String() {"2AC4", "SUPERSET OF OR EQUAL TO WITH DOT ABOVE"})
        End With
        With ListViewG1.Items.Add("⫅")
            .SubItems.AddRange(New String() {"2AC5", "SUBSET OF ABOVE EQUALS SIGN"})
        End With
        With ListViewG1.Items.Add("⫆")
            .SubItems.AddRange(New String() {"2AC6", "SUPERSET OF ABOVE EQUALS SIGN"})
        End With
        With ListViewG1.Items.Add("⫇")
            .SubItems.AddRange(New String() {"2AC7", "SUBSET OF ABOVE TILDE OPERATOR"})
        End With
        With ListViewG1.Items.Add("⫈")
            .SubItems.AddRange(New String() {"2AC8", "SUPERSET OF ABOVE TILDE OPERATOR"})
        End With
        With ListViewG1.Items.Add("⫉")
            .SubItems.AddRange(New String() {"2AC9", "SUBSET OF ABOVE ALMOST EQUAL TO"})
        End With
        With ListViewG1.Items.Add("⫊")
            .SubItems.AddRange(New String() {"2ACA", "SUPERSET OF ABOVE ALMOST EQUAL TO"})
        End With
        With ListViewG1.Items.Add("⫋")
            .SubItems.AddRange(New String() {"2ACB", "SUBSET OF ABOVE NOT EQUAL TO"})
        End With
        With ListViewG1.Items.Add("⫌")
            .SubItems.AddRange(New String() {"2ACC", "SUPERSET OF ABOVE NOT EQUAL TO"})
        End With
        With ListViewG1.Items.Add("⫍")
            .SubItems.AddRange(New String() {"2ACD", "SQUARE LEFT OPEN BOX OPERATOR"})
        End With
        With ListViewG1.Items.Add("⫎")
            .SubItems.AddRange(New String() {"2ACE", "SQUARE RIGHT OPEN BOX OPERATOR"})
        End With
        With ListViewG1.Items.Add("⫏")
            .SubItems.AddRange(New String() {"2ACF", "CLOSED SUBSET"})
        End With
        With ListViewG1.Items.Add("⫐")
            .SubItems.AddRange(New String() {"2AD0", "CLOSED SUPERSET"})
        End With
        With ListViewG1.Items.Add("⫑")
            .SubItems.AddRange(New String() {"2AD1", "CLOSED SUBSET OR EQUAL TO"})
        End With
        With ListViewG1.Items.Add("⫒")
            .SubItems.AddRange(New String() {"2AD2", "CLOSED SUPERSET OR EQUAL TO"})
        End With
        With ListViewG1.Items.Add("⫓")
            .SubItems.AddRange(New String() {"2AD3", "SUBSET ABOVE SUPERSET"})
        End With
        With ListViewG1.Items.Add("⫔")
            .SubItems.AddRange(New String() {"2AD4", "SUPERSET ABOVE SUBSET"})
        End With
        With ListViewG1.Items.Add("⫕")
            .SubItems.AddRange(New String() {"2AD5", "SUBSET ABOVE SUBSET"})
        End With
        With ListViewG1.Items.Add("⫖")
            .SubItems.AddRange(New String() {"2AD6", "SUPERSET ABOVE SUPERSET"})
        End With
        With ListViewG1.Items.Add("⫗")
            .SubItems.AddRange(New String() {"2AD7", "SUPERSET BESIDE SUBSET"})
        End With
        With ListViewG1.Items.Add("⫘")
            .SubItems.AddRange(New String() {"2AD8", "SUPERSET BESIDE AND JOINED BY DASH WITH SUBSET"})
        End With
        With ListViewG1.Items.Add("⫙")
            .SubItems.AddRange(New String() {"2AD9", "ELEMENT OF OPENING DOWNWARDS"})
        End With
        With ListViewG1.Items.Add("⫚")
            .SubItems.AddRange(New String() {"2ADA", "PITCHFORK WITH TEE TOP"})
        End With
        With ListViewG1.Items.Add("⫛")
            .SubItems.AddRange(New String() {"2ADB", "TRANSVERSAL INTERSECTION"})
        End With
        ' U+2ADC has a canonical decomposition to U+2ADD followed by U+0338 COMBINING LONG SOLIDUS
        ' OVERLAY, and it is excluded from recomposition. Both NFC and NFD therefore store it as
        ' two chars. If the text has been normalized, this row's Text.Length is 2 and AscW of it
        ' returns &H2ADD (10973), the next row's code, rather than the &H2ADC shown in its hex
        ' column. It is the one row in this range with a canonical decomposition.
        With ListViewG1.Items.Add("⫝̸")
            .SubItems.AddRange(New String() {"2ADC", "FORKING"})
        End With
        ' This glyph is the base character the previous row decomposes into. After canonical
        ' normalization, the first columns of 2ADC and 2ADD begin with the same char and differ
        ' only by the trailing U+0338. A lookup that compares only the first char of the text
        ' would match both rows.
        With ListViewG1.Items.Add("⫝")
            .SubItems.AddRange(New String() {"2ADD", "NONFORKING"})
        End With
        With ListViewG1.Items.Add("⫞")
            .SubItems.AddRange(New String() {"2ADE", "SHORT LEFT TACK"})
        End With
        With ListViewG1.Items.Add("⫟")
            .SubItems.AddRange(New String() {"2ADF", "SHORT DOWN TACK"})
        End With
        With ListViewG1.Items.Add("⫠")
            .SubItems.AddRange(New String() {"2AE0", "SHORT UP TACK"})
        End With
        With ListViewG1.Items.Add("⫡")
            .SubItems.AddRange(New String() {"2AE1", "PERPENDICULAR WITH S"})
        End With
        With ListViewG1.Items.Add("⫢")
            .SubItems.AddRange(New String() {"2AE2", "VERTICAL BAR TRIPLE RIGHT TURNSTILE"})
        End With
        With ListViewG1.Items.Add("⫣")
            .SubItems.AddRange(New String() {"2AE3", "DOUBLE VERTICAL BAR LEFT TURNSTILE"})
        End With
        With ListViewG1.Items.Add("⫤")
            .SubItems.AddRange(New String() {"2AE4", "VERTICAL BAR DOUBLE LEFT TURNSTILE"})
        End With
        With ListViewG1.Items.Add("⫥")
            .SubItems.AddRange(New String() {"2AE5", "DOUBLE VERTICAL BAR DOUBLE LEFT TURNSTILE"})
        End With
        With ListViewG1.Items.Add("⫦")
            .SubItems.AddRange(New String() {"2AE6", "LONG DASH FROM LEFT MEMBER OF DOUBLE VERTICAL"})
        End With
        With ListViewG1.Items.Add("⫧")
            .SubItems.AddRange(New String() {"2AE7", "SHORT DOWN TACK WITH OVERBAR"})
        End With
        With ListViewG1.Items.Add("⫨")
            .SubItems.AddRange(New String() {"2AE8", "SHORT UP TACK WITH UNDERBAR"})
        End With
        With ListViewG1.Items.Add("⫩")
            .SubItems.AddRange(New String() {"2AE9", "SHORT UP TACK ABOVE SHORT DOWN TACK"})
        End With
        With ListViewG1.Items.Add("⫪")
            .SubItems.AddRange(New String() {"2AEA", "DOUBLE DOWN TACK"})
        End With
        With ListViewG1.Items.Add("⫫")
            .SubItems.AddRange(New String() {"2AEB", "DOUBLE UP TACK"})
        End With
        With ListViewG1.Items.Add("⫬")
            .SubItems.AddRange(New String() {"2AEC", "DOUBLE STROKE NOT SIGN"})
        End With
        With ListViewG1.Items.Add("⫭")
            .SubItems.AddRange(New String() {"2AED", "REVERSED DOUBLE STROKE NOT SIGN"})
        End With
        ' The negation is part of this single code point. Unlike 2ADC, it has no decomposition
        ' mapping, so any normalization form leaves the first column as one char whose AscW is
        ' &H2AEE (10990).
        With ListViewG1.Items.Add("⫮")
            .SubItems.AddRange(New String() {"2AEE", "DOES NOT DIVIDE WITH REVERSED NEGATION SLASH"})
        End With
        With ListViewG1.Items.Add("⫯")
            .SubItems.AddRange(New String() {"2AEF", "VERTICAL LINE WITH CIRCLE ABOVE"})
        End With
        With ListViewG1.Items.Add("⫰")
            .SubItems.AddRange(New String() {"2AF0", "VERTICAL LINE WITH CIRCLE BELOW"})
        End With
        With ListViewG1.Items.Add("⫱")
            .SubItems.AddRange(New String() {"2AF1", "DOWN TACK WITH CIRCLE BELOW"})
        End With
        With ListViewG1.Items.Add("⫲")
            .SubItems.AddRange(New String() {"2AF2", "PARALLEL WITH HORIZONTAL STROKE"})
        End With
        With ListViewG1.Items.Add("⫳")
            .SubItems.AddRange(New String() {"2AF3", "PARALLEL WITH TILDE OPERATOR"})
        End With
        With ListViewG1.Items.Add("⫴")
            .SubItems.AddRange(New String() {"2AF4", "TRIPLE VERTICAL BAR BINARY RELATION"})
        End With
        With ListViewG1.Items.Add("⫵")
            .SubItems.AddRange(New String() {"2AF5", "TRIPLE VERTICAL BAR WITH HORIZONTAL STROKE"})
        End With
        With ListViewG1.Items.Add("⫶")
            .SubItems.AddRange(New String() {"2AF6", "TRIPLE COLON OPERATOR"})
        End With
        ' This row and the next look like "<<<" and ">>>" but are single characters. Unlike 2A74
        ' to 2A76, they have no compatibility mapping to ASCII, so NFKC leaves them unchanged.
        ' Typed "<<<" never equals this glyph, even after normalization.
        With ListViewG1.Items.Add("⫷")
            .SubItems.AddRange(New String() {"2AF7", "TRIPLE NESTED LESS-THAN"})
        End With
        With ListViewG1.Items.Add("⫸")
            .SubItems.AddRange(New String() {"2AF8", "TRIPLE NESTED GREATER-THAN"})
        End With
        ' This name differs from 2A9B, DOUBLE-LINE SLANTED EQUAL TO OR LESS-THAN, only in word
        ' order. Both contain "DOUBLE-LINE SLANTED" and "LESS-THAN", so a contains-check on those
        ' words returns both rows. Only an exact whole-name comparison tells 2A9B and 2AF9 apart.
        With ListViewG1.Items.Add("⫹")
            .SubItems.AddRange(New String() {"2AF9", "DOUBLE-LINE SLANTED LESS-THAN OR EQUAL TO"})
        End With
        With ListViewG1.Items.Add("⫺")
            .SubItems.AddRange(New String() {"2AFA", "DOUBLE-LINE SLANTED GREATER-THAN OR EQUAL TO"})
        End With
        With ListViewG1.Items.Add("⫻")
            .SubItems.AddRange(New String() {"2AFB", "TRIPLE SOLIDUS BINARY RELATION"})
        End With
        With ListViewG1.Items.Add("⫼")
            .SubItems.AddRange(New String() {"2AFC", "LARGE TRIPLE VERTICAL BAR OPERATOR"})
        End With
        With ListViewG1.Items.Add("⫽")
            .SubItems.AddRange(New String() {"2AFD", "DOUBLE SOLIDUS OPERATOR"})
        End With
        With ListViewG1.Items.Add("⫾")
            .SubItems.AddRange(New String() {"2AFE", "WHITE VERTICAL BAR"})
        End With
        ' This is the last row, &H2AFF (11007). If ListViewG1 was empty before the call, it sits
        ' at index 153. In general, a row's index is its code minus &H2A66 plus the number of rows
        ' already present. Inserting or dropping a row earlier in the sub shifts that arithmetic
        ' for every row after it.
        With ListViewG1.Items.Add("⫿")
            .SubItems.AddRange(New String() {"2AFF", "N-ARY WHITE VERTICAL BAR"})
        End With
    End Sub

End Class
