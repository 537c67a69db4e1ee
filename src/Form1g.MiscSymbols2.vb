Partial Public Class Form1g
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends one row per symbol, in code-point order from 26A0 to 26E9. It never clears
    ''' ListViewG1, so a second call adds a second copy of every row.
    ''' </summary>
    Sub xMisSymbols2()

        ' Items.Add returns the item it has just added, so AddRange fills that same row: the glyph
        ' goes in column 0, the hex code in column 1 and the name in column 2. The two subitems
        ' show only when the ListView is in Details view with at least three columns.
        ListViewG1.Items.Add(New ListViewItem("⚠")).SubItems.AddRange({"26A0", "WARNING SIGN"})
        ' The hex column holds the code point without any prefix. For example, "26A1" is 0x26A1 =
        ' 9889, and ChrW(9889) gives the glyph in column 0. Every code point here is below FFFF,
        ' so each glyph is a single Char.
        ListViewG1.Items.Add(New ListViewItem("⚡")).SubItems.AddRange({"26A1", "HIGH VOLTAGE SIGN"})
        ' Each row is built inline with no variable, so nothing in this method keeps a handle on
        ' it afterwards; to reach a row later, go through ListViewG1.Items by index or by
        ' comparing its text. The one-argument ListViewItem constructor sets only Text and leaves
        ' Name empty, so a keyed lookup such as Items.Find cannot locate a row by its hex code.
        ListViewG1.Items.Add(New ListViewItem("⚢")).SubItems.AddRange({"26A2", "DOUBLED FEMALE SIGN"})
        ' AddRange receives a two-element String array, so each row ends up with three subitems:
        ' SubItems(0) is the glyph itself, SubItems(1) the hex code and SubItems(2) the name. Code
        ' that reads a row back must use those indexes, and swapping the array order would swap
        ' the columns.
        ListViewG1.Items.Add(New ListViewItem("⚣")).SubItems.AddRange({"26A3", "DOUBLED MALE SIGN"})
        ListViewG1.Items.Add(New ListViewItem("⚤")).SubItems.AddRange({"26A4", "INTERLOCKED FEMALE AND MALE SIGN"})
        ListViewG1.Items.Add(New ListViewItem("⚥")).SubItems.AddRange({"26A5", "MALE AND FEMALE SIGN"})
        ListViewG1.Items.Add(New ListViewItem("⚦")).SubItems.AddRange({"26A6", "MALE WITH STROKE SIGN"})
        ListViewG1.Items.Add(New ListViewItem("⚧")).SubItems.AddRange({"26A7", "MALE WITH STROKE AND MALE AND FEMALE SIGN"})
        ListViewG1.Items.Add(New ListViewItem("⚨")).SubItems.AddRange({"26A8", "VERTICAL MALE WITH STROKE SIGN"})
        ListViewG1.Items.Add(New ListViewItem("⚩")).SubItems.AddRange({"26A9", "HORIZONTAL MALE WITH STROKE SIGN"})
        ' From here on the hex text includes letters, written in uppercase. That matches what VB's
        ' Hex function returns, so Hex(&H26AA) gives "26AA" and a plain string comparison between
        ' the two succeeds; lowercase here would break such a match unless the comparison ignored
        ' case.
        ListViewG1.Items.Add(New ListViewItem("⚪")).SubItems.AddRange({"26AA", "MEDIUM WHITE CIRCLE"})
        ListViewG1.Items.Add(New ListViewItem("⚫")).SubItems.AddRange({"26AB", "MEDIUM BLACK CIRCLE"})
        ListViewG1.Items.Add(New ListViewItem("⚬")).SubItems.AddRange({"26AC", "MEDIUM SMALL WHITE CIRCLE"})
        ListViewG1.Items.Add(New ListViewItem("⚭")).SubItems.AddRange({"26AD", "MARRIAGE SYMBOL"})
        ListViewG1.Items.Add(New ListViewItem("⚮")).SubItems.AddRange({"26AE", "DIVORCE SYMBOL"})
        ListViewG1.Items.Add(New ListViewItem("⚯")).SubItems.AddRange({"26AF", "UNMARRIED PARTNERSHIP SYMBOL"})
        ' Up to 26E1 the code points have no gap, so with an empty list at the start a row's index
        ' in this stretch is its code point minus 26A0, plus the earlier Items.Count if the list
        ' was not empty: 26B0 - 26A0 = 0x10 = 16, so COFFIN sits at index 16.
        ListViewG1.Items.Add(New ListViewItem("⚰")).SubItems.AddRange({"26B0", "COFFIN"})
        ListViewG1.Items.Add(New ListViewItem("⚱")).SubItems.AddRange({"26B1", "FUNERAL URN"})
        ListViewG1.Items.Add(New ListViewItem("⚲")).SubItems.AddRange({"26B2", "NEUTER"})
        ListViewG1.Items.Add(New ListViewItem("⚳")).SubItems.AddRange({"26B3", "CERES"})
        ListViewG1.Items.Add(New ListViewItem("⚴")).SubItems.AddRange({"26B4", "PALLAS"})
        ListViewG1.Items.Add(New ListViewItem("⚵")).SubItems.AddRange({"26B5", "JUNO"})
        ListViewG1.Items.Add(New ListViewItem("⚶")).SubItems.AddRange({"26B6", "VESTA"})
        ListViewG1.Items.Add(New ListViewItem("⚷")).SubItems.AddRange({"26B7", "CHIRON"})
        ListViewG1.Items.Add(New ListViewItem("⚸")).SubItems.AddRange({"26B8", "BLACK MOON LILITH"})
        ListViewG1.Items.Add(New ListViewItem("⚹")).SubItems.AddRange({"26B9", "SEXTILE"})
        ListViewG1.Items.Add(New ListViewItem("⚺")).SubItems.AddRange({"26BA", "SEMISEXTILE"})
        ListViewG1.Items.Add(New ListViewItem("⚻")).SubItems.AddRange({"26BB", "QUINCUNX"})
        ListViewG1.Items.Add(New ListViewItem("⚼")).SubItems.AddRange({"26BC", "SESQUIQUADRATE"})
        ' The glyph column holds the character as stored text; whether it draws as a symbol
        ' depends on the font assigned to ListViewG1, not on anything in this method.
        ListViewG1.Items.Add(New ListViewItem("⚽")).SubItems.AddRange({"26BD", "SOCCER BALL"})
        ListViewG1.Items.Add(New ListViewItem("⚾")).SubItems.AddRange({"26BE", "BASEBALL"})
        ListViewG1.Items.Add(New ListViewItem("⚿")).SubItems.AddRange({"26BF", "SQUARED KEY"})
        ListViewG1.Items.Add(New ListViewItem("⛀")).SubItems.AddRange({"26C0", "WHITE DRAUGHTS MAN"})
        ListViewG1.Items.Add(New ListViewItem("⛁")).SubItems.AddRange({"26C1", "WHITE DRAUGHTS KING"})
        ListViewG1.Items.Add(New ListViewItem("⛂")).SubItems.AddRange({"26C2", "BLACK DRAUGHTS MAN"})
        ListViewG1.Items.Add(New ListViewItem("⛃")).SubItems.AddRange({"26C3", "BLACK DRAUGHTS KING"})
        ListViewG1.Items.Add(New ListViewItem("⛄")).SubItems.AddRange({"26C4", "SNOWMAN WITHOUT SNOW"})
        ListViewG1.Items.Add(New ListViewItem("⛅")).SubItems.AddRange({"26C5", "SUN BEHIND CLOUD"})
        ListViewG1.Items.Add(New ListViewItem("⛆")).SubItems.AddRange({"26C6", "RAIN"})
        ListViewG1.Items.Add(New ListViewItem("⛇")).SubItems.AddRange({"26C7", "BLACK SNOWMAN"})
        ListViewG1.Items.Add(New ListViewItem("⛈")).SubItems.AddRange({"26C8", "THUNDER CLOUD AND RAIN"})
        ListViewG1.Items.Add(New ListViewItem("⛉")).SubItems.AddRange({"26C9", "TURNED WHITE SHOGI PIECE"})
        ListViewG1.Items.Add(New ListViewItem("⛊")).SubItems.AddRange({"26CA", "TURNED BLACK SHOGI PIECE"})
        ListViewG1.Items.Add(New ListViewItem("⛋")).SubItems.AddRange({"26CB", "WHITE DIAMOND IN SQUARE"})
        ListViewG1.Items.Add(New ListViewItem("⛌")).SubItems.AddRange({"26CC", "CROSSING LANES"})
        ListViewG1.Items.Add(New ListViewItem("⛍")).SubItems.AddRange({"26CD", "DISABLED CAR"})
        ListViewG1.Items.Add(New ListViewItem("⛎")).SubItems.AddRange({"26CE", "OPHIUCHUS"})
        ListViewG1.Items.Add(New ListViewItem("⛏")).SubItems.AddRange({"26CF", "PICK"})
        ListViewG1.Items.Add(New ListViewItem("⛐")).SubItems.AddRange({"26D0", "CAR SLIDING"})
        ListViewG1.Items.Add(New ListViewItem("⛑")).SubItems.AddRange({"26D1", "HELMET WITH WHITE CROSS"})
        ListViewG1.Items.Add(New ListViewItem("⛒")).SubItems.AddRange({"26D2", "CIRCLED CROSSING LANES"})
        ListViewG1.Items.Add(New ListViewItem("⛓")).SubItems.AddRange({"26D3", "CHAINS"})
        ListViewG1.Items.Add(New ListViewItem("⛔")).SubItems.AddRange({"26D4", "NO ENTRY"})
        ' The name column is free text with spaces and hyphens, copied as a literal; nothing here
        ' checks it against the glyph or the hex code, so an edit to one of the three must be
        ' matched by hand in the others.
        ListViewG1.Items.Add(New ListViewItem("⛕")).SubItems.AddRange({"26D5", "ALTERNATE ONE-WAY LEFT WAY TRAFFIC"})
        ListViewG1.Items.Add(New ListViewItem("⛖")).SubItems.AddRange({"26D6", "BLACK TWO-WAY LEFT WAY TRAFFIC"})
        ListViewG1.Items.Add(New ListViewItem("⛗")).SubItems.AddRange({"26D7", "WHITE TWO-WAY LEFT WAY TRAFFIC"})
        ListViewG1.Items.Add(New ListViewItem("⛘")).SubItems.AddRange({"26D8", "BLACK LEFT LANE MERGE"})
        ListViewG1.Items.Add(New ListViewItem("⛙")).SubItems.AddRange({"26D9", "WHITE LEFT LANE MERGE"})
        ListViewG1.Items.Add(New ListViewItem("⛚")).SubItems.AddRange({"26DA", "DRIVE SLOW SIGN"})
        ListViewG1.Items.Add(New ListViewItem("⛛")).SubItems.AddRange({"26DB", "HEAVY WHITE DOWN-POINTING TRIANGLE"})
        ListViewG1.Items.Add(New ListViewItem("⛜")).SubItems.AddRange({"26DC", "LEFT CLOSED ENTRY"})
        ListViewG1.Items.Add(New ListViewItem("⛝")).SubItems.AddRange({"26DD", "SQUARED SALTIRE"})
        ListViewG1.Items.Add(New ListViewItem("⛞")).SubItems.AddRange({"26DE", "FALLING DIAGONAL IN WHITE CIRCLE IN BLACK SQUARE"})
        ListViewG1.Items.Add(New ListViewItem("⛟")).SubItems.AddRange({"26DF", "BLACK TRUCK"})
        ' These two names differ only in their final digit, so a search on the name column needs
        ' an exact comparison, not a prefix or contains test, to tell them apart.
        ListViewG1.Items.Add(New ListViewItem("⛠")).SubItems.AddRange({"26E0", "RESTRICTED LEFT ENTRY-1"})
        ListViewG1.Items.Add(New ListViewItem("⛡")).SubItems.AddRange({"26E1", "RESTRICTED LEFT ENTRY-2"})
        ' The hex column skips 26E2 and 26E4 through 26E7, so a row's index cannot be worked out
        ' from its code point.
        ListViewG1.Items.Add(New ListViewItem("⛣")).SubItems.AddRange({"26E3", "HEAVY CIRCLE WITH STROKE AND TWO DOTS ABOVE"})
        ' With an empty list at the start, 26E3 ends up at index 66 and this row at 67, although
        ' 26E8 - 26A0 = 0x48 = 72; the five skipped code points account for the difference of
        ' five.
        ListViewG1.Items.Add(New ListViewItem("⛨")).SubItems.AddRange({"26E8", "BLACK CROSS ON SHIELD"})
        ' This is the last row: one call on an empty list leaves Items.Count at 69, that is 66
        ' rows for 26A0 through 26E1 plus three more, and each further call adds another 69.
        ListViewG1.Items.Add(New ListViewItem("⛩")).SubItems.AddRange({"26E9", "SHINTO SHRINE"})

    End Sub

End Class
