Imports System.IO
Imports Microsoft.Win32
Imports System.Runtime.InteropServices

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
        Dim ilort0 As New System.Windows.Forms.ListViewItem("▀")
        ' The item is added before its subitems are filled in. This works because the collection
        ' holds this same ListViewItem instance, so the later SubItems.Add calls still reach the
        ' row shown in the list.
        ListViewG1.Items.Add(ilort0)
        ' The code column is plain text, not a number: four uppercase hex digits with no "U+" or
        ' "&H" prefix. Anything reading it back must parse it as hexadecimal, e.g. "258A" is 9610.
        ilort0.SubItems.Add("2580")
        ' Names in this loader and the control loader are all uppercase, while the currency loader
        ' uses sentence case. Comparisons across categories therefore need to ignore case.
        ilort0.SubItems.Add("UPPER HALF BLOCK")
        '<--------------------------->
        Dim ilort1 As New System.Windows.Forms.ListViewItem("▁")
        ListViewG1.Items.Add(ilort1)
        ilort1.SubItems.Add("2581")
        ilort1.SubItems.Add("LOWER ONE EIGHTH BLOCK")
        '<--------------------------->
        Dim ilort2 As New System.Windows.Forms.ListViewItem("▂")
        ListViewG1.Items.Add(ilort2)
        ilort2.SubItems.Add("2582")
        ilort2.SubItems.Add("LOWER ONE QUARTER BLOCK")
        '<--------------------------->
        Dim ilort3 As New System.Windows.Forms.ListViewItem("▃")
        ListViewG1.Items.Add(ilort3)
        ilort3.SubItems.Add("2583")
        ilort3.SubItems.Add("LOWER THREE EIGHTHS BLOCK")
        '<--------------------------->
        Dim ilort4 As New System.Windows.Forms.ListViewItem("▄")
        ListViewG1.Items.Add(ilort4)
        ilort4.SubItems.Add("2584")
        ilort4.SubItems.Add("LOWER HALF BLOCK")
        '<--------------------------->
        Dim ilort5 As New System.Windows.Forms.ListViewItem("▅")
        ListViewG1.Items.Add(ilort5)
        ilort5.SubItems.Add("2585")
        ilort5.SubItems.Add("LOWER FIVE EIGHTHS BLOCK")
        '<--------------------------->
        Dim ilort6 As New System.Windows.Forms.ListViewItem("▆")
        ListViewG1.Items.Add(ilort6)
        ilort6.SubItems.Add("2586")
        ilort6.SubItems.Add("LOWER THREE QUARTERS BLOCK")
        '<--------------------------->
        Dim ilort7 As New System.Windows.Forms.ListViewItem("▇")
        ListViewG1.Items.Add(ilort7)
        ilort7.SubItems.Add("2587")
        ilort7.SubItems.Add("LOWER SEVEN EIGHTHS BLOCK")
        '<--------------------------->
        Dim ilort8 As New System.Windows.Forms.ListViewItem("█")
        ListViewG1.Items.Add(ilort8)
        ilort8.SubItems.Add("2588")
        ilort8.SubItems.Add("FULL BLOCK")
        '<--------------------------->
        Dim ilort9 As New System.Windows.Forms.ListViewItem("▉")
        ' From here the run switches from lower-fraction blocks to left-fraction blocks. The codes
        ' continue without a gap, 2589 directly after 2588.
        ListViewG1.Items.Add(ilort9)
        ilort9.SubItems.Add("2589")
        ilort9.SubItems.Add("LEFT SEVEN EIGHTHS BLOCK")
        '<--------------------------->
        Dim ilort10 As New System.Windows.Forms.ListViewItem("▊")
        ListViewG1.Items.Add(ilort10)
        ilort10.SubItems.Add("258A")
        ilort10.SubItems.Add("LEFT THREE QUARTERS BLOCK")
        '<--------------------------->
        Dim ilort11 As New System.Windows.Forms.ListViewItem("▋")
        ListViewG1.Items.Add(ilort11)
        ilort11.SubItems.Add("258B")
        ilort11.SubItems.Add("LEFT FIVE EIGHTHS BLOCK")
        '<--------------------------->
        Dim ilort12 As New System.Windows.Forms.ListViewItem("▌")
        ListViewG1.Items.Add(ilort12)
        ilort12.SubItems.Add("258C")
        ilort12.SubItems.Add("LEFT HALF BLOCK")
        '<--------------------------->
        Dim ilort13 As New System.Windows.Forms.ListViewItem("▍")
        ListViewG1.Items.Add(ilort13)
        ilort13.SubItems.Add("258D")
        ilort13.SubItems.Add("LEFT THREE EIGHTHS BLOCK")
        '<--------------------------->
        Dim ilort14 As New System.Windows.Forms.ListViewItem("▎")
        ListViewG1.Items.Add(ilort14)
        ilort14.SubItems.Add("258E")
        ilort14.SubItems.Add("LEFT ONE QUARTER BLOCK")
        '<--------------------------->
        Dim ilort15 As New System.Windows.Forms.ListViewItem("▏")
        ListViewG1.Items.Add(ilort15)
        ilort15.SubItems.Add("258F")
        ilort15.SubItems.Add("LEFT ONE EIGHTH BLOCK")
        '<--------------------------->
        Dim ilort16 As New System.Windows.Forms.ListViewItem("▐")
        ListViewG1.Items.Add(ilort16)
        ilort16.SubItems.Add("2590")
        ilort16.SubItems.Add("RIGHT HALF BLOCK")
        '<--------------------------->
        Dim ilort17 As New System.Windows.Forms.ListViewItem("░")
        ListViewG1.Items.Add(ilort17)
        ilort17.SubItems.Add("2591")
        ilort17.SubItems.Add("LIGHT SHADE")
        '<--------------------------->
        Dim ilort18 As New System.Windows.Forms.ListViewItem("▒")
        ListViewG1.Items.Add(ilort18)
        ilort18.SubItems.Add("2592")
        ilort18.SubItems.Add("MEDIUM SHADE")
        '<--------------------------->
        Dim ilort19 As New System.Windows.Forms.ListViewItem("▓")
        ListViewG1.Items.Add(ilort19)
        ilort19.SubItems.Add("2593")
        ilort19.SubItems.Add("DARK SHADE")
        '<--------------------------->
        Dim ilort20 As New System.Windows.Forms.ListViewItem("▔")
        ListViewG1.Items.Add(ilort20)
        ilort20.SubItems.Add("2594")
        ilort20.SubItems.Add("UPPER ONE EIGHTH BLOCK")
        '<--------------------------->
        Dim ilort21 As New System.Windows.Forms.ListViewItem("▕")
        ' U+2595 sits after the shades, away from the other right-side block at 2590, because the
        ' list follows code point order rather than visual grouping.
        ListViewG1.Items.Add(ilort21)
        ilort21.SubItems.Add("2595")
        ilort21.SubItems.Add("RIGHT ONE EIGHTH BLOCK")
        '<--------------------------->
        Dim ilort22 As New System.Windows.Forms.ListViewItem("▖")
        ListViewG1.Items.Add(ilort22)
        ilort22.SubItems.Add("2596")
        ilort22.SubItems.Add("QUADRANT LOWER LEFT")
        '<--------------------------->
        Dim ilort23 As New System.Windows.Forms.ListViewItem("▗")
        ListViewG1.Items.Add(ilort23)
        ilort23.SubItems.Add("2597")
        ilort23.SubItems.Add("QUADRANT LOWER RIGHT")
        '<--------------------------->
        Dim ilort24 As New System.Windows.Forms.ListViewItem("▘")
        ListViewG1.Items.Add(ilort24)
        ilort24.SubItems.Add("2598")
        ilort24.SubItems.Add("QUADRANT UPPER LEFT")
        '<--------------------------->
        Dim ilort25 As New System.Windows.Forms.ListViewItem("▙")
        ' The quadrant names list the filled quarters, so each of these ten entries is a different
        ' combination of the four quarter cells.
        ListViewG1.Items.Add(ilort25)
        ilort25.SubItems.Add("2599")
        ilort25.SubItems.Add("QUADRANT UPPER LEFT AND LOWER LEFT AND LOWER RIGHT")
        '<--------------------------->
        Dim ilort26 As New System.Windows.Forms.ListViewItem("▚")
        ListViewG1.Items.Add(ilort26)
        ilort26.SubItems.Add("259A")
        ilort26.SubItems.Add("QUADRANT UPPER LEFT AND LOWER RIGHT")
        '<--------------------------->
        Dim ilort27 As New System.Windows.Forms.ListViewItem("▛")
        ListViewG1.Items.Add(ilort27)
        ilort27.SubItems.Add("259B")
        ilort27.SubItems.Add("QUADRANT UPPER LEFT AND UPPER RIGHT AND LOWER LEFT")
        '<--------------------------->
        Dim ilort28 As New System.Windows.Forms.ListViewItem("▜")
        ListViewG1.Items.Add(ilort28)
        ilort28.SubItems.Add("259C")
        ilort28.SubItems.Add("QUADRANT UPPER LEFT AND UPPER RIGHT AND LOWER RIGHT")
        '<--------------------------->
        Dim ilort29 As New System.Windows.Forms.ListViewItem("▝")
        ListViewG1.Items.Add(ilort29)
        ilort29.SubItems.Add("259D")
        ilort29.SubItems.Add("QUADRANT UPPER RIGHT")
        '<--------------------------->
        Dim ilort30 As New System.Windows.Forms.ListViewItem("▞")
        ListViewG1.Items.Add(ilort30)
        ilort30.SubItems.Add("259E")
        ilort30.SubItems.Add("QUADRANT UPPER RIGHT AND LOWER LEFT")
        '<--------------------------->
        Dim ilort31 As New System.Windows.Forms.ListViewItem("▟")
        ListViewG1.Items.Add(ilort31)
        ilort31.SubItems.Add("259F")
        ilort31.SubItems.Add("QUADRANT UPPER RIGHT AND LOWER LEFT AND LOWER RIGHT")

        '<--------------------------------------------------------------------------------------------------------------------------------------------------->
    End Sub ' Add 32

    ''' <summary>
    ''' Appends the 39 control pictures U+2400 through U+2426 in ascending order, including the
    ''' three entries 2422 to 2424 whose names don't begin with "SYMBOL FOR". As with the block
    ''' loader, existing items stay, so repeated calls duplicate the list.
    ''' </summary>
    Public Sub xControlSymbols() 'Control Symbols
        '<- Loads List View 1->

        Dim ilorts1 As New System.Windows.Forms.ListViewItem("␀")
        ' Variable numbering here starts at 1, so ilorts39 is the 39th item, whereas in the block
        ' loader ilort31 is the 32nd.
        ListViewG1.Items.Add(ilorts1)
        ' These glyphs are printable pictures of control characters, not the control codes
        ' themselves, so the inserted character never acts as a control. For codes 00 to 1F the
        ' picture sits at 2400 plus the control code, e.g. line feed 0A gives 240A.
        ilorts1.SubItems.Add("2400")
        ilorts1.SubItems.Add("SYMBOL FOR NULL")
        '<--------------------------->
        Dim ilorts2 As New System.Windows.Forms.ListViewItem("␁")
        ListViewG1.Items.Add(ilorts2)
        ilorts2.SubItems.Add("2401")
        ilorts2.SubItems.Add("SYMBOL FOR START OF HEADING")
        '<--------------------------->
        Dim ilorts3 As New System.Windows.Forms.ListViewItem("␂")
        ListViewG1.Items.Add(ilorts3)
        ilorts3.SubItems.Add("2402")
        ilorts3.SubItems.Add("SYMBOL FOR START OF TEXT")
        '<--------------------------->
        Dim ilorts4 As New System.Windows.Forms.ListViewItem("␃")
        ListViewG1.Items.Add(ilorts4)
        ilorts4.SubItems.Add("2403")
        ilorts4.SubItems.Add("SYMBOL FOR END OF TEXT")
        '<--------------------------->
        Dim ilorts5 As New System.Windows.Forms.ListViewItem("␄")
        ListViewG1.Items.Add(ilorts5)
        ilorts5.SubItems.Add("2404")
        ilorts5.SubItems.Add("SYMBOL FOR END OF TRANSMISSION")
        '<--------------------------->
        Dim ilorts6 As New System.Windows.Forms.ListViewItem("␅")
        ListViewG1.Items.Add(ilorts6)
        ilorts6.SubItems.Add("2405")
        ilorts6.SubItems.Add("SYMBOL FOR ENQUIRY")
        '<--------------------------->
        Dim ilorts7 As New System.Windows.Forms.ListViewItem("␆")
        ListViewG1.Items.Add(ilorts7)
        ilorts7.SubItems.Add("2406")
        ilorts7.SubItems.Add("SYMBOL FOR ACKNOWLEDGE")
        '<--------------------------->
        Dim ilorts8 As New System.Windows.Forms.ListViewItem("␇")
        ListViewG1.Items.Add(ilorts8)
        ilorts8.SubItems.Add("2407")
        ilorts8.SubItems.Add("SYMBOL FOR BELL")
        '<--------------------------->
        Dim ilorts9 As New System.Windows.Forms.ListViewItem("␈")
        ListViewG1.Items.Add(ilorts9)
        ilorts9.SubItems.Add("2408")
        ilorts9.SubItems.Add("SYMBOL FOR BACKSPACE")
        '<--------------------------->
        Dim ilorts10 As New System.Windows.Forms.ListViewItem("␉")
        ListViewG1.Items.Add(ilorts10)
        ilorts10.SubItems.Add("2409")
        ilorts10.SubItems.Add("SYMBOL FOR HORIZONTAL TABULATION")
        '<--------------------------->
        Dim ilorts11 As New System.Windows.Forms.ListViewItem("␊")
        ListViewG1.Items.Add(ilorts11)
        ilorts11.SubItems.Add("240A")
        ilorts11.SubItems.Add("SYMBOL FOR LINE FEED")
        '<--------------------------->
        Dim ilorts12 As New System.Windows.Forms.ListViewItem("␋")
        ListViewG1.Items.Add(ilorts12)
        ilorts12.SubItems.Add("240B")
        ilorts12.SubItems.Add("SYMBOL FOR VERTICAL TABULATION")
        '<--------------------------->
        Dim ilorts13 As New System.Windows.Forms.ListViewItem("␌")
        ListViewG1.Items.Add(ilorts13)
        ilorts13.SubItems.Add("240C")
        ilorts13.SubItems.Add("SYMBOL FOR FORM FEED")
        '<--------------------------->
        Dim ilorts14 As New System.Windows.Forms.ListViewItem("␍")
        ListViewG1.Items.Add(ilorts14)
        ilorts14.SubItems.Add("240D")
        ilorts14.SubItems.Add("SYMBOL FOR CARRIAGE RETURN")
        '<--------------------------->
        Dim ilorts15 As New System.Windows.Forms.ListViewItem("␎")
        ListViewG1.Items.Add(ilorts15)
        ilorts15.SubItems.Add("240E")
        ilorts15.SubItems.Add("SYMBOL FOR SHIFT OUT")
        '<--------------------------->
        Dim ilorts16 As New System.Windows.Forms.ListViewItem("␏")
        ListViewG1.Items.Add(ilorts16)
        ilorts16.SubItems.Add("240F")
        ilorts16.SubItems.Add("SYMBOL FOR SHIFT IN")
        '<--------------------------->
        Dim ilorts17 As New System.Windows.Forms.ListViewItem("␐")
        ListViewG1.Items.Add(ilorts17)
        ilorts17.SubItems.Add("2410")
        ilorts17.SubItems.Add("SYMBOL FOR DATA LINK ESCAPE")
        '<--------------------------->
        Dim ilorts18 As New System.Windows.Forms.ListViewItem("␑")
        ListViewG1.Items.Add(ilorts18)
        ilorts18.SubItems.Add("2411")
        ilorts18.SubItems.Add("SYMBOL FOR DEVICE CONTROL ONE")
        '<--------------------------->
        Dim ilorts19 As New System.Windows.Forms.ListViewItem("␒")
        ListViewG1.Items.Add(ilorts19)
        ilorts19.SubItems.Add("2412")
        ilorts19.SubItems.Add("SYMBOL FOR DEVICE CONTROL TWO")
        '<--------------------------->
        Dim ilorts20 As New System.Windows.Forms.ListViewItem("␓")
        ListViewG1.Items.Add(ilorts20)
        ilorts20.SubItems.Add("2413")
        ilorts20.SubItems.Add("SYMBOL FOR DEVICE CONTROL THREE")
        '<--------------------------->
        Dim ilorts21 As New System.Windows.Forms.ListViewItem("␔")
        ListViewG1.Items.Add(ilorts21)
        ilorts21.SubItems.Add("2414")
        ilorts21.SubItems.Add("SYMBOL FOR DEVICE CONTROL FOUR")
        '<--------------------------->
        Dim ilorts22 As New System.Windows.Forms.ListViewItem("␕")
        ListViewG1.Items.Add(ilorts22)
        ilorts22.SubItems.Add("2415")
        ilorts22.SubItems.Add("SYMBOL FOR NEGATIVE ACKNOWLEDGE")
        '<--------------------------->
        Dim ilorts23 As New System.Windows.Forms.ListViewItem("␖")
        ListViewG1.Items.Add(ilorts23)
        ilorts23.SubItems.Add("2416")
        ilorts23.SubItems.Add("SYMBOL FOR SYNCHRONOUS IDLE")
        '<--------------------------->
        Dim ilorts24 As New System.Windows.Forms.ListViewItem("␗")
        ListViewG1.Items.Add(ilorts24)
        ilorts24.SubItems.Add("2417")
        ilorts24.SubItems.Add("SYMBOL FOR END OF TRANSMISSION BLOCK")
        '<--------------------------->
        Dim ilorts25 As New System.Windows.Forms.ListViewItem("␘")
        ListViewG1.Items.Add(ilorts25)
        ilorts25.SubItems.Add("2418")
        ilorts25.SubItems.Add("SYMBOL FOR CANCEL")
        '<--------------------------->
        Dim ilorts26 As New System.Windows.Forms.ListViewItem("␙")
        ListViewG1.Items.Add(ilorts26)
        ilorts26.SubItems.Add("2419")
        ilorts26.SubItems.Add("SYMBOL FOR END OF MEDIUM")
        '<--------------------------->
        Dim ilorts27 As New System.Windows.Forms.ListViewItem("␚")
        ListViewG1.Items.Add(ilorts27)
        ilorts27.SubItems.Add("241A")
        ilorts27.SubItems.Add("SYMBOL FOR SUBSTITUTE")
        '<--------------------------->
        Dim ilorts28 As New System.Windows.Forms.ListViewItem("␛")
        ListViewG1.Items.Add(ilorts28)
        ilorts28.SubItems.Add("241B")
        ilorts28.SubItems.Add("SYMBOL FOR ESCAPE")
        '<--------------------------->
        Dim ilorts29 As New System.Windows.Forms.ListViewItem("␜")
        ListViewG1.Items.Add(ilorts29)
        ilorts29.SubItems.Add("241C")
        ilorts29.SubItems.Add("SYMBOL FOR FILE SEPARATOR")
        '<--------------------------->
        Dim ilorts30 As New System.Windows.Forms.ListViewItem("␝")
        ListViewG1.Items.Add(ilorts30)
        ilorts30.SubItems.Add("241D")
        ilorts30.SubItems.Add("SYMBOL FOR GROUP SEPARATOR")
        '<--------------------------->
        Dim ilorts31 As New System.Windows.Forms.ListViewItem("␞")
        ListViewG1.Items.Add(ilorts31)
        ilorts31.SubItems.Add("241E")
        ilorts31.SubItems.Add("SYMBOL FOR RECORD SEPARATOR")
        '<--------------------------->
        Dim ilorts32 As New System.Windows.Forms.ListViewItem("␟")
        ListViewG1.Items.Add(ilorts32)
        ilorts32.SubItems.Add("241F")
        ilorts32.SubItems.Add("SYMBOL FOR UNIT SEPARATOR")
        '<--------------------------->
        Dim ilorts33 As New System.Windows.Forms.ListViewItem("␠")
        ListViewG1.Items.Add(ilorts33)
        ' Space (20) follows the same offset, 2400 + 20 = 2420. Delete at 2421 does not, since the
        ' delete control code is 7F.
        ilorts33.SubItems.Add("2420")
        ilorts33.SubItems.Add("SYMBOL FOR SPACE")
        '<--------------------------->
        Dim ilorts34 As New System.Windows.Forms.ListViewItem("␡")
        ListViewG1.Items.Add(ilorts34)
        ilorts34.SubItems.Add("2421")
        ilorts34.SubItems.Add("SYMBOL FOR DELETE")
        '<--------------------------->
        Dim ilorts35 As New System.Windows.Forms.ListViewItem("␢")
        ListViewG1.Items.Add(ilorts35)
        ilorts35.SubItems.Add("2422")
        ilorts35.SubItems.Add("BLANK SYMBOL")
        '<--------------------------->
        Dim ilorts36 As New System.Windows.Forms.ListViewItem("␣")
        ListViewG1.Items.Add(ilorts36)
        ilorts36.SubItems.Add("2423")
        ilorts36.SubItems.Add("OPEN BOX")
        '<--------------------------->
        Dim ilorts37 As New System.Windows.Forms.ListViewItem("␤")
        ListViewG1.Items.Add(ilorts37)
        ilorts37.SubItems.Add("2424")
        ilorts37.SubItems.Add("SYMBOL FOR NEWLINE")
        '<--------------------------->
        Dim ilorts38 As New System.Windows.Forms.ListViewItem("␥")
        ListViewG1.Items.Add(ilorts38)
        ilorts38.SubItems.Add("2425")
        ilorts38.SubItems.Add("SYMBOL FOR DELETE FORM TWO")
        '<--------------------------->
        Dim ilorts39 As New System.Windows.Forms.ListViewItem("␦")
        ListViewG1.Items.Add(ilorts39)
        ilorts39.SubItems.Add("2426")
        ilorts39.SubItems.Add("SYMBOL FOR SUBSTITUTE FORM TWO")
        '<--------------------------------------------------------------------------------------------------------------------------------------------------->

    End Sub 'Adds 39

    ''' <summary>
    ''' Appends 37 currency-related signs. Unlike the other two loaders, this list is not sorted by
    ''' code point: it rises from 0024 to FDFC and then restarts at 20A0. Code that assumes
    ''' ascending codes across the whole list does not hold here.
    ''' </summary>
    Public Sub xCurrencies() 'Currency Symbols
        '<- Loads List View 1->
        Dim ilorld0 As New System.Windows.Forms.ListViewItem("$")
        ' "$" lies in the ASCII range, so its code is zero-padded to "0024" to keep the four-digit
        ' width used in every other row.
        ListViewG1.Items.Add(ilorld0)
        ilorld0.SubItems.Add("0024")
        ilorld0.SubItems.Add("Dollar sign")
        '<---------------- 1->
        Dim ilorld1 As New System.Windows.Forms.ListViewItem("¢")
        ListViewG1.Items.Add(ilorld1)
        ilorld1.SubItems.Add("00A2")
        ilorld1.SubItems.Add("Cent sign")
        '<---------------- 1->
        Dim ilorld2 As New System.Windows.Forms.ListViewItem("£")
        ListViewG1.Items.Add(ilorld2)
        ilorld2.SubItems.Add("00A3")
        ilorld2.SubItems.Add("Pound sign")
        '<---------------- 1->
        Dim ilorld3 As New System.Windows.Forms.ListViewItem("¤")
        ListViewG1.Items.Add(ilorld3)
        ilorld3.SubItems.Add("00A4")
        ilorld3.SubItems.Add("Currency sign")
        '<---------------- 1->
        Dim ilorld4 As New System.Windows.Forms.ListViewItem("¥")
        ListViewG1.Items.Add(ilorld4)
        ilorld4.SubItems.Add("00A5")
        ilorld4.SubItems.Add("Yen sign")
        '<---------------- 1->
        Dim ilorld5 As New System.Windows.Forms.ListViewItem("ƒ")
        ListViewG1.Items.Add(ilorld5)
        ilorld5.SubItems.Add("0192")
        ilorld5.SubItems.Add("Latin f")
        '<---------------- 1->
        Dim ilorld6 As New System.Windows.Forms.ListViewItem("؋")
        ' Several glyphs from here on come from right-to-left or complex scripts. Whether they
        ' render depends on the font of ListViewG1 containing them; otherwise a box or fallback
        ' glyph appears.
        ListViewG1.Items.Add(ilorld6)
        ilorld6.SubItems.Add("060B")
        ilorld6.SubItems.Add("Afghani sign")
        '<---------------- 1->
        Dim ilorld7 As New System.Windows.Forms.ListViewItem("৲")
        ListViewG1.Items.Add(ilorld7)
        ilorld7.SubItems.Add("09F2")
        ilorld7.SubItems.Add("Bengali rupee mark")
        '<---------------- 1->
        Dim ilorld8 As New System.Windows.Forms.ListViewItem("৳")
        ListViewG1.Items.Add(ilorld8)
        ilorld8.SubItems.Add("09F3")
        ilorld8.SubItems.Add("Bengali rupee sign")
        '<---------------- 1->
        Dim ilorld9 As New System.Windows.Forms.ListViewItem("૱")
        ListViewG1.Items.Add(ilorld9)
        ilorld9.SubItems.Add("0AF1")
        ilorld9.SubItems.Add("Gujarati rupee sign")
        '<---------------- 1->
        Dim ilorld10 As New System.Windows.Forms.ListViewItem("௹")
        ListViewG1.Items.Add(ilorld10)
        ilorld10.SubItems.Add("0BF9")
        ilorld10.SubItems.Add("Tamil rupee sign")
        '<---------------- 1->
        Dim ilorld11 As New System.Windows.Forms.ListViewItem("฿")
        ListViewG1.Items.Add(ilorld11)
        ilorld11.SubItems.Add("0E3F")
        ilorld11.SubItems.Add("Thai Baht")
        '<---------------- 1->
        Dim ilorld12 As New System.Windows.Forms.ListViewItem("៛")
        ListViewG1.Items.Add(ilorld12)
        ilorld12.SubItems.Add("17DB")
        ilorld12.SubItems.Add("Khmer Riel")
        '<---------------- 1->
        Dim ilorld13 As New System.Windows.Forms.ListViewItem("ℳ")
        ListViewG1.Items.Add(ilorld13)
        ilorld13.SubItems.Add("2133")
        ilorld13.SubItems.Add("Script capital m")
        '<---------------- 1->
        Dim ilorld14 As New System.Windows.Forms.ListViewItem("元")
        ' Like every glyph in these loaders, these ideographs are single UTF-16 code units, so
        ' each item's text is exactly one Char. The hex code stays unique across all three
        ' loaders, so that column, not the name, is the one to look rows up by.
        ListViewG1.Items.Add(ilorld14)
        ilorld14.SubItems.Add("5143")
        ilorld14.SubItems.Add("Chinese Yuan")
        '<---------------- 1->
        Dim ilorld15 As New System.Windows.Forms.ListViewItem("円")
        ListViewG1.Items.Add(ilorld15)
        ilorld15.SubItems.Add("5186")
        ilorld15.SubItems.Add("Yen")
        '<---------------- 1->
        Dim ilorld16 As New System.Windows.Forms.ListViewItem("圆")
        ' This entry and the next both carry the name "Chinese symbol", so the name column is not
        ' unique within this category.
        ListViewG1.Items.Add(ilorld16)
        ilorld16.SubItems.Add("5706")
        ilorld16.SubItems.Add("Chinese symbol")
        '<---------------- 1->
        Dim ilorld17 As New System.Windows.Forms.ListViewItem("圓")
        ListViewG1.Items.Add(ilorld17)
        ilorld17.SubItems.Add("5713")
        ilorld17.SubItems.Add("Chinese symbol")
        '<---------------- 1->
        Dim ilorld18 As New System.Windows.Forms.ListViewItem("﷼")
        ' FDFC sits between 5713 and 20A0 in insertion order. Moving it changes the list position
        ' of every item after it.
        ListViewG1.Items.Add(ilorld18)
        ilorld18.SubItems.Add("FDFC")
        ilorld18.SubItems.Add("Rial sign")
        '<---------------- 1->
        Dim ilorld19 As New System.Windows.Forms.ListViewItem("₠")
        ' The 20A0 to 20B1 run below is contiguous and ascending, 18 entries in all. Only the FDFC
        ' row above breaks the ordering of this loader.
        ListViewG1.Items.Add(ilorld19)
        ilorld19.SubItems.Add("20A0")
        ilorld19.SubItems.Add("Euro sign")
        '<---------------- 1->
        Dim ilorld20 As New System.Windows.Forms.ListViewItem("₡")
        ListViewG1.Items.Add(ilorld20)
        ilorld20.SubItems.Add("20A1")
        ilorld20.SubItems.Add("Colon sign")
        '<---------------- 1->
        Dim ilorld21 As New System.Windows.Forms.ListViewItem("₢")
        ListViewG1.Items.Add(ilorld21)
        ilorld21.SubItems.Add("20A2")
        ilorld21.SubItems.Add("Cruzeiro sign")
        '<---------------- 1->
        Dim ilorld22 As New System.Windows.Forms.ListViewItem("₣")
        ListViewG1.Items.Add(ilorld22)
        ilorld22.SubItems.Add("20A3")
        ilorld22.SubItems.Add("French Franc sign")
        '<---------------- 1->
        Dim ilorld23 As New System.Windows.Forms.ListViewItem("₤")
        ListViewG1.Items.Add(ilorld23)
        ilorld23.SubItems.Add("20A4")
        ilorld23.SubItems.Add("Lira sign")
        '<---------------- 1->
        Dim ilorld24 As New System.Windows.Forms.ListViewItem("₥")
        ListViewG1.Items.Add(ilorld24)
        ilorld24.SubItems.Add("20A5")
        ilorld24.SubItems.Add("Mill sign")
        '<---------------- 1->
        Dim ilorld25 As New System.Windows.Forms.ListViewItem("₦")
        ListViewG1.Items.Add(ilorld25)
        ilorld25.SubItems.Add("20A6")
        ilorld25.SubItems.Add("Naira sign")
        '<---------------- 1->
        Dim ilorld26 As New System.Windows.Forms.ListViewItem("₧")
        ListViewG1.Items.Add(ilorld26)
        ilorld26.SubItems.Add("20A7")
        ilorld26.SubItems.Add("Peseta sign")
        '<---------------- 1->
        Dim ilorld27 As New System.Windows.Forms.ListViewItem("₨")
        ListViewG1.Items.Add(ilorld27)
        ilorld27.SubItems.Add("20A8")
        ilorld27.SubItems.Add("Rupee sign")
        '<---------------- 1->
        Dim ilorld28 As New System.Windows.Forms.ListViewItem("₩")
        ListViewG1.Items.Add(ilorld28)
        ilorld28.SubItems.Add("20A9")
        ilorld28.SubItems.Add("Won sign")
        '<---------------- 1->
        Dim ilorld29 As New System.Windows.Forms.ListViewItem("₪")
        ListViewG1.Items.Add(ilorld29)
        ilorld29.SubItems.Add("20AA")
        ilorld29.SubItems.Add("New Sheqel sign")
        '<---------------- 1->
        Dim ilorld30 As New System.Windows.Forms.ListViewItem("₫")
        ListViewG1.Items.Add(ilorld30)
        ilorld30.SubItems.Add("20AB")
        ilorld30.SubItems.Add("Dong sign")
        '<---------------- 1->
        Dim ilorld31 As New System.Windows.Forms.ListViewItem("€")
        ListViewG1.Items.Add(ilorld31)
        ilorld31.SubItems.Add("20AC")
        ilorld31.SubItems.Add("EURO SIGN")
        '<---------------- 1->
        Dim ilorld32 As New System.Windows.Forms.ListViewItem("₭")
        ListViewG1.Items.Add(ilorld32)
        ilorld32.SubItems.Add("20AD")
        ilorld32.SubItems.Add("Kip sign")
        '<---------------- 1->
        Dim ilorld33 As New System.Windows.Forms.ListViewItem("₮")
        ListViewG1.Items.Add(ilorld33)
        ilorld33.SubItems.Add("20AE")
        ilorld33.SubItems.Add("Tugrik sign")
        '<---------------- 1->
        Dim ilorld34 As New System.Windows.Forms.ListViewItem("₯")
        ListViewG1.Items.Add(ilorld34)
        ilorld34.SubItems.Add("20AF")
        ilorld34.SubItems.Add("Drachma sign")
        '<---------------- 1->
        Dim ilorld35 As New System.Windows.Forms.ListViewItem("₰")
        ListViewG1.Items.Add(ilorld35)
        ilorld35.SubItems.Add("20B0")
        ilorld35.SubItems.Add("German penny sign")
        '<---------------- 1->
        Dim ilorld36 As New System.Windows.Forms.ListViewItem("₱")
        ListViewG1.Items.Add(ilorld36)
        ilorld36.SubItems.Add("20B1")
        ilorld36.SubItems.Add("Peso sign")

        '<--------------------------------------------------------------------------------------------------------------------------------------------------->
    End Sub 'Add 37
#End Region
End Class
