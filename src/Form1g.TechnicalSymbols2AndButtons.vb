Imports System.Drawing.Drawing2D

Partial Public Class Form1g
    Inherits System.Windows.Forms.Form

#Region "InsertSamples"
#Region "xTechSymbols"

    ''' <summary>
    ''' Appends one row per symbol from U+2380 to U+23E8, 105 rows in code order. The item text is
    ''' the symbol, sub-item 1 the hex code and sub-item 2 the name. xChange and the button handlers
    ''' read columns 0 and 1 by index, so this column order must stay. Nothing is cleared first, so
    ''' a second call lists every symbol twice.
    ''' </summary>
    Public Sub xTechSymbols2()

        Dim ITEM0GItem0 As New ListViewItem("⎀")
        ListViewG1.Items.Add(ITEM0GItem0)
        ITEM0GItem0.SubItems.Add("2380")
        ITEM0GItem0.SubItems.Add("INSERTION SYMBOL")

        Dim ITEM0GItem1 As New ListViewItem("⎁")
        ListViewG1.Items.Add(ITEM0GItem1)
        ITEM0GItem1.SubItems.Add("2381")
        ITEM0GItem1.SubItems.Add("CONTINUOUS UNDERLINE SYMBOL")

        Dim ITEM0GItem2 As New ListViewItem("⎂")
        ListViewG1.Items.Add(ITEM0GItem2)
        ITEM0GItem2.SubItems.Add("2382")
        ITEM0GItem2.SubItems.Add("DISCONTINUOUS UNDERLINE SYMBOL")

        Dim ITEM0GItem3 As New ListViewItem("⎃")
        ListViewG1.Items.Add(ITEM0GItem3)
        ITEM0GItem3.SubItems.Add("2383")
        ITEM0GItem3.SubItems.Add("EMPHASIS SYMBOL")

        Dim ITEM0GItem4 As New ListViewItem("⎄")
        ListViewG1.Items.Add(ITEM0GItem4)
        ITEM0GItem4.SubItems.Add("2384")
        ITEM0GItem4.SubItems.Add("COMPOSITION SYMBOL")

        Dim ITEM0GItem5 As New ListViewItem("⎅")
        ListViewG1.Items.Add(ITEM0GItem5)
        ITEM0GItem5.SubItems.Add("2385")
        ITEM0GItem5.SubItems.Add("WHITE SQUARE WITH CENTRE VERTICAL LINE")

        Dim ITEM0GItem6 As New ListViewItem("⎆")
        ListViewG1.Items.Add(ITEM0GItem6)
        ITEM0GItem6.SubItems.Add("2386")
        ITEM0GItem6.SubItems.Add("ENTER SYMBOL")

        Dim ITEM0GItem7 As New ListViewItem("⎇")
        ListViewG1.Items.Add(ITEM0GItem7)
        ITEM0GItem7.SubItems.Add("2387")
        ITEM0GItem7.SubItems.Add("ALTERNATIVE KEY SYMBOL")

        Dim ITEM0GItem8 As New ListViewItem("⎈")
        ListViewG1.Items.Add(ITEM0GItem8)
        ITEM0GItem8.SubItems.Add("2388")
        ITEM0GItem8.SubItems.Add("HELM SYMBOL")

        Dim ITEM0GItem9 As New ListViewItem("⎉")
        ListViewG1.Items.Add(ITEM0GItem9)
        ITEM0GItem9.SubItems.Add("2389")
        ITEM0GItem9.SubItems.Add("CIRCLED HORIZONTAL BAR WITH NOTCH")

        Dim ITEM0GItem10 As New ListViewItem("⎊")
        ListViewG1.Items.Add(ITEM0GItem10)
        ITEM0GItem10.SubItems.Add("238A")
        ITEM0GItem10.SubItems.Add("CIRCLED TRIANGLE DOWN")

        Dim ITEM0GItem11 As New ListViewItem("⎋")
        ListViewG1.Items.Add(ITEM0GItem11)
        ITEM0GItem11.SubItems.Add("238B")
        ITEM0GItem11.SubItems.Add("BROKEN CIRCLE WITH NORTHWEST ARROW")

        Dim ITEM0GItem12 As New ListViewItem("⎌")
        ListViewG1.Items.Add(ITEM0GItem12)
        ITEM0GItem12.SubItems.Add("238C")
        ITEM0GItem12.SubItems.Add("UNDO SYMBOL")

        Dim ITEM0GItem13 As New ListViewItem("⎍")
        ListViewG1.Items.Add(ITEM0GItem13)
        ITEM0GItem13.SubItems.Add("238D")
        ITEM0GItem13.SubItems.Add("MONOSTABLE SYMBOL")

        Dim ITEM0GItem14 As New ListViewItem("⎎")
        ListViewG1.Items.Add(ITEM0GItem14)
        ITEM0GItem14.SubItems.Add("238E")
        ITEM0GItem14.SubItems.Add("HYSTERESIS SYMBOL")

        Dim ITEM0GItem15 As New ListViewItem("⎏")
        ListViewG1.Items.Add(ITEM0GItem15)
        ITEM0GItem15.SubItems.Add("238F")
        ITEM0GItem15.SubItems.Add("OPEN-CIRCUIT-OUTPUT H-TYPE SYMBOL")

        Dim ITEM0GItem16 As New ListViewItem("⎐")
        ListViewG1.Items.Add(ITEM0GItem16)
        ITEM0GItem16.SubItems.Add("2390")
        ITEM0GItem16.SubItems.Add("OPEN-CIRCUIT-OUTPUT L-TYPE SYMBOL")

        Dim ITEM0GItem17 As New ListViewItem("⎑")
        ListViewG1.Items.Add(ITEM0GItem17)
        ITEM0GItem17.SubItems.Add("2391")
        ITEM0GItem17.SubItems.Add("PASSIVE-PULL-DOWN-OUTPUT SYMBOL")

        Dim ITEM0GItem18 As New ListViewItem("⎒")
        ListViewG1.Items.Add(ITEM0GItem18)
        ITEM0GItem18.SubItems.Add("2392")
        ITEM0GItem18.SubItems.Add("PASSIVE-PULL-UP-OUTPUT SYMBOL")

        Dim ITEM0GItem19 As New ListViewItem("⎓")
        ListViewG1.Items.Add(ITEM0GItem19)
        ITEM0GItem19.SubItems.Add("2393")
        ITEM0GItem19.SubItems.Add("DIRECT CURRENT SYMBOL FORM TWO")

        Dim ITEM0GItem20 As New ListViewItem("⎔")
        ListViewG1.Items.Add(ITEM0GItem20)
        ITEM0GItem20.SubItems.Add("2394")
        ITEM0GItem20.SubItems.Add("SOFTWARE-FUNCTION SYMBOL")

        Dim ITEM0GItem21 As New ListViewItem("⎕")
        ListViewG1.Items.Add(ITEM0GItem21)
        ITEM0GItem21.SubItems.Add("2395")
        ITEM0GItem21.SubItems.Add("APL FUNCTIONAL SYMBOL QUAD")

        Dim ITEM0GItem22 As New ListViewItem("⎖")
        ListViewG1.Items.Add(ITEM0GItem22)
        ITEM0GItem22.SubItems.Add("2396")
        ITEM0GItem22.SubItems.Add("DECIMAL SEPARATOR KEY SYMBOL")

        Dim ITEM0GItem23 As New ListViewItem("⎗")
        ListViewG1.Items.Add(ITEM0GItem23)
        ITEM0GItem23.SubItems.Add("2397")
        ITEM0GItem23.SubItems.Add("PREVIOUS PAGE")

        Dim ITEM0GItem24 As New ListViewItem("⎘")
        ListViewG1.Items.Add(ITEM0GItem24)
        ITEM0GItem24.SubItems.Add("2398")
        ITEM0GItem24.SubItems.Add("NEXT PAGE")

        Dim ITEM0GItem25 As New ListViewItem("⎙")
        ListViewG1.Items.Add(ITEM0GItem25)
        ITEM0GItem25.SubItems.Add("2399")
        ITEM0GItem25.SubItems.Add("PRINT SCREEN SYMBOL")

        Dim ITEM0GItem26 As New ListViewItem("⎚")
        ListViewG1.Items.Add(ITEM0GItem26)
        ITEM0GItem26.SubItems.Add("239A")
        ITEM0GItem26.SubItems.Add("CLEAR SCREEN SYMBOL")

        Dim ITEM0GItem27 As New ListViewItem("⎛")
        ListViewG1.Items.Add(ITEM0GItem27)
        ITEM0GItem27.SubItems.Add("239B")
        ITEM0GItem27.SubItems.Add("LEFT PARENTHESIS UPPER HOOK")

        Dim ITEM0GItem28 As New ListViewItem("⎜")
        ListViewG1.Items.Add(ITEM0GItem28)
        ITEM0GItem28.SubItems.Add("239C")
        ITEM0GItem28.SubItems.Add("LEFT PARENTHESIS EXTENSION")

        Dim ITEM0GItem29 As New ListViewItem("⎝")
        ListViewG1.Items.Add(ITEM0GItem29)
        ITEM0GItem29.SubItems.Add("239D")
        ITEM0GItem29.SubItems.Add("LEFT PARENTHESIS LOWER HOOK")

        Dim ITEM0GItem30 As New ListViewItem("⎞")
        ListViewG1.Items.Add(ITEM0GItem30)
        ITEM0GItem30.SubItems.Add("239E")
        ITEM0GItem30.SubItems.Add("RIGHT PARENTHESIS UPPER HOOK")

        Dim ITEM0GItem31 As New ListViewItem("⎟")
        ListViewG1.Items.Add(ITEM0GItem31)
        ITEM0GItem31.SubItems.Add("239F")
        ITEM0GItem31.SubItems.Add("RIGHT PARENTHESIS EXTENSION")

        Dim ITEM0GItem32 As New ListViewItem("⎠")
        ListViewG1.Items.Add(ITEM0GItem32)
        ITEM0GItem32.SubItems.Add("23A0")
        ITEM0GItem32.SubItems.Add("RIGHT PARENTHESIS LOWER HOOK")

        Dim ITEM0GItem33 As New ListViewItem("⎡")
        ListViewG1.Items.Add(ITEM0GItem33)
        ITEM0GItem33.SubItems.Add("23A1")
        ITEM0GItem33.SubItems.Add("LEFT SQUARE BRACKET UPPER CORNER")

        Dim ITEM0GItem34 As New ListViewItem("⎢")
        ListViewG1.Items.Add(ITEM0GItem34)
        ITEM0GItem34.SubItems.Add("23A2")
        ITEM0GItem34.SubItems.Add("LEFT SQUARE BRACKET EXTENSION")

        Dim ITEM0GItem35 As New ListViewItem("⎣")
        ListViewG1.Items.Add(ITEM0GItem35)
        ITEM0GItem35.SubItems.Add("23A3")
        ITEM0GItem35.SubItems.Add("LEFT SQUARE BRACKET LOWER CORNER")

        Dim ITEM0GItem36 As New ListViewItem("⎤")
        ListViewG1.Items.Add(ITEM0GItem36)
        ITEM0GItem36.SubItems.Add("23A4")
        ITEM0GItem36.SubItems.Add("RIGHT SQUARE BRACKET UPPER CORNER")

        Dim ITEM0GItem37 As New ListViewItem("⎥")
        ListViewG1.Items.Add(ITEM0GItem37)
        ITEM0GItem37.SubItems.Add("23A5")
        ITEM0GItem37.SubItems.Add("RIGHT SQUARE BRACKET EXTENSION")

        Dim ITEM0GItem38 As New ListViewItem("⎦")
        ListViewG1.Items.Add(ITEM0GItem38)
        ITEM0GItem38.SubItems.Add("23A6")
        ITEM0GItem38.SubItems.Add("RIGHT SQUARE BRACKET LOWER CORNER")

        Dim ITEM0GItem39 As New ListViewItem("⎧")
        ListViewG1.Items.Add(ITEM0GItem39)
        ITEM0GItem39.SubItems.Add("23A7")
        ITEM0GItem39.SubItems.Add("LEFT CURLY BRACKET UPPER HOOK")

        Dim ITEM0GItem40 As New ListViewItem("⎨")
        ListViewG1.Items.Add(ITEM0GItem40)
        ITEM0GItem40.SubItems.Add("23A8")
        ITEM0GItem40.SubItems.Add("LEFT CURLY BRACKET MIDDLE PIECE")

        Dim ITEM0GItem41 As New ListViewItem("⎩")
        ListViewG1.Items.Add(ITEM0GItem41)
        ITEM0GItem41.SubItems.Add("23A9")
        ITEM0GItem41.SubItems.Add("LEFT CURLY BRACKET LOWER HOOK")

        Dim ITEM0GItem42 As New ListViewItem("⎪")
        ListViewG1.Items.Add(ITEM0GItem42)
        ITEM0GItem42.SubItems.Add("23AA")
        ITEM0GItem42.SubItems.Add("CURLY BRACKET EXTENSION")

        Dim ITEM0GItem43 As New ListViewItem("⎫")
        ListViewG1.Items.Add(ITEM0GItem43)
        ITEM0GItem43.SubItems.Add("23AB")
        ITEM0GItem43.SubItems.Add("RIGHT CURLY BRACKET UPPER HOOK")

        Dim ITEM0GItem44 As New ListViewItem("⎬")
        ListViewG1.Items.Add(ITEM0GItem44)
        ITEM0GItem44.SubItems.Add("23AC")
        ITEM0GItem44.SubItems.Add("RIGHT CURLY BRACKET MIDDLE PIECE")

        Dim ITEM0GItem45 As New ListViewItem("⎭")
        ListViewG1.Items.Add(ITEM0GItem45)
        ITEM0GItem45.SubItems.Add("23AD")
        ITEM0GItem45.SubItems.Add("RIGHT CURLY BRACKET LOWER HOOK")

        Dim ITEM0GItem46 As New ListViewItem("⎮")
        ListViewG1.Items.Add(ITEM0GItem46)
        ITEM0GItem46.SubItems.Add("23AE")
        ITEM0GItem46.SubItems.Add("INTEGRAL EXTENSION")

        Dim ITEM0GItem47 As New ListViewItem("⎯")
        ListViewG1.Items.Add(ITEM0GItem47)
        ITEM0GItem47.SubItems.Add("23AF")
        ITEM0GItem47.SubItems.Add("HORIZONTAL LINE EXTENSION")

        Dim ITEM0GItem48 As New ListViewItem("⎰")
        ListViewG1.Items.Add(ITEM0GItem48)
        ITEM0GItem48.SubItems.Add("23B0")
        ITEM0GItem48.SubItems.Add("UPPER LEFT OR LOWER RIGHT CURLY BRACKET SECTION")

        Dim ITEM0GItem49 As New ListViewItem("⎱")
        ListViewG1.Items.Add(ITEM0GItem49)
        ITEM0GItem49.SubItems.Add("23B1")
        ITEM0GItem49.SubItems.Add("UPPER RIGHT OR LOWER LEFT CURLY BRACKET SECTION")

        Dim ITEM0GItem50 As New ListViewItem("⎲")
        ListViewG1.Items.Add(ITEM0GItem50)
        ITEM0GItem50.SubItems.Add("23B2")
        ITEM0GItem50.SubItems.Add("SUMMATION TOP")

        Dim ITEM0GItem51 As New ListViewItem("⎳")
        ListViewG1.Items.Add(ITEM0GItem51)
        ITEM0GItem51.SubItems.Add("23B3")
        ITEM0GItem51.SubItems.Add("SUMMATION BOTTOM")

        Dim ITEM0GItem52 As New ListViewItem("⎴")
        ListViewG1.Items.Add(ITEM0GItem52)
        ITEM0GItem52.SubItems.Add("23B4")
        ITEM0GItem52.SubItems.Add("TOP SQUARE BRACKET")

        Dim ITEM0GItem53 As New ListViewItem("⎵")
        ListViewG1.Items.Add(ITEM0GItem53)
        ITEM0GItem53.SubItems.Add("23B5")
        ITEM0GItem53.SubItems.Add("BOTTOM SQUARE BRACKET")

        Dim ITEM0GItem54 As New ListViewItem("⎶")
        ListViewG1.Items.Add(ITEM0GItem54)
        ITEM0GItem54.SubItems.Add("23B6")
        ITEM0GItem54.SubItems.Add("BOTTOM SQUARE BRACKET OVER TOP SQUARE BRACKET")

        Dim ITEM0GItem55 As New ListViewItem("⎷")
        ListViewG1.Items.Add(ITEM0GItem55)
        ITEM0GItem55.SubItems.Add("23B7")
        ITEM0GItem55.SubItems.Add("RADICAL SYMBOL BOTTOM")

        Dim ITEM0GItem56 As New ListViewItem("⎸")
        ListViewG1.Items.Add(ITEM0GItem56)
        ITEM0GItem56.SubItems.Add("23B8")
        ITEM0GItem56.SubItems.Add("LEFT VERTICAL BOX LINE")

        Dim ITEM0GItem57 As New ListViewItem("⎹")
        ListViewG1.Items.Add(ITEM0GItem57)
        ITEM0GItem57.SubItems.Add("23B9")
        ITEM0GItem57.SubItems.Add("RIGHT VERTICAL BOX LINE")

        Dim ITEM0GItem58 As New ListViewItem("⎺")
        ListViewG1.Items.Add(ITEM0GItem58)
        ITEM0GItem58.SubItems.Add("23BA")
        ITEM0GItem58.SubItems.Add("HORIZONTAL SCAN LINE-1")

        Dim ITEM0GItem59 As New ListViewItem("⎻")
        ListViewG1.Items.Add(ITEM0GItem59)
        ITEM0GItem59.SubItems.Add("23BB")
        ITEM0GItem59.SubItems.Add("HORIZONTAL SCAN LINE-3")

        Dim ITEM0GItem60 As New ListViewItem("⎼")
        ListViewG1.Items.Add(ITEM0GItem60)
        ITEM0GItem60.SubItems.Add("23BC")
        ITEM0GItem60.SubItems.Add("HORIZONTAL SCAN LINE-7")

        Dim ITEM0GItem61 As New ListViewItem("⎽")
        ListViewG1.Items.Add(ITEM0GItem61)
        ITEM0GItem61.SubItems.Add("23BD")
        ITEM0GItem61.SubItems.Add("HORIZONTAL SCAN LINE-9")

        Dim ITEM0GItem62 As New ListViewItem("⎾")
        ListViewG1.Items.Add(ITEM0GItem62)
        ITEM0GItem62.SubItems.Add("23BE")
        ITEM0GItem62.SubItems.Add("DENTISTRY SYMBOL LIGHT VERTICAL AND TOP RIGHT")

        Dim ITEM0GItem63 As New ListViewItem("⎿")
        ListViewG1.Items.Add(ITEM0GItem63)
        ITEM0GItem63.SubItems.Add("23BF")
        ITEM0GItem63.SubItems.Add("DENTISTRY SYMBOL LIGHT VERTICAL AND BOTTOM RIGHT")

        Dim ITEM0GItem64 As New ListViewItem("⏀")
        ListViewG1.Items.Add(ITEM0GItem64)
        ITEM0GItem64.SubItems.Add("23C0")
        ITEM0GItem64.SubItems.Add("DENTISTRY SYMBOL LIGHT VERTICAL WITH CIRCLE")

        Dim ITEM0GItem65 As New ListViewItem("⏁")
        ListViewG1.Items.Add(ITEM0GItem65)
        ITEM0GItem65.SubItems.Add("23C1")
        ITEM0GItem65.SubItems.Add("DENTISTRY SYMBOL LIGHT DOWN AND HORIZONTAL WITH CIRCLE")

        Dim ITEM0GItem66 As New ListViewItem("⏂")
        ListViewG1.Items.Add(ITEM0GItem66)
        ITEM0GItem66.SubItems.Add("23C2")
        ITEM0GItem66.SubItems.Add("DENTISTRY SYMBOL LIGHT UP AND HORIZONTAL WITH CIRCLE")

        Dim ITEM0GItem67 As New ListViewItem("⏃")
        ListViewG1.Items.Add(ITEM0GItem67)
        ITEM0GItem67.SubItems.Add("23C3")
        ITEM0GItem67.SubItems.Add("DENTISTRY SYMBOL LIGHT VERTICAL WITH TRIANGLE")

        Dim ITEM0GItem68 As New ListViewItem("⏄")
        ListViewG1.Items.Add(ITEM0GItem68)
        ITEM0GItem68.SubItems.Add("23C4")
        ITEM0GItem68.SubItems.Add("DENTISTRY SYMBOL LIGHT DOWN AND HORIZONTAL WITH TRIANGLE")

        Dim ITEM0GItem69 As New ListViewItem("⏅")
        ListViewG1.Items.Add(ITEM0GItem69)
        ITEM0GItem69.SubItems.Add("23C5")
        ITEM0GItem69.SubItems.Add("DENTISTRY SYMBOL LIGHT UP AND HORIZONTAL WITH TRIANGLE")

        Dim ITEM0GItem70 As New ListViewItem("⏆")
        ListViewG1.Items.Add(ITEM0GItem70)
        ITEM0GItem70.SubItems.Add("23C6")
        ITEM0GItem70.SubItems.Add("DENTISTRY SYMBOL LIGHT VERTICAL AND WAVE")

        Dim ITEM0GItem71 As New ListViewItem("⏇")
        ListViewG1.Items.Add(ITEM0GItem71)
        ITEM0GItem71.SubItems.Add("23C7")
        ITEM0GItem71.SubItems.Add("DENTISTRY SYMBOL LIGHT DOWN AND HORIZONTAL WITH WAVE")

        Dim ITEM0GItem72 As New ListViewItem("⏈")
        ListViewG1.Items.Add(ITEM0GItem72)
        ITEM0GItem72.SubItems.Add("23C8")
        ITEM0GItem72.SubItems.Add("DENTISTRY SYMBOL LIGHT UP AND HORIZONTAL WITH WAVE")

        Dim ITEM0GItem73 As New ListViewItem("⏉")
        ListViewG1.Items.Add(ITEM0GItem73)
        ITEM0GItem73.SubItems.Add("23C9")
        ITEM0GItem73.SubItems.Add("DENTISTRY SYMBOL LIGHT DOWN AND HORIZONTAL")

        Dim ITEM0GItem74 As New ListViewItem("⏊")
        ListViewG1.Items.Add(ITEM0GItem74)
        ITEM0GItem74.SubItems.Add("23CA")
        ITEM0GItem74.SubItems.Add("DENTISTRY SYMBOL LIGHT UP AND HORIZONTAL")

        Dim ITEM0GItem75 As New ListViewItem("⏋")
        ListViewG1.Items.Add(ITEM0GItem75)
        ITEM0GItem75.SubItems.Add("23CB")
        ITEM0GItem75.SubItems.Add("DENTISTRY SYMBOL LIGHT VERTICAL AND TOP LEFT")

        Dim ITEM0GItem76 As New ListViewItem("⏌")
        ListViewG1.Items.Add(ITEM0GItem76)
        ITEM0GItem76.SubItems.Add("23CC")
        ITEM0GItem76.SubItems.Add("DENTISTRY SYMBOL LIGHT VERTICAL AND BOTTOM LEFT")

        Dim ITEM0GItem77 As New ListViewItem("⏍")
        ListViewG1.Items.Add(ITEM0GItem77)
        ITEM0GItem77.SubItems.Add("23CD")
        ITEM0GItem77.SubItems.Add("SQUARE FOOT")

        Dim ITEM0GItem78 As New ListViewItem("⏎")
        ListViewG1.Items.Add(ITEM0GItem78)
        ITEM0GItem78.SubItems.Add("23CE")
        ITEM0GItem78.SubItems.Add("RETURN SYMBOL")

        Dim ITEM0GItem79 As New ListViewItem("⏏")
        ListViewG1.Items.Add(ITEM0GItem79)
        ITEM0GItem79.SubItems.Add("23CF")
        ITEM0GItem79.SubItems.Add("EJECT SYMBOL")

        Dim ITEM0GItem80 As New ListViewItem("⏐")
        ListViewG1.Items.Add(ITEM0GItem80)
        ITEM0GItem80.SubItems.Add("23D0")
        ITEM0GItem80.SubItems.Add("VERTICAL LINE EXTENSION")

        Dim ITEM0GItem81 As New ListViewItem("⏑")
        ListViewG1.Items.Add(ITEM0GItem81)
        ITEM0GItem81.SubItems.Add("23D1")
        ITEM0GItem81.SubItems.Add("METRICAL BREVE")

        Dim ITEM0GItem82 As New ListViewItem("⏒")
        ListViewG1.Items.Add(ITEM0GItem82)
        ITEM0GItem82.SubItems.Add("23D2")
        ITEM0GItem82.SubItems.Add("METRICAL LONG OVER SHORT")

        Dim ITEM0GItem83 As New ListViewItem("⏓")
        ListViewG1.Items.Add(ITEM0GItem83)
        ITEM0GItem83.SubItems.Add("23D3")
        ITEM0GItem83.SubItems.Add("METRICAL SHORT OVER LONG")

        Dim ITEM0GItem84 As New ListViewItem("⏔")
        ListViewG1.Items.Add(ITEM0GItem84)
        ITEM0GItem84.SubItems.Add("23D4")
        ITEM0GItem84.SubItems.Add("METRICAL LONG OVER TWO SHORTS")

        Dim ITEM0GItem85 As New ListViewItem("⏕")
        ListViewG1.Items.Add(ITEM0GItem85)
        ITEM0GItem85.SubItems.Add("23D5")
        ITEM0GItem85.SubItems.Add("METRICAL TWO SHORTS OVER LONG")

        Dim ITEM0GItem86 As New ListViewItem("⏖")
        ListViewG1.Items.Add(ITEM0GItem86)
        ITEM0GItem86.SubItems.Add("23D6")
        ITEM0GItem86.SubItems.Add("METRICAL TWO SHORTS JOINED")

        Dim ITEM0GItem87 As New ListViewItem("⏗")
        ListViewG1.Items.Add(ITEM0GItem87)
        ITEM0GItem87.SubItems.Add("23D7")
        ITEM0GItem87.SubItems.Add("METRICAL TRISEME")

        Dim ITEM0GItem88 As New ListViewItem("⏘")
        ListViewG1.Items.Add(ITEM0GItem88)
        ITEM0GItem88.SubItems.Add("23D8")
        ITEM0GItem88.SubItems.Add("METRICAL TETRASEME")

        Dim ITEM0GItem89 As New ListViewItem("⏙")
        ListViewG1.Items.Add(ITEM0GItem89)
        ITEM0GItem89.SubItems.Add("23D9")
        ITEM0GItem89.SubItems.Add("METRICAL PENTASEME")

        Dim ITEM0GItem90 As New ListViewItem("⏚")
        ListViewG1.Items.Add(ITEM0GItem90)
        ITEM0GItem90.SubItems.Add("23DA")
        ITEM0GItem90.SubItems.Add("EARTH GROUND")

        Dim ITEM0GItem91 As New ListViewItem("⏛")
        ListViewG1.Items.Add(ITEM0GItem91)
        ITEM0GItem91.SubItems.Add("23DB")
        ITEM0GItem91.SubItems.Add("FUSE")

        Dim ITEM0GItem92 As New ListViewItem("⏜")
        ListViewG1.Items.Add(ITEM0GItem92)
        ITEM0GItem92.SubItems.Add("23DC")
        ITEM0GItem92.SubItems.Add("TOP PARENTHESIS")

        Dim ITEM0GItem93 As New ListViewItem("⏝")
        ListViewG1.Items.Add(ITEM0GItem93)
        ITEM0GItem93.SubItems.Add("23DD")
        ITEM0GItem93.SubItems.Add("BOTTOM PARENTHESIS")

        Dim ITEM0GItem94 As New ListViewItem("⏞")
        ListViewG1.Items.Add(ITEM0GItem94)
        ITEM0GItem94.SubItems.Add("23DE")
        ITEM0GItem94.SubItems.Add("TOP CURLY BRACKET")

        Dim ITEM0GItem95 As New ListViewItem("⏟")
        ListViewG1.Items.Add(ITEM0GItem95)
        ITEM0GItem95.SubItems.Add("23DF")
        ITEM0GItem95.SubItems.Add("BOTTOM CURLY BRACKET")

        Dim ITEM0GItem96 As New ListViewItem("⏠")
        ListViewG1.Items.Add(ITEM0GItem96)
        ITEM0GItem96.SubItems.Add("23E0")
        ITEM0GItem96.SubItems.Add("TOP TORTOISE SHELL BRACKET")

        Dim ITEM0GItem97 As New ListViewItem("⏡")
        ListViewG1.Items.Add(ITEM0GItem97)
        ITEM0GItem97.SubItems.Add("23E1")
        ITEM0GItem97.SubItems.Add("BOTTOM TORTOISE SHELL BRACKET")

        Dim ITEM0GItem98 As New ListViewItem("⏢")
        ListViewG1.Items.Add(ITEM0GItem98)
        ITEM0GItem98.SubItems.Add("23E2")
        ITEM0GItem98.SubItems.Add("WHITE TRAPEZIUM")

        Dim ITEM0GItem99 As New ListViewItem("⏣")
        ListViewG1.Items.Add(ITEM0GItem99)
        ITEM0GItem99.SubItems.Add("23E3")
        ITEM0GItem99.SubItems.Add("BENZENE RING WITH CIRCLE")

        Dim ITEM0GItem100 As New ListViewItem("⏤")
        ListViewG1.Items.Add(ITEM0GItem100)
        ITEM0GItem100.SubItems.Add("23E4")
        ITEM0GItem100.SubItems.Add("STRAIGHTNESS")

        Dim ITEM0GItem101 As New ListViewItem("⏥")
        ListViewG1.Items.Add(ITEM0GItem101)
        ITEM0GItem101.SubItems.Add("23E5")
        ITEM0GItem101.SubItems.Add("FLATNESS")

        Dim ITEM0GItem102 As New ListViewItem("⏦")
        ListViewG1.Items.Add(ITEM0GItem102)
        ITEM0GItem102.SubItems.Add("23E6")
        ITEM0GItem102.SubItems.Add("AC CURRENT")

        Dim ITEM0GItem103 As New ListViewItem("⏧")
        ListViewG1.Items.Add(ITEM0GItem103)
        ITEM0GItem103.SubItems.Add("23E7")
        ITEM0GItem103.SubItems.Add("ELECTRICAL INTERSECTION")

        Dim ITEM0GItem104 As New ListViewItem("⏨")
        ListViewG1.Items.Add(ITEM0GItem104)
        ITEM0GItem104.SubItems.Add("23E8")
        ITEM0GItem104.SubItems.Add("DECIMAL EXPONENT SYMBOL")

    End Sub

