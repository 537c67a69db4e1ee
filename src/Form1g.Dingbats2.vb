Partial Public Class Form1g
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends one row per dingbat to ListViewG1 and never clears it first, so calling this twice
    ''' lists every symbol twice. Each row has three columns: the symbol as the item text, its code
    ''' point as hexadecimal text, and its name. The second and third columns appear only when the
    ''' list is in Details view with at least three columns defined.
    ''' </summary>
    Sub xDingbats2()

        ' The rows cover one unbroken run of code points, one per row, so the symbol in itemN is
        ' ChrW(&H2768 + N). For example, item44 is &H2768 + 44 = &H2794 and item86 is &H27BE.
        ' Every value is below &HFFFF, so each symbol is a single Char with no surrogate pair. The
        ' first group, U+2768 through U+2775, is ornamental brackets in left and right pairs.
        Dim item0 As New ListViewItem("❨")
        ' The subitems can be added after the item is already in the list because they are set on
        ' that same item object.
        ListViewG1.Items.Add(item0)
        ' Code points are four uppercase hex digits with no "U+" or "&H" prefix. For example,
        ' "2768" is &H2768 = 2×4096 + 7×256 + 6×16 + 8 = 10088 decimal. Keeping every value at
        ' four digits makes a text sort of this column match numeric order.
        item0.SubItems.Add("2768")
        ' Names are uppercase, as the Unicode character database lists them, so a search typed in
        ' lowercase matches them only with a case-insensitive comparison.
        item0.SubItems.Add("MEDIUM LEFT PARENTHESIS ORNAMENT")

        ' Each row needs a new variable name because all rows share one method scope, and
        ' declaring item0 a second time would not compile.
        Dim item1 As New ListViewItem("❩")
        ListViewG1.Items.Add(item1)
        item1.SubItems.Add("2769")
        ' The name is added after the code, so SubItems(1) holds the code and SubItems(2) holds
        ' the name. SubItems(0) is the item text itself, which is the symbol.
        item1.SubItems.Add("MEDIUM RIGHT PARENTHESIS ORNAMENT")

        ' If the list starts empty, each row's index in Items equals the number in its variable
        ' name, so item2 is Items(2).
        Dim item2 As New ListViewItem("❪")
        ' If ListViewG1.Sorting is Ascending or Descending, Add places each row by its symbol text
        ' rather than at the end. The rule above, that the index matches the number in the
        ' variable name, holds only while Sorting is None.
        ListViewG1.Items.Add(item2)
        ' Hex letters are uppercase, so "276A" matches Hex(&H276A) in Visual Basic, which also
        ' returns uppercase digits. A lookup that formats with lowercase, such as ToString("x4"),
        ' would not match under an ordinal comparison.
        item2.SubItems.Add("276A")
        item2.SubItems.Add("MEDIUM FLATTENED LEFT PARENTHESIS ORNAMENT")
        ' In the bracket group, the left member of each pair has the even code point and the right
        ' member has the odd one. For example, &H276B is 10091, which is odd, and it is the right
        ' flattened parenthesis.
        Dim item3 As New ListViewItem("❫")
        ListViewG1.Items.Add(item3)
        item3.SubItems.Add("276B")
        item3.SubItems.Add("MEDIUM FLATTENED RIGHT PARENTHESIS ORNAMENT")

        Dim item4 As New ListViewItem("❬")
        ListViewG1.Items.Add(item4)
        ' The code column is stored only as text and no Tag is set. Code that needs the number
        ' back must parse SubItems(1).Text as base 16, for example Convert.ToInt32("276C", 16) =
        ' 10092.
        item4.SubItems.Add("276C")
        item4.SubItems.Add("MEDIUM LEFT-POINTING ANGLE BRACKET ORNAMENT")

        Dim item5 As New ListViewItem("❭")
        ListViewG1.Items.Add(item5)
        item5.SubItems.Add("276D")
        item5.SubItems.Add("MEDIUM RIGHT-POINTING ANGLE BRACKET ORNAMENT")

        Dim item6 As New ListViewItem("❮")
        ListViewG1.Items.Add(item6)
        item6.SubItems.Add("276E")
        ' The HEAVY pairs from 276E through 2771 keep the same even-left, odd-right rule as the
        ' MEDIUM and LIGHT pairs around them.
        item6.SubItems.Add("HEAVY LEFT-POINTING ANGLE QUOTATION MARK ORNAMENT")

        Dim item7 As New ListViewItem("❯")
        ListViewG1.Items.Add(item7)
        item7.SubItems.Add("276F")
        item7.SubItems.Add("HEAVY RIGHT-POINTING ANGLE QUOTATION MARK ORNAMENT")

        Dim item8 As New ListViewItem("❰")
        ListViewG1.Items.Add(item8)
        ' &H2770 = 10112 is even, so the bracket rule still holds here, even though the last hex
        ' digit is 0 rather than 8, A, C or E.
        item8.SubItems.Add("2770")
        item8.SubItems.Add("HEAVY LEFT-POINTING ANGLE BRACKET ORNAMENT")

        Dim item9 As New ListViewItem("❱")
        ListViewG1.Items.Add(item9)
        item9.SubItems.Add("2771")
        item9.SubItems.Add("HEAVY RIGHT-POINTING ANGLE BRACKET ORNAMENT")

        ' The constructor that takes only text leaves the item's Name empty. Items.ContainsKey and
        ' lookups by key string therefore find none of these rows, so rows can be reached only by
        ' index or by their text.
        Dim item10 As New ListViewItem("❲")
        ListViewG1.Items.Add(item10)
        item10.SubItems.Add("2772")
        item10.SubItems.Add("LIGHT LEFT TORTOISE SHELL BRACKET ORNAMENT")

        Dim item11 As New ListViewItem("❳")
        ListViewG1.Items.Add(item11)
        item11.SubItems.Add("2773")
        item11.SubItems.Add("LIGHT RIGHT TORTOISE SHELL BRACKET ORNAMENT")

        Dim item12 As New ListViewItem("❴")
        ListViewG1.Items.Add(item12)
        item12.SubItems.Add("2774")
        item12.SubItems.Add("MEDIUM LEFT CURLY BRACKET ORNAMENT")

        ' This row and the one before it close the bracket group. Its 14 rows, item0 to item13,
        ' cover &H2768 through &H2775, because &H2775 - &H2768 = 13.
        Dim item13 As New ListViewItem("❵")
        ListViewG1.Items.Add(item13)
        item13.SubItems.Add("2775")
        item13.SubItems.Add("MEDIUM RIGHT CURLY BRACKET ORNAMENT")
        ' U+2776 through U+277F are negative circled one to ten. The tenth name says NUMBER
        ' instead of DIGIT because ten has two digits, and the two circled sets below follow the
        ' same pattern.
        Dim item14 As New ListViewItem("❶")
        ListViewG1.Items.Add(item14)
        item14.SubItems.Add("2776")
        ' In this group the digit named equals the variable number minus 13. So item14 is ONE, and
        ' item18 is FIVE at &H2776 + 4 = 277A.
        item14.SubItems.Add("DINGBAT NEGATIVE CIRCLED DIGIT ONE")

        Dim item15 As New ListViewItem("❷")
        ListViewG1.Items.Add(item15)
        item15.SubItems.Add("2777")
        item15.SubItems.Add("DINGBAT NEGATIVE CIRCLED DIGIT TWO")

        Dim item16 As New ListViewItem("❸")
        ListViewG1.Items.Add(item16)
        item16.SubItems.Add("2778")
        item16.SubItems.Add("DINGBAT NEGATIVE CIRCLED DIGIT THREE")

        Dim item17 As New ListViewItem("❹")
        ListViewG1.Items.Add(item17)
        item17.SubItems.Add("2779")
        item17.SubItems.Add("DINGBAT NEGATIVE CIRCLED DIGIT FOUR")

        Dim item18 As New ListViewItem("❺")
        ListViewG1.Items.Add(item18)
        ' This is the first code in the method that contains a letter digit. A text sort still
        ' places it after "2779", because digit characters come before uppercase letters in both
        ' ordinal and culture comparison.
        item18.SubItems.Add("277A")
        item18.SubItems.Add("DINGBAT NEGATIVE CIRCLED DIGIT FIVE")

        Dim item19 As New ListViewItem("❻")
        ListViewG1.Items.Add(item19)
        item19.SubItems.Add("277B")
        item19.SubItems.Add("DINGBAT NEGATIVE CIRCLED DIGIT SIX")

        Dim item20 As New ListViewItem("❼")
        ListViewG1.Items.Add(item20)
        item20.SubItems.Add("277C")
        item20.SubItems.Add("DINGBAT NEGATIVE CIRCLED DIGIT SEVEN")

        Dim item21 As New ListViewItem("❽")
        ListViewG1.Items.Add(item21)
        item21.SubItems.Add("277D")
        item21.SubItems.Add("DINGBAT NEGATIVE CIRCLED DIGIT EIGHT")

        Dim item22 As New ListViewItem("❾")
        ListViewG1.Items.Add(item22)
        item22.SubItems.Add("277E")
        item22.SubItems.Add("DINGBAT NEGATIVE CIRCLED DIGIT NINE")

        Dim item23 As New ListViewItem("❿")
        ListViewG1.Items.Add(item23)
        item23.SubItems.Add("277F")
        ' This is the tenth row of its group, and the next group starts at &H277F + 1 = &H2780.
        ' Each circled set of ten therefore fills ten consecutive code points with no gap between
        ' sets.
        item23.SubItems.Add("DINGBAT NEGATIVE CIRCLED NUMBER TEN")

        ' U+2780 through U+2789 are circled sans-serif one to ten.
        Dim item24 As New ListViewItem("➀")
        ListViewG1.Items.Add(item24)
        item24.SubItems.Add("2780")
        ' In this set the code is &H2780 + (N - 24) and the named digit is N - 23, where N is the
        ' number in the variable name. For example, item28 gives &H2784 and FIVE.
        item24.SubItems.Add("DINGBAT CIRCLED SANS-SERIF DIGIT ONE")

        Dim item25 As New ListViewItem("➁")
        ListViewG1.Items.Add(item25)
        item25.SubItems.Add("2781")
        item25.SubItems.Add("DINGBAT CIRCLED SANS-SERIF DIGIT TWO")

        Dim item26 As New ListViewItem("➂")
        ListViewG1.Items.Add(item26)
        item26.SubItems.Add("2782")
        item26.SubItems.Add("DINGBAT CIRCLED SANS-SERIF DIGIT THREE")

        Dim item27 As New ListViewItem("➃")
        ListViewG1.Items.Add(item27)
        item27.SubItems.Add("2783")
        item27.SubItems.Add("DINGBAT CIRCLED SANS-SERIF DIGIT FOUR")

        Dim item28 As New ListViewItem("➄")
        ListViewG1.Items.Add(item28)
        item28.SubItems.Add("2784")
        item28.SubItems.Add("DINGBAT CIRCLED SANS-SERIF DIGIT FIVE")

        Dim item29 As New ListViewItem("➅")
        ListViewG1.Items.Add(item29)
        item29.SubItems.Add("2785")
        item29.SubItems.Add("DINGBAT CIRCLED SANS-SERIF DIGIT SIX")

        Dim item30 As New ListViewItem("➆")
        ListViewG1.Items.Add(item30)
        item30.SubItems.Add("2786")
        item30.SubItems.Add("DINGBAT CIRCLED SANS-SERIF DIGIT SEVEN")

        Dim item31 As New ListViewItem("➇")
        ListViewG1.Items.Add(item31)
        item31.SubItems.Add("2787")
        item31.SubItems.Add("DINGBAT CIRCLED SANS-SERIF DIGIT EIGHT")

        Dim item32 As New ListViewItem("➈")
        ListViewG1.Items.Add(item32)
        item32.SubItems.Add("2788")
        item32.SubItems.Add("DINGBAT CIRCLED SANS-SERIF DIGIT NINE")

        Dim item33 As New ListViewItem("➉")
        ' The three circled sets start ten code points apart, at &H2776, &H2780 and &H278A,
        ' because &H0A is ten. That makes item33 at &H2789 the last row before the next set.
        ListViewG1.Items.Add(item33)
        item33.SubItems.Add("2789")
        item33.SubItems.Add("DINGBAT CIRCLED SANS-SERIF NUMBER TEN")

        ' U+278A through U+2793 are negative circled sans-serif one to ten.
        Dim item34 As New ListViewItem("➊")
        ListViewG1.Items.Add(item34)
        item34.SubItems.Add("278A")
        ' This set follows code = &H278A + (N - 34) with digit N - 33. So item38 is FIVE at
        ' &H278E, and item43 is TEN at &H2793.
        item34.SubItems.Add("DINGBAT NEGATIVE CIRCLED SANS-SERIF DIGIT ONE")

        Dim item35 As New ListViewItem("➋")
        ListViewG1.Items.Add(item35)
        item35.SubItems.Add("278B")
        item35.SubItems.Add("DINGBAT NEGATIVE CIRCLED SANS-SERIF DIGIT TWO")

        Dim item36 As New ListViewItem("➌")
        ListViewG1.Items.Add(item36)
        item36.SubItems.Add("278C")
        item36.SubItems.Add("DINGBAT NEGATIVE CIRCLED SANS-SERIF DIGIT THREE")

        Dim item37 As New ListViewItem("➍")
        ListViewG1.Items.Add(item37)
        item37.SubItems.Add("278D")
        item37.SubItems.Add("DINGBAT NEGATIVE CIRCLED SANS-SERIF DIGIT FOUR")

        Dim item38 As New ListViewItem("➎")
        ListViewG1.Items.Add(item38)
        item38.SubItems.Add("278E")
        item38.SubItems.Add("DINGBAT NEGATIVE CIRCLED SANS-SERIF DIGIT FIVE")
        Dim item39 As New ListViewItem("➏")
        ListViewG1.Items.Add(item39)
        item39.SubItems.Add("278F")
        ' The three circled sets name the same digits, so a name search for "DIGIT SIX" matches
        ' three rows in this method: 277B, 2785 and 278F.
        item39.SubItems.Add("DINGBAT NEGATIVE CIRCLED SANS-SERIF DIGIT SIX")

        Dim item40 As New ListViewItem("➐")
        ListViewG1.Items.Add(item40)
        item40.SubItems.Add("2790")
        item40.SubItems.Add("DINGBAT NEGATIVE CIRCLED SANS-SERIF DIGIT SEVEN")

        Dim item41 As New ListViewItem("➑")
        ListViewG1.Items.Add(item41)
        item41.SubItems.Add("2791")
        item41.SubItems.Add("DINGBAT NEGATIVE CIRCLED SANS-SERIF DIGIT EIGHT")

        Dim item42 As New ListViewItem("➒")
        ListViewG1.Items.Add(item42)
        item42.SubItems.Add("2792")
        item42.SubItems.Add("DINGBAT NEGATIVE CIRCLED SANS-SERIF DIGIT NINE")
        Dim item43 As New ListViewItem("➓")
        ListViewG1.Items.Add(item43)
        item43.SubItems.Add("2793")
        item43.SubItems.Add("DINGBAT NEGATIVE CIRCLED SANS-SERIF NUMBER TEN")

        ' From U+2794 to the end, the rows are arrows and arrowheads, but for the heavy plus, minus and division signs.
        Dim item44 As New ListViewItem("➔")
        ListViewG1.Items.Add(item44)
        ' &H2794 = 10132 is the first code after the number sets. It equals &H2768 + 44, which is
        ' why this row is item44.
        item44.SubItems.Add("2794")
        item44.SubItems.Add("HEAVY WIDE-HEADED RIGHTWARDS ARROW")
        Dim item45 As New ListViewItem("➕")
        ListViewG1.Items.Add(item45)
        ' The heavy plus, minus and division signs take 2795 through 2797 in the middle of the
        ' arrows. They stay in that place because rows follow code points, not meaning.
        item45.SubItems.Add("2795")
        item45.SubItems.Add("HEAVY PLUS SIGN")

        Dim item46 As New ListViewItem("➖")
        ListViewG1.Items.Add(item46)
        item46.SubItems.Add("2796")
        item46.SubItems.Add("HEAVY MINUS SIGN")

        Dim item47 As New ListViewItem("➗")
        ListViewG1.Items.Add(item47)
        item47.SubItems.Add("2797")
        item47.SubItems.Add("HEAVY DIVISION SIGN")

        Dim item48 As New ListViewItem("➘")
        ListViewG1.Items.Add(item48)
        item48.SubItems.Add("2798")
        ' The directions repeat in the order SOUTH EAST, RIGHTWARDS, NORTH EAST. They appear at
        ' 2798 to 279A, again at 27B4 to 27B6, and in heavy form at 27B7 to 27B9, three code
        ' points after the plain ones.
        item48.SubItems.Add("HEAVY SOUTH EAST ARROW")

        Dim item49 As New ListViewItem("➙")
        ListViewG1.Items.Add(item49)
        item49.SubItems.Add("2799")
        item49.SubItems.Add("HEAVY RIGHTWARDS ARROW")

        Dim item50 As New ListViewItem("➚")
        ListViewG1.Items.Add(item50)
        item50.SubItems.Add("279A")
        item50.SubItems.Add("HEAVY NORTH EAST ARROW")
        Dim item51 As New ListViewItem("➛")
        ListViewG1.Items.Add(item51)
        item51.SubItems.Add("279B")
        item51.SubItems.Add("DRAFTING POINT RIGHTWARDS ARROW")

        Dim item52 As New ListViewItem("➜")
        ListViewG1.Items.Add(item52)
        item52.SubItems.Add("279C")
        item52.SubItems.Add("HEAVY ROUND-TIPPED RIGHTWARDS ARROW")

        Dim item53 As New ListViewItem("➝")
        ListViewG1.Items.Add(item53)
        item53.SubItems.Add("279D")
        ' 279D through 27A0 form a set of four triangle-headed arrows, one code point apart:
        ' plain, heavy, dashed, and heavy dashed.
        item53.SubItems.Add("TRIANGLE-HEADED RIGHTWARDS ARROW")

        Dim item54 As New ListViewItem("➞")
        ListViewG1.Items.Add(item54)
        item54.SubItems.Add("279E")
        item54.SubItems.Add("HEAVY TRIANGLE-HEADED RIGHTWARDS ARROW")

        Dim item55 As New ListViewItem("➟")
        ListViewG1.Items.Add(item55)
        item55.SubItems.Add("279F")
        item55.SubItems.Add("DASHED TRIANGLE-HEADED RIGHTWARDS ARROW")

        Dim item56 As New ListViewItem("➠")
        ListViewG1.Items.Add(item56)
        item56.SubItems.Add("27A0")
        item56.SubItems.Add("HEAVY DASHED TRIANGLE-HEADED RIGHTWARDS ARROW")

        Dim item57 As New ListViewItem("➡")
        ListViewG1.Items.Add(item57)
        item57.SubItems.Add("27A1")
        item57.SubItems.Add("BLACK RIGHTWARDS ARROW")

        Dim item58 As New ListViewItem("➢")
        ListViewG1.Items.Add(item58)
        item58.SubItems.Add("27A2")
        ' THREE-D is spelled out in words in the name column, so a name search for "3-D" or "3D"
        ' does not match this row or the next one.
        item58.SubItems.Add("THREE-D TOP-LIGHTED RIGHTWARDS ARROWHEAD")

        Dim item59 As New ListViewItem("➣")
        ListViewG1.Items.Add(item59)
        item59.SubItems.Add("27A3")
        item59.SubItems.Add("THREE-D BOTTOM-LIGHTED RIGHTWARDS ARROWHEAD")

        Dim item60 As New ListViewItem("➤")
        ListViewG1.Items.Add(item60)
        item60.SubItems.Add("27A4")
        item60.SubItems.Add("BLACK RIGHTWARDS ARROWHEAD")

        Dim item61 As New ListViewItem("➥")
        ListViewG1.Items.Add(item61)
        item61.SubItems.Add("27A5")
        item61.SubItems.Add("HEAVY BLACK CURVED DOWNWARDS AND RIGHTWARDS ARROW")

        Dim item62 As New ListViewItem("➦")
        ListViewG1.Items.Add(item62)
        item62.SubItems.Add("27A6")
        item62.SubItems.Add("HEAVY BLACK CURVED UPWARDS AND RIGHTWARDS ARROW")

        Dim item63 As New ListViewItem("➧")
        ListViewG1.Items.Add(item63)
        item63.SubItems.Add("27A7")
        item63.SubItems.Add("SQUAT BLACK RIGHTWARDS ARROW")

        Dim item64 As New ListViewItem("➨")
        ListViewG1.Items.Add(item64)
        item64.SubItems.Add("27A8")
        item64.SubItems.Add("HEAVY CONCAVE-POINTED BLACK RIGHTWARDS ARROW")

        Dim item65 As New ListViewItem("➩")
        ListViewG1.Items.Add(item65)
        item65.SubItems.Add("27A9")
        ' 27A9 and 27AA are a pair that differ only in which side is shaded. The back-tilted and
        ' front-tilted arrows at 27AB and 27AC form a pair in the same way, as do the lower and
        ' upper shadowed arrows at 27AD and 27AE.
        item65.SubItems.Add("RIGHT-SHADED WHITE RIGHTWARDS ARROW")

        Dim item66 As New ListViewItem("➪")
        ListViewG1.Items.Add(item66)
        item66.SubItems.Add("27AA")
        item66.SubItems.Add("LEFT-SHADED WHITE RIGHTWARDS ARROW")

        Dim item67 As New ListViewItem("➫")
        ListViewG1.Items.Add(item67)
        item67.SubItems.Add("27AB")
        item67.SubItems.Add("BACK-TILTED SHADOWED WHITE RIGHTWARDS ARROW")

        Dim item68 As New ListViewItem("➬")
        ListViewG1.Items.Add(item68)
        item68.SubItems.Add("27AC")
        item68.SubItems.Add("FRONT-TILTED SHADOWED WHITE RIGHTWARDS ARROW")

        Dim item69 As New ListViewItem("➭")
        ListViewG1.Items.Add(item69)
        item69.SubItems.Add("27AD")
        item69.SubItems.Add("HEAVY LOWER RIGHT-SHADOWED WHITE RIGHTWARDS ARROW")

        Dim item70 As New ListViewItem("➮")
        ListViewG1.Items.Add(item70)
        item70.SubItems.Add("27AE")
        item70.SubItems.Add("HEAVY UPPER RIGHT-SHADOWED WHITE RIGHTWARDS ARROW")

        Dim item71 As New ListViewItem("➯")
        ListViewG1.Items.Add(item71)
        item71.SubItems.Add("27AF")
        item71.SubItems.Add("NOTCHED LOWER RIGHT-SHADOWED WHITE RIGHTWARDS ARROW")

        Dim item72 As New ListViewItem("➰")
        ListViewG1.Items.Add(item72)
        item72.SubItems.Add("27B0")
        item72.SubItems.Add("<reserved>")

        Dim item73 As New ListViewItem("➱")
        ListViewG1.Items.Add(item73)
        item73.SubItems.Add("27B1")
        item73.SubItems.Add("NOTCHED UPPER RIGHT-SHADOWED WHITE RIGHTWARDS ARROW")

        Dim item74 As New ListViewItem("➲")
        ListViewG1.Items.Add(item74)
        item74.SubItems.Add("27B2")
        item74.SubItems.Add("CIRCLED HEAVY WHITE RIGHTWARDS ARROW")

        Dim item75 As New ListViewItem("➳")
        ListViewG1.Items.Add(item75)
        item75.SubItems.Add("27B3")
        item75.SubItems.Add("WHITE-FEATHERED RIGHTWARDS ARROW")

        Dim item76 As New ListViewItem("➴")
        ListViewG1.Items.Add(item76)
        item76.SubItems.Add("27B4")
        item76.SubItems.Add("BLACK-FEATHERED SOUTH EAST ARROW")

        Dim item77 As New ListViewItem("➵")
        ListViewG1.Items.Add(item77)
        item77.SubItems.Add("27B5")
        item77.SubItems.Add("BLACK-FEATHERED RIGHTWARDS ARROW")

        Dim item78 As New ListViewItem("➶")
        ListViewG1.Items.Add(item78)
        item78.SubItems.Add("27B6")
        item78.SubItems.Add("BLACK-FEATHERED NORTH EAST ARROW")

        Dim item79 As New ListViewItem("➷")
        ListViewG1.Items.Add(item79)
        item79.SubItems.Add("27B7")
        ' This row begins the heavy versions of the three feathered arrows above it. Each heavy
        ' code equals its plain code plus 3, for example &H27B4 + 3 = &H27B7.
        item79.SubItems.Add("HEAVY BLACK-FEATHERED SOUTH EAST ARROW")

        Dim item80 As New ListViewItem("➸")
        ListViewG1.Items.Add(item80)
        item80.SubItems.Add("27B8")
        item80.SubItems.Add("HEAVY BLACK-FEATHERED RIGHTWARDS ARROW")

        Dim item81 As New ListViewItem("➹")
        ListViewG1.Items.Add(item81)
        item81.SubItems.Add("27B9")
        item81.SubItems.Add("HEAVY BLACK-FEATHERED NORTH EAST ARROW")

        Dim item82 As New ListViewItem("➺")
        ListViewG1.Items.Add(item82)
        item82.SubItems.Add("27BA")
        item82.SubItems.Add("TEARDROP-BARBED RIGHTWARDS ARROW")

        Dim item83 As New ListViewItem("➻")
        ListViewG1.Items.Add(item83)
        item83.SubItems.Add("27BB")
        item83.SubItems.Add("HEAVY TEARDROP-SHANKED RIGHTWARDS ARROW")

        Dim item84 As New ListViewItem("➼")
        ListViewG1.Items.Add(item84)
        item84.SubItems.Add("27BC")
        ' The names in this last stretch describe the barb, shank or tail. 27BC and 27BD are the
        ' plain and heavy wedge-tailed arrows, one code point apart.
        item84.SubItems.Add("WEDGE-TAILED RIGHTWARDS ARROW")

        Dim item85 As New ListViewItem("➽")
        ListViewG1.Items.Add(item85)
        item85.SubItems.Add("27BD")
        item85.SubItems.Add("HEAVY WEDGE-TAILED RIGHTWARDS ARROW")

        ' This is the 87th and last row, at U+27BE, which is &H2768 + 86.
        Dim item86 As New ListViewItem("➾")
        ' After this Add, one call has appended 87 rows. If the list began empty, a second call
        ' would put its item0 at Items(87) and its last row at Items(173).
        ListViewG1.Items.Add(item86)
        item86.SubItems.Add("27BE")
        item86.SubItems.Add("OPEN-OUTLINED RIGHTWARDS ARROW")

    End Sub


End Class
