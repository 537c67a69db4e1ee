Partial Public Class Form1g
    Inherits System.Windows.Forms.Form

#Region " Unicode Order List: "

    ''' <summary>
    ''' Appends the 32 Block Elements, U+2580 through U+259F, in ascending code point order. Nothing
    ''' is cleared first, so a second call lists every block twice. A caller switching categories
    ''' has to empty ListViewG1.Items itself.
    ''' </summary>
    Public Sub xBlockEle() 'Block Elements
        '<- Loads List View 1->
        Dim blockItem0 As New System.Windows.Forms.ListViewItem("▀")
        ' The item is added before its subitems are filled in. This works because the collection
        ' holds this same ListViewItem instance, so the later SubItems.Add calls still reach the
        ' row shown in the list.
        ListViewG1.Items.Add(blockItem0)
        ' The code column is plain text, not a number: four uppercase hex digits with no "U+" or
        ' "&H" prefix. Anything reading it back must parse it as hexadecimal, e.g. "258A" is 9610.
        blockItem0.SubItems.Add("2580")
        ' Names in this loader and the control loader are all uppercase, while the currency loader
        ' uses sentence case. Comparisons across categories therefore need to ignore case.
        blockItem0.SubItems.Add("UPPER HALF BLOCK")
        '<--------------------------->
        Dim blockItem1 As New System.Windows.Forms.ListViewItem("▁")
        ' Each row follows the same three steps: build the item from the glyph, add it to
        ' ListViewG1, then append the code and the name. The glyph ends up in SubItems(0), the
        ' code in SubItems(1) and the name in SubItems(2), so swapping the two Add calls would
        ' swap the last two columns.
        ListViewG1.Items.Add(blockItem1)
        ' Read as hexadecimal, "2581" is 9601, one more than the row before. Across this loader
        ' the codes run from 9600 to 9631 with no gap, and that range is where the count of 32
        ' comes from.
        blockItem1.SubItems.Add("2581")
        blockItem1.SubItems.Add("LOWER ONE EIGHTH BLOCK")
        '<--------------------------->
        Dim blockItem2 As New System.Windows.Forms.ListViewItem("▂")
        ListViewG1.Items.Add(blockItem2)
        blockItem2.SubItems.Add("2582")
        ' The lower-fraction names give the filled height in eighths. 2581 is one eighth, 2582 is
        ' one quarter (two eighths), and 2583 is three eighths, so each code adds one eighth.
        blockItem2.SubItems.Add("LOWER ONE QUARTER BLOCK")
        '<--------------------------->
        Dim blockItem3 As New System.Windows.Forms.ListViewItem("▃")
        ListViewG1.Items.Add(blockItem3)
        blockItem3.SubItems.Add("2583")
        ' Three eighths at 2583 sits between one quarter and one half. The names mix quarters and
        ' eighths, so the fraction can't be read from a single word pattern.
        blockItem3.SubItems.Add("LOWER THREE EIGHTHS BLOCK")
        '<--------------------------->
        Dim blockItem4 As New System.Windows.Forms.ListViewItem("▄")
        ListViewG1.Items.Add(blockItem4)
        blockItem4.SubItems.Add("2584")
        ' LOWER HALF BLOCK at 2584 is four eighths. It mirrors UPPER HALF BLOCK at 2580, which
        ' starts the list.
        blockItem4.SubItems.Add("LOWER HALF BLOCK")
        '<--------------------------->
        Dim blockItem5 As New System.Windows.Forms.ListViewItem("▅")
        ListViewG1.Items.Add(blockItem5)
        blockItem5.SubItems.Add("2585")
        blockItem5.SubItems.Add("LOWER FIVE EIGHTHS BLOCK")
        '<--------------------------->
        Dim blockItem6 As New System.Windows.Forms.ListViewItem("▆")
        ListViewG1.Items.Add(blockItem6)
        blockItem6.SubItems.Add("2586")
        blockItem6.SubItems.Add("LOWER THREE QUARTERS BLOCK")
        '<--------------------------->
        Dim blockItem7 As New System.Windows.Forms.ListViewItem("▇")
        ListViewG1.Items.Add(blockItem7)
        blockItem7.SubItems.Add("2587")
        blockItem7.SubItems.Add("LOWER SEVEN EIGHTHS BLOCK")
        '<--------------------------->
        Dim blockItem8 As New System.Windows.Forms.ListViewItem("█")
        ListViewG1.Items.Add(blockItem8)
        blockItem8.SubItems.Add("2588")
        ' FULL BLOCK ends the lower run at eight eighths. The codes 2581 to 2588 therefore form
        ' eight steps of one eighth each.
        blockItem8.SubItems.Add("FULL BLOCK")
        '<--------------------------->
        Dim blockItem9 As New System.Windows.Forms.ListViewItem("▉")
        ' From here the run switches from lower-fraction blocks to left-fraction blocks. The codes
        ' continue without a gap, 2589 directly after 2588.
        ListViewG1.Items.Add(blockItem9)
        ' If the list was empty before the call, this row lands at index 9, the same as the
        ' variable's suffix. That match holds for every blockItem here, because the numbering
        ' starts at 0.
        blockItem9.SubItems.Add("2589")
        blockItem9.SubItems.Add("LEFT SEVEN EIGHTHS BLOCK")
        '<--------------------------->
        Dim blockItem10 As New System.Windows.Forms.ListViewItem("▊")
        ListViewG1.Items.Add(blockItem10)
        blockItem10.SubItems.Add("258A")
        ' The left-fraction names count down, from seven eighths at 2589 to one eighth at 258F.
        ' This is the reverse of the rising lower run above.
        blockItem10.SubItems.Add("LEFT THREE QUARTERS BLOCK")
        '<--------------------------->
        Dim blockItem11 As New System.Windows.Forms.ListViewItem("▋")
        ListViewG1.Items.Add(blockItem11)
        blockItem11.SubItems.Add("258B")
        blockItem11.SubItems.Add("LEFT FIVE EIGHTHS BLOCK")
        '<--------------------------->
        Dim blockItem12 As New System.Windows.Forms.ListViewItem("▌")
        ListViewG1.Items.Add(blockItem12)
        blockItem12.SubItems.Add("258C")
        ' LEFT HALF BLOCK at 258C and RIGHT HALF BLOCK at 2590 are four codes apart. The only
        ' right-side entries in this loader are 2590 and 2595.
        blockItem12.SubItems.Add("LEFT HALF BLOCK")
        '<--------------------------->
        Dim blockItem13 As New System.Windows.Forms.ListViewItem("▍")
        ListViewG1.Items.Add(blockItem13)
        blockItem13.SubItems.Add("258D")
        blockItem13.SubItems.Add("LEFT THREE EIGHTHS BLOCK")
        '<--------------------------->
        Dim blockItem14 As New System.Windows.Forms.ListViewItem("▎")
        ListViewG1.Items.Add(blockItem14)
        blockItem14.SubItems.Add("258E")
        blockItem14.SubItems.Add("LEFT ONE QUARTER BLOCK")
        '<--------------------------->
        Dim blockItem15 As New System.Windows.Forms.ListViewItem("▏")
        ListViewG1.Items.Add(blockItem15)
        blockItem15.SubItems.Add("258F")
        ' 258F closes the left run. Every code here is four uppercase hex digits, so ordinal text
        ' order matches numeric order: "258F" sorts before "2590" both as text and as 9615 before
        ' 9616.
        blockItem15.SubItems.Add("LEFT ONE EIGHTH BLOCK")
        '<--------------------------->
        Dim blockItem16 As New System.Windows.Forms.ListViewItem("▐")
        ListViewG1.Items.Add(blockItem16)
        blockItem16.SubItems.Add("2590")
        blockItem16.SubItems.Add("RIGHT HALF BLOCK")
        '<--------------------------->
        Dim blockItem17 As New System.Windows.Forms.ListViewItem("░")
        ListViewG1.Items.Add(blockItem17)
        blockItem17.SubItems.Add("2591")
        ' The shades at 2591, 2592 and 2593 go from light to dark as the code rises. They are the
        ' only names in this loader that end in SHADE.
        blockItem17.SubItems.Add("LIGHT SHADE")
        '<--------------------------->
        Dim blockItem18 As New System.Windows.Forms.ListViewItem("▒")
        ListViewG1.Items.Add(blockItem18)
        blockItem18.SubItems.Add("2592")
        blockItem18.SubItems.Add("MEDIUM SHADE")
        '<--------------------------->
        Dim blockItem19 As New System.Windows.Forms.ListViewItem("▓")
        ListViewG1.Items.Add(blockItem19)
        blockItem19.SubItems.Add("2593")
        blockItem19.SubItems.Add("DARK SHADE")
        '<--------------------------->
        Dim blockItem20 As New System.Windows.Forms.ListViewItem("▔")
        ListViewG1.Items.Add(blockItem20)
        blockItem20.SubItems.Add("2594")
        ' UPPER ONE EIGHTH BLOCK at 2594 and UPPER HALF BLOCK at 2580 are the two names in this
        ' loader that start with UPPER. The quadrant names start with QUADRANT instead.
        blockItem20.SubItems.Add("UPPER ONE EIGHTH BLOCK")
        '<--------------------------->
        Dim blockItem21 As New System.Windows.Forms.ListViewItem("▕")
        ' U+2595 sits after the shades, away from the other right-side block at 2590, because the
        ' list follows code point order rather than visual grouping.
        ListViewG1.Items.Add(blockItem21)
        blockItem21.SubItems.Add("2595")
        ' RIGHT ONE EIGHTH BLOCK is 9621 as a number. It is 5 above RIGHT HALF BLOCK at 9616, with
        ' the shades and the upper eighth in between.
        blockItem21.SubItems.Add("RIGHT ONE EIGHTH BLOCK")
        '<--------------------------->
        Dim blockItem22 As New System.Windows.Forms.ListViewItem("▖")
        ListViewG1.Items.Add(blockItem22)
        blockItem22.SubItems.Add("2596")
        ' QUADRANT LOWER LEFT at 2596 begins the quadrant rows. From here to the end of the method
        ' every name starts with QUADRANT.
        blockItem22.SubItems.Add("QUADRANT LOWER LEFT")
        '<--------------------------->
        Dim blockItem23 As New System.Windows.Forms.ListViewItem("▗")
        ListViewG1.Items.Add(blockItem23)
        blockItem23.SubItems.Add("2597")
        ' The first three quadrants each fill one quarter. 2599 is the first with three quarters,
        ' and 259D goes back to a single quarter, so the number of filled quarters does not rise
        ' with the code.
        blockItem23.SubItems.Add("QUADRANT LOWER RIGHT")
        '<--------------------------->
        Dim blockItem24 As New System.Windows.Forms.ListViewItem("▘")
        ListViewG1.Items.Add(blockItem24)
        blockItem24.SubItems.Add("2598")
        ' UPPER LEFT at 2598 comes after both lower quadrants. The single-quarter rows are
        ' therefore not in top-to-bottom order; the order is simply by ascending code.
        blockItem24.SubItems.Add("QUADRANT UPPER LEFT")
        '<--------------------------->
        Dim blockItem25 As New System.Windows.Forms.ListViewItem("▙")
        ' The quadrant names list the filled quarters, so each of these ten entries is a different
        ' combination of the four quarter cells.
        ListViewG1.Items.Add(blockItem25)
        blockItem25.SubItems.Add("2599")
        blockItem25.SubItems.Add("QUADRANT UPPER LEFT AND LOWER LEFT AND LOWER RIGHT")
        '<--------------------------->
        Dim blockItem26 As New System.Windows.Forms.ListViewItem("▚")
        ListViewG1.Items.Add(blockItem26)
        blockItem26.SubItems.Add("259A")
        ' 259A and 259E are the two diagonal pairs, upper left with lower right and upper right
        ' with lower left. In each, the two filled quarters share no edge.
        blockItem26.SubItems.Add("QUADRANT UPPER LEFT AND LOWER RIGHT")
        '<--------------------------->
        Dim blockItem27 As New System.Windows.Forms.ListViewItem("▛")
        ListViewG1.Items.Add(blockItem27)
        blockItem27.SubItems.Add("259B")
        blockItem27.SubItems.Add("QUADRANT UPPER LEFT AND UPPER RIGHT AND LOWER LEFT")
        '<--------------------------->
        Dim blockItem28 As New System.Windows.Forms.ListViewItem("▜")
        ListViewG1.Items.Add(blockItem28)
        blockItem28.SubItems.Add("259C")
        ' The quadrant names join quarters with AND in a fixed order: upper before lower, left
        ' before right. Splitting a name after the QUADRANT prefix on " AND " gives its quarters
        ' in that order for every quadrant row.
        blockItem28.SubItems.Add("QUADRANT UPPER LEFT AND UPPER RIGHT AND LOWER RIGHT")
        '<--------------------------->
        Dim blockItem29 As New System.Windows.Forms.ListViewItem("▝")
        ListViewG1.Items.Add(blockItem29)
        blockItem29.SubItems.Add("259D")
        blockItem29.SubItems.Add("QUADRANT UPPER RIGHT")
        '<--------------------------->
        Dim blockItem30 As New System.Windows.Forms.ListViewItem("▞")
        ListViewG1.Items.Add(blockItem30)
        blockItem30.SubItems.Add("259E")
        blockItem30.SubItems.Add("QUADRANT UPPER RIGHT AND LOWER LEFT")
        '<--------------------------->
        Dim blockItem31 As New System.Windows.Forms.ListViewItem("▟")
        ListViewG1.Items.Add(blockItem31)
        blockItem31.SubItems.Add("259F")
        ' 259F is 9631 as a number. That gives 9631 - 9600 + 1 = 32 rows, and in a list that was
        ' empty before the call the last index is 31.
        blockItem31.SubItems.Add("QUADRANT UPPER RIGHT AND LOWER LEFT AND LOWER RIGHT")

        '<--------------------------------------------------------------------------------------------------------------------------------------------------->
    End Sub ' Add 32

    ''' <summary>
    ''' Appends the 39 control pictures U+2400 through U+2426 in ascending order, including the
    ''' three entries 2422 to 2424 whose names don't begin with "SYMBOL FOR". As with the block
    ''' loader, existing items stay, so repeated calls duplicate the list.
    ''' </summary>
    Public Sub xControlSymbols() 'Control Symbols
        '<- Loads List View 1->

        Dim controlItem1 As New System.Windows.Forms.ListViewItem("␀")
        ' Variable numbering here starts at 1, so controlItem39 is the 39th item, whereas in the
        ' block loader blockItem31 is the 32nd.
        ListViewG1.Items.Add(controlItem1)
        ' These glyphs are printable pictures of control characters, not the control codes
        ' themselves, so the inserted character never acts as a control. For codes 00 to 1F the
        ' picture sits at 2400 plus the control code, e.g. line feed 0A gives 240A.
        controlItem1.SubItems.Add("2400")
        controlItem1.SubItems.Add("SYMBOL FOR NULL")
        '<--------------------------->
        Dim controlItem2 As New System.Windows.Forms.ListViewItem("␁")
        ' Because control items are numbered from 1, controlItemN sits at index N - 1 in a list
        ' that was empty before the call. controlItem2, for example, sits at index 1.
        ListViewG1.Items.Add(controlItem2)
        ' 2401 is 2400 plus control code 01. In an empty list the row index equals the control
        ' code shown, up to 241F.
        controlItem2.SubItems.Add("2401")
        controlItem2.SubItems.Add("SYMBOL FOR START OF HEADING")
        '<--------------------------->
        Dim controlItem3 As New System.Windows.Forms.ListViewItem("␂")
        ListViewG1.Items.Add(controlItem3)
        controlItem3.SubItems.Add("2402")
        controlItem3.SubItems.Add("SYMBOL FOR START OF TEXT")
        '<--------------------------->
        Dim controlItem4 As New System.Windows.Forms.ListViewItem("␃")
        ListViewG1.Items.Add(controlItem4)
        controlItem4.SubItems.Add("2403")
        ' Codes 02 and 03, start and end of text, are adjacent, as are shift out and shift in at
        ' 240E and 240F.
        controlItem4.SubItems.Add("SYMBOL FOR END OF TEXT")
        '<--------------------------->
        Dim controlItem5 As New System.Windows.Forms.ListViewItem("␄")
        ListViewG1.Items.Add(controlItem5)
        controlItem5.SubItems.Add("2404")
        controlItem5.SubItems.Add("SYMBOL FOR END OF TRANSMISSION")
        '<--------------------------->
        Dim controlItem6 As New System.Windows.Forms.ListViewItem("␅")
        ListViewG1.Items.Add(controlItem6)
        controlItem6.SubItems.Add("2405")
        controlItem6.SubItems.Add("SYMBOL FOR ENQUIRY")
        '<--------------------------->
        Dim controlItem7 As New System.Windows.Forms.ListViewItem("␆")
        ListViewG1.Items.Add(controlItem7)
        controlItem7.SubItems.Add("2406")
        ' Each of these names is "SYMBOL FOR " followed by the control's name. Removing that
        ' prefix leaves the control name for every row up to 2421.
        controlItem7.SubItems.Add("SYMBOL FOR ACKNOWLEDGE")
        '<--------------------------->
        Dim controlItem8 As New System.Windows.Forms.ListViewItem("␇")
        ListViewG1.Items.Add(controlItem8)
        controlItem8.SubItems.Add("2407")
        controlItem8.SubItems.Add("SYMBOL FOR BELL")
        '<--------------------------->
        Dim controlItem9 As New System.Windows.Forms.ListViewItem("␈")
        ListViewG1.Items.Add(controlItem9)
        controlItem9.SubItems.Add("2408")
        controlItem9.SubItems.Add("SYMBOL FOR BACKSPACE")
        '<--------------------------->
        Dim controlItem10 As New System.Windows.Forms.ListViewItem("␉")
        ListViewG1.Items.Add(controlItem10)
        controlItem10.SubItems.Add("2409")
        ' Tab at 2409 starts the run 2409 to 240D: tab, line feed, vertical tab, form feed and
        ' carriage return. These cover control codes 09 to 0D without a break.
        controlItem10.SubItems.Add("SYMBOL FOR HORIZONTAL TABULATION")
        '<--------------------------->
        Dim controlItem11 As New System.Windows.Forms.ListViewItem("␊")
        ListViewG1.Items.Add(controlItem11)
        controlItem11.SubItems.Add("240A")
        controlItem11.SubItems.Add("SYMBOL FOR LINE FEED")
        '<--------------------------->
        Dim controlItem12 As New System.Windows.Forms.ListViewItem("␋")
        ListViewG1.Items.Add(controlItem12)
        controlItem12.SubItems.Add("240B")
        controlItem12.SubItems.Add("SYMBOL FOR VERTICAL TABULATION")
        '<--------------------------->
        Dim controlItem13 As New System.Windows.Forms.ListViewItem("␌")
        ListViewG1.Items.Add(controlItem13)
        controlItem13.SubItems.Add("240C")
        controlItem13.SubItems.Add("SYMBOL FOR FORM FEED")
        '<--------------------------->
        Dim controlItem14 As New System.Windows.Forms.ListViewItem("␍")
        ListViewG1.Items.Add(controlItem14)
        controlItem14.SubItems.Add("240D")
        ' CARRIAGE RETURN at 240D and LINE FEED at 240A are separate rows. No row pairs them; the
        ' NEWLINE entry at 2424 is a row of its own outside the offset pattern.
        controlItem14.SubItems.Add("SYMBOL FOR CARRIAGE RETURN")
        '<--------------------------->
        Dim controlItem15 As New System.Windows.Forms.ListViewItem("␎")
        ListViewG1.Items.Add(controlItem15)
        controlItem15.SubItems.Add("240E")
        controlItem15.SubItems.Add("SYMBOL FOR SHIFT OUT")
        '<--------------------------->
        Dim controlItem16 As New System.Windows.Forms.ListViewItem("␏")
        ListViewG1.Items.Add(controlItem16)
        controlItem16.SubItems.Add("240F")
        controlItem16.SubItems.Add("SYMBOL FOR SHIFT IN")
        '<--------------------------->
        Dim controlItem17 As New System.Windows.Forms.ListViewItem("␐")
        ListViewG1.Items.Add(controlItem17)
        controlItem17.SubItems.Add("2410")
        ' 2410 begins the second group of sixteen. Here the code's third hex digit is 1, matching
        ' the high digit of control codes 10 to 1F.
        controlItem17.SubItems.Add("SYMBOL FOR DATA LINK ESCAPE")
        '<--------------------------->
        Dim controlItem18 As New System.Windows.Forms.ListViewItem("␑")
        ListViewG1.Items.Add(controlItem18)
        controlItem18.SubItems.Add("2411")
        ' The four device-control rows sit at 2411 to 2414 in the order ONE to FOUR. Their names
        ' differ only in the last word.
        controlItem18.SubItems.Add("SYMBOL FOR DEVICE CONTROL ONE")
        '<--------------------------->
        Dim controlItem19 As New System.Windows.Forms.ListViewItem("␒")
        ListViewG1.Items.Add(controlItem19)
        controlItem19.SubItems.Add("2412")
        controlItem19.SubItems.Add("SYMBOL FOR DEVICE CONTROL TWO")
        '<--------------------------->
        Dim controlItem20 As New System.Windows.Forms.ListViewItem("␓")
        ListViewG1.Items.Add(controlItem20)
        controlItem20.SubItems.Add("2413")
        controlItem20.SubItems.Add("SYMBOL FOR DEVICE CONTROL THREE")
        '<--------------------------->
        Dim controlItem21 As New System.Windows.Forms.ListViewItem("␔")
        ListViewG1.Items.Add(controlItem21)
        controlItem21.SubItems.Add("2414")
        controlItem21.SubItems.Add("SYMBOL FOR DEVICE CONTROL FOUR")
        '<--------------------------->
        Dim controlItem22 As New System.Windows.Forms.ListViewItem("␕")
        ListViewG1.Items.Add(controlItem22)
        controlItem22.SubItems.Add("2415")
        controlItem22.SubItems.Add("SYMBOL FOR NEGATIVE ACKNOWLEDGE")
        '<--------------------------->
        Dim controlItem23 As New System.Windows.Forms.ListViewItem("␖")
        ListViewG1.Items.Add(controlItem23)
        controlItem23.SubItems.Add("2416")
        controlItem23.SubItems.Add("SYMBOL FOR SYNCHRONOUS IDLE")
        '<--------------------------->
        Dim controlItem24 As New System.Windows.Forms.ListViewItem("␗")
        ListViewG1.Items.Add(controlItem24)
        controlItem24.SubItems.Add("2417")
        controlItem24.SubItems.Add("SYMBOL FOR END OF TRANSMISSION BLOCK")
        '<--------------------------->
        Dim controlItem25 As New System.Windows.Forms.ListViewItem("␘")
        ListViewG1.Items.Add(controlItem25)
        controlItem25.SubItems.Add("2418")
        controlItem25.SubItems.Add("SYMBOL FOR CANCEL")
        '<--------------------------->
        Dim controlItem26 As New System.Windows.Forms.ListViewItem("␙")
        ListViewG1.Items.Add(controlItem26)
        controlItem26.SubItems.Add("2419")
        controlItem26.SubItems.Add("SYMBOL FOR END OF MEDIUM")
        '<--------------------------->
        Dim controlItem27 As New System.Windows.Forms.ListViewItem("␚")
        ListViewG1.Items.Add(controlItem27)
        controlItem27.SubItems.Add("241A")
        controlItem27.SubItems.Add("SYMBOL FOR SUBSTITUTE")
        '<--------------------------->
        Dim controlItem28 As New System.Windows.Forms.ListViewItem("␛")
        ListViewG1.Items.Add(controlItem28)
        controlItem28.SubItems.Add("241B")
        controlItem28.SubItems.Add("SYMBOL FOR ESCAPE")
        '<--------------------------->
        Dim controlItem29 As New System.Windows.Forms.ListViewItem("␜")
        ListViewG1.Items.Add(controlItem29)
        controlItem29.SubItems.Add("241C")
        ' 241C to 241F are the file, group, record and unit separators, in that order as the codes
        ' rise.
        controlItem29.SubItems.Add("SYMBOL FOR FILE SEPARATOR")
        '<--------------------------->
        Dim controlItem30 As New System.Windows.Forms.ListViewItem("␝")
        ListViewG1.Items.Add(controlItem30)
        controlItem30.SubItems.Add("241D")
        controlItem30.SubItems.Add("SYMBOL FOR GROUP SEPARATOR")
        '<--------------------------->
        Dim controlItem31 As New System.Windows.Forms.ListViewItem("␞")
        ListViewG1.Items.Add(controlItem31)
        controlItem31.SubItems.Add("241E")
        controlItem31.SubItems.Add("SYMBOL FOR RECORD SEPARATOR")
        '<--------------------------->
        Dim controlItem32 As New System.Windows.Forms.ListViewItem("␟")
        ListViewG1.Items.Add(controlItem32)
        controlItem32.SubItems.Add("241F")
        ' 241F is 9247 as a number, or 9216 + 31. It is the last of the 32 rows whose code is 2400
        ' plus a control code from 00 to 1F.
        controlItem32.SubItems.Add("SYMBOL FOR UNIT SEPARATOR")
        '<--------------------------->
        Dim controlItem33 As New System.Windows.Forms.ListViewItem("␠")
        ListViewG1.Items.Add(controlItem33)
        ' Space (20) follows the same offset, 2400 + 20 = 2420. Delete at 2421 does not, since the
        ' delete control code is 7F.
        controlItem33.SubItems.Add("2420")
        controlItem33.SubItems.Add("SYMBOL FOR SPACE")
        '<--------------------------->
        Dim controlItem34 As New System.Windows.Forms.ListViewItem("␡")
        ListViewG1.Items.Add(controlItem34)
        controlItem34.SubItems.Add("2421")
        controlItem34.SubItems.Add("SYMBOL FOR DELETE")
        '<--------------------------->
        Dim controlItem35 As New System.Windows.Forms.ListViewItem("␢")
        ListViewG1.Items.Add(controlItem35)
        controlItem35.SubItems.Add("2422")
        ' Mapping this column back to a control code by subtracting 2400 gives the right result
        ' only for rows up to 2420. BLANK SYMBOL and OPEN BOX carry no control name at all.
        controlItem35.SubItems.Add("BLANK SYMBOL")
        '<--------------------------->
        Dim controlItem36 As New System.Windows.Forms.ListViewItem("␣")
        ListViewG1.Items.Add(controlItem36)
        controlItem36.SubItems.Add("2423")
        controlItem36.SubItems.Add("OPEN BOX")
        '<--------------------------->
        Dim controlItem37 As New System.Windows.Forms.ListViewItem("␤")
        ListViewG1.Items.Add(controlItem37)
        controlItem37.SubItems.Add("2424")
        ' A name search for "LINE FEED" does not find NEWLINE at 2424, but a plain substring
        ' search for "LINE" finds both 240A and 2424.
        controlItem37.SubItems.Add("SYMBOL FOR NEWLINE")
        '<--------------------------->
        Dim controlItem38 As New System.Windows.Forms.ListViewItem("␥")
        ListViewG1.Items.Add(controlItem38)
        controlItem38.SubItems.Add("2425")
        ' The two FORM TWO rows repeat the delete and substitute names from 2421 and 241A with "
        ' FORM TWO" added. A prefix match on those names therefore returns two rows each.
        controlItem38.SubItems.Add("SYMBOL FOR DELETE FORM TWO")
        '<--------------------------->
        Dim controlItem39 As New System.Windows.Forms.ListViewItem("␦")
        ListViewG1.Items.Add(controlItem39)
        controlItem39.SubItems.Add("2426")
        ' 2426 is 9254 as a number, and 9254 - 9216 + 1 = 39 rows, which is the count this loader
        ' adds.
        controlItem39.SubItems.Add("SYMBOL FOR SUBSTITUTE FORM TWO")
        '<--------------------------------------------------------------------------------------------------------------------------------------------------->

    End Sub 'Adds 39

    ''' <summary>
    ''' Appends 37 currency-related signs. Unlike the other two loaders, this list is not sorted by
    ''' code point: it rises from 0024 to FDFC and then restarts at 20A0. Code that assumes
    ''' ascending codes across the whole list does not hold here.
    ''' </summary>
    Public Sub xCurrencies() 'Currency Symbols
        '<- Loads List View 1->
        Dim currencyItem0 As New System.Windows.Forms.ListViewItem("$")
        ' "$" lies in the ASCII range, so its code is zero-padded to "0024" to keep the four-digit
        ' width used in every other row.
        ListViewG1.Items.Add(currencyItem0)
        ' "0024" read as hexadecimal is 36, the smallest code in the three loaders. Code that
        ' strips leading zeros before comparing text won't match this column as stored.
        currencyItem0.SubItems.Add("0024")
        currencyItem0.SubItems.Add("Dollar sign")
        '<---------------- 1->
        Dim currencyItem1 As New System.Windows.Forms.ListViewItem("¢")
        ListViewG1.Items.Add(currencyItem1)
        ' 00A2 to 00A5 are 162 to 165 as numbers, four consecutive codes with no gap.
        currencyItem1.SubItems.Add("00A2")
        currencyItem1.SubItems.Add("Cent sign")
        '<---------------- 1->
        Dim currencyItem2 As New System.Windows.Forms.ListViewItem("£")
        ListViewG1.Items.Add(currencyItem2)
        currencyItem2.SubItems.Add("00A3")
        currencyItem2.SubItems.Add("Pound sign")
        '<---------------- 1->
        Dim currencyItem3 As New System.Windows.Forms.ListViewItem("¤")
        ListViewG1.Items.Add(currencyItem3)
        currencyItem3.SubItems.Add("00A4")
        ' The generic Currency sign names no particular currency. It sits between the pound and
        ' yen rows only because of its code.
        currencyItem3.SubItems.Add("Currency sign")
        '<---------------- 1->
        Dim currencyItem4 As New System.Windows.Forms.ListViewItem("¥")
        ListViewG1.Items.Add(currencyItem4)
        currencyItem4.SubItems.Add("00A5")
        currencyItem4.SubItems.Add("Yen sign")
        '<---------------- 1->
        Dim currencyItem5 As New System.Windows.Forms.ListViewItem("ƒ")
        ListViewG1.Items.Add(currencyItem5)
        currencyItem5.SubItems.Add("0192")
        ' 0192 is 402. The codes keep rising from 0024 up to FDFC; the Latin f row continues that
        ' run.
        currencyItem5.SubItems.Add("Latin f")
        '<---------------- 1->
        Dim currencyItem6 As New System.Windows.Forms.ListViewItem("؋")
        ' Several glyphs from here on come from right-to-left or complex scripts. Whether they
        ' render depends on the font of ListViewG1 containing them; otherwise a box or fallback
        ' glyph appears.
        ListViewG1.Items.Add(currencyItem6)
        currencyItem6.SubItems.Add("060B")
        currencyItem6.SubItems.Add("Afghani sign")
        '<---------------- 1->
        Dim currencyItem7 As New System.Windows.Forms.ListViewItem("৲")
        ListViewG1.Items.Add(currencyItem7)
        currencyItem7.SubItems.Add("09F2")
        ' The two Bengali rows, 09F2 and 09F3, differ in name only by mark versus sign, and in
        ' code only by the last digit.
        currencyItem7.SubItems.Add("Bengali rupee mark")
        '<---------------- 1->
        Dim currencyItem8 As New System.Windows.Forms.ListViewItem("৳")
        ListViewG1.Items.Add(currencyItem8)
        currencyItem8.SubItems.Add("09F3")
        currencyItem8.SubItems.Add("Bengali rupee sign")
        '<---------------- 1->
        Dim currencyItem9 As New System.Windows.Forms.ListViewItem("૱")
        ListViewG1.Items.Add(currencyItem9)
        currencyItem9.SubItems.Add("0AF1")
        currencyItem9.SubItems.Add("Gujarati rupee sign")
        '<---------------- 1->
        Dim currencyItem10 As New System.Windows.Forms.ListViewItem("௹")
        ListViewG1.Items.Add(currencyItem10)
        currencyItem10.SubItems.Add("0BF9")
        currencyItem10.SubItems.Add("Tamil rupee sign")
        '<---------------- 1->
        Dim currencyItem11 As New System.Windows.Forms.ListViewItem("฿")
        ListViewG1.Items.Add(currencyItem11)
        currencyItem11.SubItems.Add("0E3F")
        ' Thai Baht and Khmer Riel don't end in "sign", unlike 27 of the 37 names here. A filter
        ' on names ending in "sign" misses them, and a case-sensitive one also misses EURO SIGN at
        ' 20AC.
        currencyItem11.SubItems.Add("Thai Baht")
        '<---------------- 1->
        Dim currencyItem12 As New System.Windows.Forms.ListViewItem("៛")
        ListViewG1.Items.Add(currencyItem12)
        currencyItem12.SubItems.Add("17DB")
        currencyItem12.SubItems.Add("Khmer Riel")
        '<---------------- 1->
        Dim currencyItem13 As New System.Windows.Forms.ListViewItem("ℳ")
        ListViewG1.Items.Add(currencyItem13)
        currencyItem13.SubItems.Add("2133")
        ' 2133 is 8499, higher than every code in the later 20A0 to 20B1 run (8352 to 8369). A
        ' sort of this loader by code would therefore put that whole run ahead of this row.
        currencyItem13.SubItems.Add("Script capital m")
        '<---------------- 1->
        Dim currencyItem14 As New System.Windows.Forms.ListViewItem("元")
        ' Like every glyph in these loaders, these ideographs are single UTF-16 code units, so
        ' each item's text is exactly one Char. The hex code stays unique across all three
        ' loaders, so that column, not the name, is the one to look rows up by.
        ListViewG1.Items.Add(currencyItem14)
        currencyItem14.SubItems.Add("5143")
        ' 5143 is 20803, and the CJK rows 5143, 5186, 5706 and 5713 rise among themselves.
        currencyItem14.SubItems.Add("Chinese Yuan")
        '<---------------- 1->
        Dim currencyItem15 As New System.Windows.Forms.ListViewItem("円")
        ListViewG1.Items.Add(currencyItem15)
        currencyItem15.SubItems.Add("5186")
        ' "Yen" here and "Yen sign" at 00A5 differ only by the word sign. A name search for Yen
        ' returns two rows with different glyphs and codes.
        currencyItem15.SubItems.Add("Yen")
        '<---------------- 1->
        Dim currencyItem16 As New System.Windows.Forms.ListViewItem("圆")
        ' This entry and the next both carry the name "Chinese symbol", so the name column is not
        ' unique within this category.
        ListViewG1.Items.Add(currencyItem16)
        currencyItem16.SubItems.Add("5706")
        currencyItem16.SubItems.Add("Chinese symbol")
        '<---------------- 1->
        Dim currencyItem17 As New System.Windows.Forms.ListViewItem("圓")
        ListViewG1.Items.Add(currencyItem17)
        currencyItem17.SubItems.Add("5713")
        ' 5713 is 22291, still below FDFC, so the rising part of this loader continues into the
        ' Rial row next.
        currencyItem17.SubItems.Add("Chinese symbol")
        '<---------------- 1->
        Dim currencyItem18 As New System.Windows.Forms.ListViewItem("﷼")
        ' FDFC sits between 5713 and 20A0 in insertion order. Moving it changes the list position
        ' of every item after it.
        ListViewG1.Items.Add(currencyItem18)
        currencyItem18.SubItems.Add("FDFC")
        ' FDFC, 64508 as a number, is the largest code in all three loaders. It is the last row
        ' before the codes drop back to 20A0.
        currencyItem18.SubItems.Add("Rial sign")
        '<---------------- 1->
        Dim currencyItem19 As New System.Windows.Forms.ListViewItem("₠")
        ' The 20A0 to 20B1 run below is contiguous and ascending, 18 entries in all. Only the FDFC
        ' row above breaks the ordering of this loader.
        ListViewG1.Items.Add(currencyItem19)
        currencyItem19.SubItems.Add("20A0")
        ' 20A0 is 8352. Ignoring case, this name and the one at 20AC both read "euro sign": a
        ' case-insensitive name lookup returns two rows, while a case-sensitive one tells them
        ' apart.
        currencyItem19.SubItems.Add("Euro sign")
        '<---------------- 1->
        Dim currencyItem20 As New System.Windows.Forms.ListViewItem("₡")
        ListViewG1.Items.Add(currencyItem20)
        currencyItem20.SubItems.Add("20A1")
        currencyItem20.SubItems.Add("Colon sign")
        '<---------------- 1->
        Dim currencyItem21 As New System.Windows.Forms.ListViewItem("₢")
        ListViewG1.Items.Add(currencyItem21)
        currencyItem21.SubItems.Add("20A2")
        currencyItem21.SubItems.Add("Cruzeiro sign")
        '<---------------- 1->
        Dim currencyItem22 As New System.Windows.Forms.ListViewItem("₣")
        ListViewG1.Items.Add(currencyItem22)
        currencyItem22.SubItems.Add("20A3")
        currencyItem22.SubItems.Add("French Franc sign")
        '<---------------- 1->
        Dim currencyItem23 As New System.Windows.Forms.ListViewItem("₤")
        ListViewG1.Items.Add(currencyItem23)
        currencyItem23.SubItems.Add("20A4")
        currencyItem23.SubItems.Add("Lira sign")
        '<---------------- 1->
        Dim currencyItem24 As New System.Windows.Forms.ListViewItem("₥")
        ListViewG1.Items.Add(currencyItem24)
        currencyItem24.SubItems.Add("20A5")
        ' If the list was empty before the call, Mill sign sits at index 24. currencyItemN always
        ' sits at index N here, because the numbering starts at 0.
        currencyItem24.SubItems.Add("Mill sign")
        '<---------------- 1->
        Dim currencyItem25 As New System.Windows.Forms.ListViewItem("₦")
        ListViewG1.Items.Add(currencyItem25)
        currencyItem25.SubItems.Add("20A6")
        currencyItem25.SubItems.Add("Naira sign")
        '<---------------- 1->
        Dim currencyItem26 As New System.Windows.Forms.ListViewItem("₧")
        ListViewG1.Items.Add(currencyItem26)
        currencyItem26.SubItems.Add("20A7")
        currencyItem26.SubItems.Add("Peseta sign")
        '<---------------- 1->
        Dim currencyItem27 As New System.Windows.Forms.ListViewItem("₨")
        ListViewG1.Items.Add(currencyItem27)
        currencyItem27.SubItems.Add("20A8")
        ' Rupee sign at 20A8 is the fifth name in this loader that contains "rupee", after the two
        ' Bengali rows and the Gujarati and Tamil rows.
        currencyItem27.SubItems.Add("Rupee sign")
        '<---------------- 1->
        Dim currencyItem28 As New System.Windows.Forms.ListViewItem("₩")
        ListViewG1.Items.Add(currencyItem28)
        currencyItem28.SubItems.Add("20A9")
        currencyItem28.SubItems.Add("Won sign")
        '<---------------- 1->
        Dim currencyItem29 As New System.Windows.Forms.ListViewItem("₪")
        ListViewG1.Items.Add(currencyItem29)
        currencyItem29.SubItems.Add("20AA")
        currencyItem29.SubItems.Add("New Sheqel sign")
        '<---------------- 1->
        Dim currencyItem30 As New System.Windows.Forms.ListViewItem("₫")
        ListViewG1.Items.Add(currencyItem30)
        currencyItem30.SubItems.Add("20AB")
        currencyItem30.SubItems.Add("Dong sign")
        '<---------------- 1->
        Dim currencyItem31 As New System.Windows.Forms.ListViewItem("€")
        ListViewG1.Items.Add(currencyItem31)
        currencyItem31.SubItems.Add("20AC")
        ' 20AC is 8364, twelve above 20A0, so it is the 13th row of the contiguous run. Its name
        ' is fully uppercase, unlike the names around it.
        currencyItem31.SubItems.Add("EURO SIGN")
        '<---------------- 1->
        Dim currencyItem32 As New System.Windows.Forms.ListViewItem("₭")
        ListViewG1.Items.Add(currencyItem32)
        currencyItem32.SubItems.Add("20AD")
        currencyItem32.SubItems.Add("Kip sign")
        '<---------------- 1->
        Dim currencyItem33 As New System.Windows.Forms.ListViewItem("₮")
        ListViewG1.Items.Add(currencyItem33)
        currencyItem33.SubItems.Add("20AE")
        currencyItem33.SubItems.Add("Tugrik sign")
        '<---------------- 1->
        Dim currencyItem34 As New System.Windows.Forms.ListViewItem("₯")
        ListViewG1.Items.Add(currencyItem34)
        currencyItem34.SubItems.Add("20AF")
        currencyItem34.SubItems.Add("Drachma sign")
        '<---------------- 1->
        Dim currencyItem35 As New System.Windows.Forms.ListViewItem("₰")
        ListViewG1.Items.Add(currencyItem35)
        currencyItem35.SubItems.Add("20B0")
        currencyItem35.SubItems.Add("German penny sign")
        '<---------------- 1->
        Dim currencyItem36 As New System.Windows.Forms.ListViewItem("₱")
        ListViewG1.Items.Add(currencyItem36)
        currencyItem36.SubItems.Add("20B1")
        ' 20B1 is 8369, and 8369 - 8352 + 1 = 18 rows in the final run. With the 19 rows before
        ' it, that gives the 37 this loader adds.
        currencyItem36.SubItems.Add("Peso sign")

        '<--------------------------------------------------------------------------------------------------------------------------------------------------->
    End Sub 'Add 37
#End Region
End Class