#End Region

    ''' <summary>
    ''' Renders wText into a new bitmap of w by h pixels and returns it; the caller owns the bitmap.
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

        ' A new Bitmap is 32-bit ARGB and starts fully transparent, so only the glyph is drawn and
        ' the PictureBox background shows around it. w and h must both be above zero or this line
        ' throws.
        Dim bmp As New Bitmap(w, h)

        ' Only the Graphics is disposed here; the bitmap stays alive for the caller.
        Using g As Graphics = Graphics.FromImage(bmp)
            ' x and y are the top-left of the text in bitmap pixels; any part of the text past w
            ' or h is cut off.
            g.DrawString(wText, wFont, wBrush, x, y)
            g.InterpolationMode = Drawing2D.InterpolationMode.High
        End Using

        Return bmp

    End Function

    ''' <summary>
    ''' Redraws the large preview of the selected symbol in PictureBox1 from the item text, which is
    ''' the symbol itself.
    ''' </summary>
    Public Sub xChange()

        Try
            Dim EntryText As String = ""

            ' SelectedItems(0) throws when nothing is selected; the Catch below then clears the
            ' preview instead of leaving the previous symbol.
            EntryText = ListViewG1.Items(ListViewG1.SelectedItems(0).Index).SubItems(0).Text

            ' Size 50 in this constructor is in points, so the pixel height depends on the
            ' screen's DPI.
            Dim wFont As New Font(Form1.FontX, 50, FontStyle.Regular)

            ' Keeps the RGB of ColorButton0's back colour but replaces its alpha with 100 of 255,
            ' about 39% opacity, so the preview is a faded form of that colour.
            Dim wBrush As Brush = New SolidBrush(Color.FromArgb(100, Form1.ColorButton0.BackColor))

            ' The glyph starts 50 px in from the top-left of the box, so a PictureBox smaller than
            ' that offset plus the glyph shows it clipped or not at all.
            If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
            PictureBox1.Image = FView(PictureBox1.Width,
                             PictureBox1.Height,
                             50,
                             50,
                             EntryText,
                             wFont,
                             wBrush,
                             50,
                             InterpolationMode.HighQualityBicubic)
            wFont.Dispose() : wBrush.Dispose()

        Catch ex As Exception
            ' Covers no selection and a zero-sized PictureBox, which the Bitmap constructor
            ' rejects; either way the preview ends up empty.
            PictureBox1.Image = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Each MouseEnter sets a hint in Label0 and the matching MouseLeave clears it, so the hint
    ''' lasts only while the pointer is over that button.
    ''' </summary>
    Private Sub CloseButton1_MouseEnter(sender As Object, e As EventArgs) Handles CloseButton1.MouseEnter
        Label0.Text = "Click to close the window."
    End Sub

    Private Sub CloseButton1_MouseLeave(sender As Object, e As EventArgs) Handles CloseButton1.MouseLeave
        ' Cleared on leave so the hint does not stay after the pointer moves off the button.
        Label0.Text = ""
    End Sub

    Private Sub PrintButton1_MouseEnter(sender As Object, e As EventArgs) Handles PrintButton1.MouseEnter
        ' The button opens Form3 and Form4 with the selected row's hex column, not the symbol.
        Label0.Text = "Click to edit the selected Unicode symbol as an image."
    End Sub

    Private Sub PrintButton1_MouseLeave(sender As Object, e As EventArgs) Handles PrintButton1.MouseLeave
        Label0.Text = ""
    End Sub

    Private Sub InsertButton1_MouseEnter(sender As Object, e As EventArgs) Handles InsertButton1.MouseEnter
        ' The button writes into OutBoxR1 on Form1's default instance.
        Label0.Text = "Click to insert the selected Unicode symbol to the edit box on the main window."
    End Sub

    Private Sub InsertButton1_MouseLeave(sender As Object, e As EventArgs) Handles InsertButton1.MouseLeave
        Label0.Text = ""
    End Sub

    Private Sub InsertButton1_Click(sender As Object, e As EventArgs) Handles InsertButton1.Click
        ' Column 1 holds the hex code, so the " for " form gives e.g. "⎀ for 2380". A row is
        ' selected, since the button is enabled only while one is.
        Dim ItemName As String = ListViewG1.Items(ListViewG1.SelectedItems(0).Index).SubItems(1).Text
        ' Column 0 is the item's own text, the symbol character itself.
        Dim ItemValue As String = ListViewG1.Items(ListViewG1.SelectedItems(0).Index).SubItems(0).Text

        ' An empty box gets the entry alone, so the text never starts with a blank line. Otherwise
        ' each entry goes on a new line after the existing text.
        If Form1.OutBoxR1.Text <> "" Then
            ' With CheckBox1 checked, the hex column is added after " for ".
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

        ' Runs only after OutBoxR1 holds the new entry; moving it above the assignments would have
        ' it run on the old text.
        Form1.xChange()
        ' With CheckBox2 checked the picker closes after one insert; otherwise it stays open for
        ' more.
        If CheckBox2.Checked = True Then
            Close()
        End If

    End Sub

    Private Sub PrintButton1_Click(sender As Object, e As EventArgs) Handles PrintButton1.Click

        ' Form5 is hidden only when Form5Box1 reads exactly "1"; any other text, including empty,
        ' leaves Form5 as it is.
        If Form1.Form5Box1.Text = "1" Then
            Form5.Hide()
        End If

        ' Form3 opens at Form1's position, taking the main window's place on screen.
        Form3.Show()
        Form3.Left = Form1.Left
        Form3.Top = Form1.Top

        ' Column 1 is the hex code, so Form3 receives e.g. "2380" for ⎀, not the symbol or its
        ' name.
        Form3.CodeBox1.Text = ListViewG1.Items(ListViewG1.SelectedItems(0).Index).SubItems(1).Text

        Form4.Show()
        ' Form4 sits 10 px past Form3's right edge and 5 px above Form1's top. For example, Form3
        ' at Left 100 with Width 400 puts Form4 at Left 510.
        Form4.Left = Form3.Left + Form3.Width + 10
        Form4.Top = Form1.Top - 5

        ' Both windows are hidden, not closed, so they keep their controls and text and can be
        ' shown again. This happens only after Form3 and Form4 are already shown.
        Form1.Hide()
        Me.Hide()

    End Sub

#End Region

End Class
