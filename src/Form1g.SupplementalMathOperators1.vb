Partial Public Class Form1g
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends one row per code point from U+2A00 to U+2A65, 102 rows in all (0x2A65 - 0x2A00 + 1 =
    ''' 0x66 = 102). Nothing is cleared first, so running this twice lists every symbol twice.
    ''' Callers that refill the list must empty ListViewG1.Items beforehand. It touches a control,
    ''' so it has to run on the UI thread.
    ''' </summary>
    Public Sub xMathOpSupp1()

        ' Each row needs its own ListViewItem instance, because a ListView will not accept an item
        ' that already belongs to a list. When copying this block, a reused variable name is fine,
        ' but it must hold a New item.
        Dim CircOpLvi As New ListViewItem("⨀")
        ' Adding the item before its subitems works because the list holds this same object. The
        ' SubItems.Add calls that follow still show up in this row.
        ListViewG1.Items.Add(CircOpLvi)
        ' The code point column is typed in by hand, not derived from the symbol, so a change to
        ' either one needs the matching change to the other. It is four uppercase hex digits with
        ' no "U+" prefix, the same text as AscW(symbol).ToString("X4"). For example, AscW("⨀") is
        ' 10752, which is &H2A00, giving "2A00".
        CircOpLvi.SubItems.Add("2A00")
        ' The third column holds the character name in capitals. It is plain display text, and
        ' nothing in this routine reads it back.
        CircOpLvi.SubItems.Add("N-ARY CIRCLED DOT OPERATOR")

        ' Every symbol in this range is below U+10000, so each literal is a single UTF-16 Char and
        ' AscW of it gives the whole code point. Symbols above that range would need two Chars and
        ' Char.ConvertToUtf32 instead. The literals are non-ASCII, so this file must stay in an
        ' encoding that can hold them.
        Dim circplusoplvi As New ListViewItem("⨁")
        ' Items.Add appends, so this row's index equals the item count just before the call. Since
        ' the range has no gaps, index = code point - &H2A00 plus any rows already present, so on
        ' an empty list 2A01 lands at index 1.
        ListViewG1.Items.Add(circplusoplvi)
        ' SubItems(0) of a new ListViewItem is its own text, so the first SubItems.Add becomes
        ' SubItems(1) and the second SubItems(2). Swapping these two calls would put the name in
        ' the code column.
        circplusoplvi.SubItems.Add("2A01")
        ' The local goes out of scope at End Sub, but ListViewG1 still holds the item, so the row
        ' stays and later code reaches it through ListViewG1.Items.
        circplusoplvi.SubItems.Add("N-ARY CIRCLED PLUS OPERATOR")

        ' Each block repeats the same four steps in the same order: create, add to the list, add
        ' the code, add the name. A block that skips the code line leaves the name in the code
        ' column and the third column empty.
        Dim circtimesoplvi As New ListViewItem("⨂")
        ListViewG1.Items.Add(circtimesoplvi)
        circtimesoplvi.SubItems.Add("2A02")
        circtimesoplvi.SubItems.Add("N-ARY CIRCLED TIMES OPERATOR")

        ' The literal passed to the constructor becomes Text, which is the same cell as
        ' SubItems(0).Text, so changing one later changes the other.
        Dim unionpluslvi As New ListViewItem("⨃")
        ListViewG1.Items.Add(unionpluslvi)
        unionpluslvi.SubItems.Add("2A03")
        unionpluslvi.SubItems.Add("N-ARY UNION OPERATOR WITH DOT")

        ' 2A04 = 10756, the fifth row; 10756 - 10752 = 4 matches its index when nothing was in the
        ' list before.
        Dim nunionoplvi As New ListViewItem("⨄")
        ListViewG1.Items.Add(nunionoplvi)
        nunionoplvi.SubItems.Add("2A04")
        nunionoplvi.SubItems.Add("N-ARY UNION OPERATOR WITH PLUS")

        ' Each Dim here declares a new local in the same scope of this Sub, so a new row needs an
        ' identifier not already used anywhere in the method; a second Dim with an existing name
        ' will not compile.
        Dim nsqinterlvi As New ListViewItem("⨅")
        ListViewG1.Items.Add(nsqinterlvi)
        nsqinterlvi.SubItems.Add("2A05")
        nsqinterlvi.SubItems.Add("N-ARY SQUARE INTERSECTION OPERATOR")

        Dim squionlvi As New ListViewItem("⨆")
        ListViewG1.Items.Add(squionlvi)
        squionlvi.SubItems.Add("2A06")
        squionlvi.SubItems.Add("N-ARY SQUARE UNION OPERATOR")

        Dim logiandlvi As New ListViewItem("⨇")
        ListViewG1.Items.Add(logiandlvi)
        logiandlvi.SubItems.Add("2A07")
        logiandlvi.SubItems.Add("TWO LOGICAL AND OPERATOR")

        Dim logioprtlvi As New ListViewItem("⨈")
        ListViewG1.Items.Add(logioprtlvi)
        logioprtlvi.SubItems.Add("2A08")
        logioprtlvi.SubItems.Add("TWO LOGICAL OR OPERATOR")

        ' 2A09 = 10761; AscW("⨉") returns that value, and 10761 - 10752 = 9 is this row's index
        ' when the list began empty.
        Dim nasrylvi As New ListViewItem("⨉")
        ListViewG1.Items.Add(nasrylvi)
        nasrylvi.SubItems.Add("2A09")
        nasrylvi.SubItems.Add("N-ARY TIMES OPERATOR")

        ' This is the first code point whose last digit is a letter. Because every code is exactly
        ' four uppercase digits, ordinal string order matches numeric order: "2A09" < "2A0A" <
        ' "2A10". A text sort on this column therefore keeps code point order, and it would not if
        ' leading zeros were dropped.
        Dim moduletwlvi As New ListViewItem("⨊")
        ListViewG1.Items.Add(moduletwlvi)
        moduletwlvi.SubItems.Add("2A0A")
        moduletwlvi.SubItems.Add("MODULO TWO SUM")

        ' Variable names here and below are arbitrary labels; only the literal, the code string
        ' and the name reach the list, so renaming a variable changes nothing on screen.
        Dim summwithOP As New ListViewItem("⨋")
        ListViewG1.Items.Add(summwithOP)
        summwithOP.SubItems.Add("2A0B")
        summwithOP.SubItems.Add("SUMMATION WITH INTEGRAL")

        Dim qudNOP1 As New ListViewItem("⨌")
        ListViewG1.Items.Add(qudNOP1)
        qudNOP1.SubItems.Add("2A0C")
        qudNOP1.SubItems.Add("QUADRUPLE INTEGRAL OPERATOR")

        ' 2A0D = 10765; AscW("⨍") returns 10765, and 10765.ToString("X4") gives back "2A0D", the
        ' text this row writes.
        Dim finitepart1 As New ListViewItem("⨍")
        ListViewG1.Items.Add(finitepart1)
        finitepart1.SubItems.Add("2A0D")
        finitepart1.SubItems.Add("FINITE PART INTEGRAL")

        Dim intergradw As New ListViewItem("⨎")
        ListViewG1.Items.Add(intergradw)
        intergradw.SubItems.Add("2A0E")
        intergradw.SubItems.Add("INTEGRAL WITH DOUBLE STROKE")

        Dim intergradw1 As New ListViewItem("⨏")
        ListViewG1.Items.Add(intergradw1)
        intergradw1.SubItems.Add("2A0F")
        intergradw1.SubItems.Add("INTEGRAL AVERAGE WITH SLASH")

        ' Numerically this step goes from 10767 (2A0F) to 10768 (2A10), and this row lands at
        ' index 16, which is 0x10, on an empty list.
        Dim circfunt As New ListViewItem("⨐")
        ListViewG1.Items.Add(circfunt)
        circfunt.SubItems.Add("2A10")
        circfunt.SubItems.Add("CIRCULATION FUNCTION")

        Dim acintg As New ListViewItem("⨑")
        ListViewG1.Items.Add(acintg)
        acintg.SubItems.Add("2A11")
        acintg.SubItems.Add("ANTICLOCKWISE INTEGRATION")

        Dim poleintg As New ListViewItem("⨒")
        ListViewG1.Items.Add(poleintg)
        poleintg.SubItems.Add("2A12")
        poleintg.SubItems.Add("LINE INTEGRATION WITH RECTANGULAR PATH AROUND POLE")

        Dim lintegsc As New ListViewItem("⨓")
        ListViewG1.Items.Add(lintegsc)
        lintegsc.SubItems.Add("2A13")
        lintegsc.SubItems.Add("LINE INTEGRATION WITH SEMICIRCULAR PATH AROUND POLE")

        Dim lintnotinc As New ListViewItem("⨔")
        ListViewG1.Items.Add(lintnotinc)
        lintnotinc.SubItems.Add("2A14")
        lintnotinc.SubItems.Add("LINE INTEGRATION NOT INCLUDING THE POLE")

        Dim intaround As New ListViewItem("⨕")
        ListViewG1.Items.Add(intaround)
        intaround.SubItems.Add("2A15")
        intaround.SubItems.Add("INTEGRAL AROUND A POINT OPERATOR")

        Dim quatintop As New ListViewItem("⨖")
        ListViewG1.Items.Add(quatintop)
        quatintop.SubItems.Add("2A16")
        quatintop.SubItems.Add("QUATERNION INTEGRAL OPERATOR")

        Dim integrlft As New ListViewItem("⨗")
        ListViewG1.Items.Add(integrlft)
        integrlft.SubItems.Add("2A17")
        integrlft.SubItems.Add("INTEGRAL WITH LEFTWARDS ARROW WITH HOOK")

        ' The column a subitem lands in is fixed only by how many subitems were added to that row
        ' before it, not by any column name or header.
        Dim integtimes As New ListViewItem("⨘")
        ListViewG1.Items.Add(integtimes)
        integtimes.SubItems.Add("2A18")
        integtimes.SubItems.Add("INTEGRAL WITH TIMES SIGN")

        Dim integintsc As New ListViewItem("⨙")
        ListViewG1.Items.Add(integintsc)
        integintsc.SubItems.Add("2A19")
        integintsc.SubItems.Add("INTEGRAL WITH INTERSECTION")

        Dim integunion As New ListViewItem("⨚")
        ListViewG1.Items.Add(integunion)
        integunion.SubItems.Add("2A1A")
        integunion.SubItems.Add("INTEGRAL WITH UNION")

        Dim integovbar As New ListViewItem("⨛")
        ListViewG1.Items.Add(integovbar)
        integovbar.SubItems.Add("2A1B")
        integovbar.SubItems.Add("INTEGRAL WITH OVERBAR")

        Dim integunderbar As New ListViewItem("⨜")
        ListViewG1.Items.Add(integunderbar)
        integunderbar.SubItems.Add("2A1C")
        integunderbar.SubItems.Add("INTEGRAL WITH UNDERBAR")

        Dim join As New ListViewItem("⨝")
        ListViewG1.Items.Add(join)
        join.SubItems.Add("2A1D")
        join.SubItems.Add("JOIN")

        Dim ltriangop As New ListViewItem("⨞")
        ' Items.Add with a ListViewItem returns that same item, which this block ignores because
        ' it already holds the item in a variable.
        ListViewG1.Items.Add(ltriangop)
        ltriangop.SubItems.Add("2A1E")
        ltriangop.SubItems.Add("LARGE LEFT TRIANGLE OPERATOR")

        Dim znotcom As New ListViewItem("⨟")
        ListViewG1.Items.Add(znotcom)
        znotcom.SubItems.Add("2A1F")
        znotcom.SubItems.Add("Z NOTATION SCHEMA COMPOSITION")

        ' 2A20 is 10784, 32 above the start of the range, so it is row 32 on an empty list; each
        ' multiple of 0x10 starts a new run of sixteen rows, here 2A20 through 2A2F.
        Dim znotopipe As New ListViewItem("⨠")
        ListViewG1.Items.Add(znotopipe)
        znotopipe.SubItems.Add("2A20")
        znotopipe.SubItems.Add("Z NOTATION SCHEMA PIPING")

        Dim znotschproj As New ListViewItem("⨡")
        ListViewG1.Items.Add(znotschproj)
        znotschproj.SubItems.Add("2A21")
        znotschproj.SubItems.Add("Z NOTATION SCHEMA PROJECTION")

        Dim pluswsc As New ListViewItem("⨢")
        ListViewG1.Items.Add(pluswsc)
        pluswsc.SubItems.Add("2A22")
        pluswsc.SubItems.Add("PLUS SIGN WITH SMALL CIRCLE ABOVE")

        Dim pluscrcfa As New ListViewItem("⨣")
        ListViewG1.Items.Add(pluscrcfa)
        pluscrcfa.SubItems.Add("2A23")
        pluscrcfa.SubItems.Add("PLUS SIGN WITH CIRCUMFLEX ACCENT ABOVE")

        Dim plustilde As New ListViewItem("⨤")
        ListViewG1.Items.Add(plustilde)
        plustilde.SubItems.Add("2A24")
        plustilde.SubItems.Add("PLUS SIGN WITH TILDE ABOVE")

        Dim plusdt As New ListViewItem("⨥")
        ListViewG1.Items.Add(plusdt)
        plusdt.SubItems.Add("2A25")
        plusdt.SubItems.Add("PLUS SIGN WITH DOT BELOW")

        ' Nothing stops two rows from carrying the same code or name. The ListView accepts
        ' duplicates, so a copied block whose strings are not updated shows a second identical row
        ' and raises no error.
        Dim plusTildeBelow As New ListViewItem("⨦")
        ListViewG1.Items.Add(plusTildeBelow)
        plusTildeBelow.SubItems.Add("2A26")
        plusTildeBelow.SubItems.Add("PLUS SIGN WITH TILDE BELOW")

        ' 2A27 is index 39 on an empty list (0x27 = 39), and its name is the only one in this
        ' range that mentions a subscript.
        Dim pluswsubtw As New ListViewItem("⨧")
        ListViewG1.Items.Add(pluswsubtw)
        pluswsubtw.SubItems.Add("2A27")
        pluswsubtw.SubItems.Add("PLUS SIGN WITH SUBSCRIPT TWO")

        Dim plustri As New ListViewItem("⨨")
        ListViewG1.Items.Add(plustri)
        plustri.SubItems.Add("2A28")
        plustri.SubItems.Add("PLUS SIGN WITH BLACK TRIANGLE")

        Dim minusCmabv As New ListViewItem("⨩")
        ListViewG1.Items.Add(minusCmabv)
        minusCmabv.SubItems.Add("2A29")
        minusCmabv.SubItems.Add("MINUS SIGN WITH COMMA ABOVE")

        Dim minusdtBlw As New ListViewItem("⨪")
        ListViewG1.Items.Add(minusdtBlw)
        minusdtBlw.SubItems.Add("2A2A")
        minusdtBlw.SubItems.Add("MINUS SIGN WITH DOT BELOW")

        Dim minusfalldots As New ListViewItem("⨫")
        ListViewG1.Items.Add(minusfalldots)
        minusfalldots.SubItems.Add("2A2B")
        minusfalldots.SubItems.Add("MINUS SIGN WITH FALLING DOTS")

        Dim minusrisedots As New ListViewItem("⨬")
        ListViewG1.Items.Add(minusrisedots)
        minusrisedots.SubItems.Add("2A2C")
        minusrisedots.SubItems.Add("MINUS SIGN WITH RISING DOTS")

        Dim pluslefthalf As New ListViewItem("⨭")
        ListViewG1.Items.Add(pluslefthalf)
        pluslefthalf.SubItems.Add("2A2D")
        pluslefthalf.SubItems.Add("PLUS SIGN IN LEFT HALF CIRCLE")

        Dim plusrighthalf As New ListViewItem("⨮")
        ListViewG1.Items.Add(plusrighthalf)
        plusrighthalf.SubItems.Add("2A2E")
        plusrighthalf.SubItems.Add("PLUS SIGN IN RIGHT HALF CIRCLE")

        ' 2A2F closes the third run of sixteen; with an empty list at the start this row is index
        ' 47, and Items.Count is 48 after it.
        Dim veccross As New ListViewItem("⨯")
        ListViewG1.Items.Add(veccross)
        veccross.SubItems.Add("2A2F")
        veccross.SubItems.Add("VECTOR OR CROSS PRODUCT")

        Dim multAbove As New ListViewItem("⨰")
        ListViewG1.Items.Add(multAbove)
        multAbove.SubItems.Add("2A30")
        multAbove.SubItems.Add("MULTIPLICATION SIGN WITH DOT ABOVE")

        Dim multBelow As New ListViewItem("⨱")
        ListViewG1.Items.Add(multBelow)
        multBelow.SubItems.Add("2A31")
        multBelow.SubItems.Add("MULTIPLICATION SIGN WITH UNDERBAR")

        Dim semidp As New ListViewItem("⨲")
        ListViewG1.Items.Add(semidp)
        semidp.SubItems.Add("2A32")
        semidp.SubItems.Add("SEMIDIRECT PRODUCT WITH BOTTOM CLOSED")

        Dim smashprod As New ListViewItem("⨳")
        ListViewG1.Items.Add(smashprod)
        smashprod.SubItems.Add("2A33")
        smashprod.SubItems.Add("SMASH PRODUCT")

        Dim multiphalf As New ListViewItem("⨴")
        ListViewG1.Items.Add(multiphalf)
        multiphalf.SubItems.Add("2A34")
        multiphalf.SubItems.Add("MULTIPLICATION SIGN IN LEFT HALF CIRCLE")

        Dim multiprh As New ListViewItem("⨵")
        ListViewG1.Items.Add(multiprh)
        multiprh.SubItems.Add("2A35")
        multiprh.SubItems.Add("MULTIPLICATION SIGN IN RIGHT HALF CIRCLE")

        Dim crcprodplus As New ListViewItem("⨶")
        ListViewG1.Items.Add(crcprodplus)
        crcprodplus.SubItems.Add("2A36")
        crcprodplus.SubItems.Add("CIRCLED MULTIPLICATION SIGN WITH CIRCUMFLEX ACCENT")

        Dim multiInOC As New ListViewItem("⨷")
        ListViewG1.Items.Add(multiInOC)
        multiInOC.SubItems.Add("2A37")
        multiInOC.SubItems.Add("MULTIPLICATION SIGN IN DOUBLE CIRCLE")

        ' 2A38 = 10808, and 10808 - 10752 = 56 gives its index on an empty list, so the row count
        ' before this Add is 56.
        Dim crcDvsSgn As New ListViewItem("⨸")
        ListViewG1.Items.Add(crcDvsSgn)
        crcDvsSgn.SubItems.Add("2A38")
        crcDvsSgn.SubItems.Add("CIRCLED DIVISION SIGN")

        Dim plusintri As New ListViewItem("⨹")
        ListViewG1.Items.Add(plusintri)
        plusintri.SubItems.Add("2A39")
        plusintri.SubItems.Add("PLUS SIGN IN TRIANGLE")

        Dim minusintri As New ListViewItem("⨺")
        ListViewG1.Items.Add(minusintri)
        minusintri.SubItems.Add("2A3A")
        minusintri.SubItems.Add("MINUS SIGN IN TRIANGLE")

        Dim multiintri As New ListViewItem("⨻")
        ListViewG1.Items.Add(multiintri)
        multiintri.SubItems.Add("2A3B")
        multiintri.SubItems.Add("MULTIPLICATION SIGN IN TRIANGLE")

        Dim intprd As New ListViewItem("⨼")
        ListViewG1.Items.Add(intprd)
        intprd.SubItems.Add("2A3C")
        intprd.SubItems.Add("INTERIOR PRODUCT")


        ' The doubled blank lines around some blocks carry no meaning to the compiler; rows still
        ' follow one another in code-point order, here 2A3D at index 61 on an empty list.
        Dim rhintproduc As New ListViewItem("⨽")
        ListViewG1.Items.Add(rhintproduc)
        rhintproduc.SubItems.Add("2A3D")
        rhintproduc.SubItems.Add("RIGHTHAND INTERIOR PRODUCT")


        Dim znotrelcom As New ListViewItem("⨾")
        ListViewG1.Items.Add(znotrelcom)
        znotrelcom.SubItems.Add("2A3E")
        znotrelcom.SubItems.Add("Z NOTATION RELATIONAL COMPOSITION")


        Dim amalgam As New ListViewItem("⨿")
        ListViewG1.Items.Add(amalgam)
        amalgam.SubItems.Add("2A3F")
        amalgam.SubItems.Add("AMALGAMATION OR COPRODUCT")


        ' 2A40 starts the fifth run of sixteen: 0x40 = 64 rows come before it, so on an empty list
        ' it lands at index 64, and AscW of its literal is 10816.
        Dim intwithdot As New ListViewItem("⩀")
        ListViewG1.Items.Add(intwithdot)
        intwithdot.SubItems.Add("2A40")
        intwithdot.SubItems.Add("INTERSECTION WITH DOT")

        Dim unionwithmin As New ListViewItem("⩁")
        ListViewG1.Items.Add(unionwithmin)
        unionwithmin.SubItems.Add("2A41")
        unionwithmin.SubItems.Add("UNION WITH MINUS SIGN")

        Dim UNwithOverbar As New ListViewItem("⩂")
        ListViewG1.Items.Add(UNwithOverbar)
        UNwithOverbar.SubItems.Add("2A42")
        UNwithOverbar.SubItems.Add("UNION WITH OVERBAR")

        Dim INwithOverbar As New ListViewItem("⩃")
        ' 2A43 = 10819, index 67 on an empty list.
        ListViewG1.Items.Add(INwithOverbar)
        INwithOverbar.SubItems.Add("2A43")
        INwithOverbar.SubItems.Add("INTERSECTION WITH OVERBAR")

        Dim intwithload As New ListViewItem("⩄")
        ListViewG1.Items.Add(intwithload)
        intwithload.SubItems.Add("2A44")
        intwithload.SubItems.Add("INTERSECTION WITH LOGICAL AND")

        Dim unionlogicaland As New ListViewItem("⩅")
        ListViewG1.Items.Add(unionlogicaland)
        unionlogicaland.SubItems.Add("2A45")
        unionlogicaland.SubItems.Add("UNION WITH LOGICAL OR")

        Dim unionaboveint As New ListViewItem("⩆")
        ListViewG1.Items.Add(unionaboveint)
        unionaboveint.SubItems.Add("2A46")
        unionaboveint.SubItems.Add("UNION ABOVE INTERSECTION")

        Dim intersectAU As New ListViewItem("⩇")
        ListViewG1.Items.Add(intersectAU)
        intersectAU.SubItems.Add("2A47")
        intersectAU.SubItems.Add("INTERSECTION ABOVE UNION")

        Dim unionabvbar As New ListViewItem("⩈")
        ListViewG1.Items.Add(unionabvbar)
        unionabvbar.SubItems.Add("2A48")
        unionabvbar.SubItems.Add("UNION ABOVE BAR ABOVE INTERSECTION")

        Dim intrsectbarunion As New ListViewItem("⩉")
        ListViewG1.Items.Add(intrsectbarunion)
        intrsectbarunion.SubItems.Add("2A49")
        intrsectbarunion.SubItems.Add("INTERSECTION ABOVE BAR ABOVE UNION")

        ' Names in this stretch differ only in the words UNION and INTERSECTION and in their
        ' order, for instance 2A46 and 2A47, so a name match must compare the whole text to pick
        ' the right row.
        Dim unionjwun As New ListViewItem("⩊")
        ListViewG1.Items.Add(unionjwun)
        unionjwun.SubItems.Add("2A4A")
        unionjwun.SubItems.Add("UNION BESIDE AND JOINED WITH UNION")

        Dim interjwint As New ListViewItem("⩋")
        ListViewG1.Items.Add(interjwint)
        interjwint.SubItems.Add("2A4B")
        interjwint.SubItems.Add("INTERSECTION BESIDE AND JOINED WITH INTERSECTION")

        Dim closedseriduniun As New ListViewItem("⩌")
        ListViewG1.Items.Add(closedseriduniun)
        closedseriduniun.SubItems.Add("2A4C")
        closedseriduniun.SubItems.Add("CLOSED UNION WITH SERIFS")

        ' 2A4D = 10829, index 77 on an empty list; its name and the name of 2A4C differ only in
        ' UNION versus INTERSECTION.
        Dim closedseride As New ListViewItem("⩍")
        ListViewG1.Items.Add(closedseride)
        closedseride.SubItems.Add("2A4D")
        closedseride.SubItems.Add("CLOSED INTERSECTION WITH SERIFS")

        Dim dblsqinter As New ListViewItem("⩎")
        ListViewG1.Items.Add(dblsqinter)
        dblsqinter.SubItems.Add("2A4E")
        dblsqinter.SubItems.Add("DOUBLE SQUARE INTERSECTION")

        Dim dblsqunion As New ListViewItem("⩏")
        ListViewG1.Items.Add(dblsqunion)
        dblsqunion.SubItems.Add("2A4F")
        dblsqunion.SubItems.Add("DOUBLE SQUARE UNION")

        ' 2A50 = 10832, index 80 on an empty list. Its name repeats the text of 2A4C with extra
        ' words, so a prefix search on the name column finds both rows.
        Dim sidenion As New ListViewItem("⩐")
        ListViewG1.Items.Add(sidenion)
        sidenion.SubItems.Add("2A50")
        sidenion.SubItems.Add("CLOSED UNION WITH SERIFS AND SMASH PRODUCT")

        Dim logicalandabv As New ListViewItem("⩑")
        ListViewG1.Items.Add(logicalandabv)
        logicalandabv.SubItems.Add("2A51")
        logicalandabv.SubItems.Add("LOGICAL AND WITH DOT ABOVE")


        ' 2A52 = 10834, index 82 on an empty list. This row and the ones after it alternate AND
        ' and OR forms, so adjacent rows often differ by one word in the name column.
        Dim loginrswhdtab As New ListViewItem("⩒")
        ListViewG1.Items.Add(loginrswhdtab)
        loginrswhdtab.SubItems.Add("2A52")
        loginrswhdtab.SubItems.Add("LOGICAL OR WITH DOT ABOVE")


        Dim dblloginraighttab As New ListViewItem("⩓")
        ListViewG1.Items.Add(dblloginraighttab)
        dblloginraighttab.SubItems.Add("2A53")
        dblloginraighttab.SubItems.Add("DOUBLE LOGICAL AND")


        Dim dblloginrswptab As New ListViewItem("⩔")
        ListViewG1.Items.Add(dblloginrswptab)
        dblloginrswptab.SubItems.Add("2A54")
        dblloginrswptab.SubItems.Add("DOUBLE LOGICAL OR")


        Dim doublog As New ListViewItem("⩕")
        ListViewG1.Items.Add(doublog)
        doublog.SubItems.Add("2A55")
        doublog.SubItems.Add("TWO INTERSECTING LOGICAL AND")


        Dim doublogor As New ListViewItem("⩖")
        ListViewG1.Items.Add(doublogor)
        doublogor.SubItems.Add("2A56")
        doublogor.SubItems.Add("TWO INTERSECTING LOGICAL OR")


        ' SLOPING LARGE OR comes before SLOPING LARGE AND here, so sorting by the name column
        ' would not keep the code-point order that the Add calls produce.
        Dim slopelogor As New ListViewItem("⩗")
        ListViewG1.Items.Add(slopelogor)
        slopelogor.SubItems.Add("2A57")
        slopelogor.SubItems.Add("SLOPING LARGE OR")


        Dim slopelogand As New ListViewItem("⩘")
        ListViewG1.Items.Add(slopelogand)
        slopelogand.SubItems.Add("2A58")
        slopelogand.SubItems.Add("SLOPING LARGE AND")


        Dim oroverslog As New ListViewItem("⩙")
        ListViewG1.Items.Add(oroverslog)
        oroverslog.SubItems.Add("2A59")
        oroverslog.SubItems.Add("LOGICAL OR OVERLAPPING LOGICAL AND")


        ' 2A5A = 10842, index 90 on an empty list; from here the remaining twelve rows run to
        ' 2A65.
        Dim logicalAwm As New ListViewItem("⩚")
        ListViewG1.Items.Add(logicalAwm)
        logicalAwm.SubItems.Add("2A5A")
        logicalAwm.SubItems.Add("LOGICAL AND WITH MIDDLE STEM")


        Dim logOwm As New ListViewItem("⩛")
        ListViewG1.Items.Add(logOwm)
        logOwm.SubItems.Add("2A5B")
        logOwm.SubItems.Add("LOGICAL OR WITH MIDDLE STEM")


        Dim logiawhd As New ListViewItem("⩜")
        ListViewG1.Items.Add(logiawhd)
        logiawhd.SubItems.Add("2A5C")
        logiawhd.SubItems.Add("LOGICAL AND WITH HORIZONTAL DASH")


        ' 2A5D = 10845, index 93 on an empty list.
        Dim logOWhd As New ListViewItem("⩝")
        ListViewG1.Items.Add(logOWhd)
        logOWhd.SubItems.Add("2A5D")
        logOWhd.SubItems.Add("LOGICAL OR WITH HORIZONTAL DASH")


        Dim logicaldoubleoverbar As New ListViewItem("⩞")
        ListViewG1.Items.Add(logicaldoubleoverbar)
        logicaldoubleoverbar.SubItems.Add("2A5E")
        logicaldoubleoverbar.SubItems.Add("LOGICAL AND WITH DOUBLE OVERBAR")


        ' Because Items.Add only appends, rows already in the list before this method ran keep
        ' their indexes, and these rows follow them.
        Dim logicalunderbar As New ListViewItem("⩟")
        ListViewG1.Items.Add(logicalunderbar)
        logicalunderbar.SubItems.Add("2A5F")
        logicalunderbar.SubItems.Add("LOGICAL AND WITH UNDERBAR")


        Dim logicaldoubleunderbar As New ListViewItem("⩠")
        ListViewG1.Items.Add(logicaldoubleunderbar)
        logicaldoubleunderbar.SubItems.Add("2A60")
        logicaldoubleunderbar.SubItems.Add("LOGICAL AND WITH DOUBLE UNDERBAR")


        ' 2A61 = 10849, index 97 on an empty list.
        Dim smvwithub As New ListViewItem("⩡")
        ListViewG1.Items.Add(smvwithub)
        smvwithub.SubItems.Add("2A61")
        smvwithub.SubItems.Add("SMALL VEE WITH UNDERBAR")


        ' 2A62 is index 98 on an empty list, three rows before the end of the range at index 101.
        Dim logorwdo As New ListViewItem("⩢")
        ListViewG1.Items.Add(logorwdo)
        logorwdo.SubItems.Add("2A62")
        logorwdo.SubItems.Add("LOGICAL OR WITH DOUBLE OVERBAR")


        ' Unlike the rows above, this declaration relies on type inference, so Option Infer must
        ' stay On for the variable to be a ListViewItem. With inference off it becomes Object, the
        ' SubItems calls turn late bound, and Option Strict On would reject them. The same holds
        ' for the last two rows.
        Dim logorwdu = New ListViewItem("⩣")
        ListViewG1.Items.Add(logorwdu)
        logorwdu.SubItems.Add("2A63")
        logorwdu.SubItems.Add("LOGICAL OR WITH DOUBLE UNDERBAR")


        ' 2A64 and 2A65 are the only rows whose names end in ANTIRESTRICTION; with an empty list
        ' they sit at indexes 100 and 101.
        Dim znotdomain = New ListViewItem("⩤")
        ListViewG1.Items.Add(znotdomain)
        znotdomain.SubItems.Add("2A64")
        znotdomain.SubItems.Add("Z NOTATION DOMAIN ANTIRESTRICTION")

        ' This is the last row and the upper end of this routine's range. Row order follows the
        ' order of the Add calls, ascending by code point, unless the list view itself is set to
        ' sort.
        Dim znotrangeantr = New ListViewItem("⩥")
        ListViewG1.Items.Add(znotrangeantr)
        znotrangeantr.SubItems.Add("2A65")
        ' After this line Items.Count has grown by 102. The last code is "2A65", and 0x2A65 -
        ' 0x2A00 = 0x65 = 101 is its index when the list began empty.
        znotrangeantr.SubItems.Add("Z NOTATION RANGE ANTIRESTRICTION")

    End Sub

End Class
