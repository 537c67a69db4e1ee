' Fills the ListViewG1 control with a fixed reference table of symbol characters, one row per
' character, covering the contiguous range from hex 2600 to 269C (157 rows). Each row is built the
' same way: the glyph becomes the item text, and the four-digit hex code and the uppercase
' character name are appended as the second and third columns. The method takes no input and reads
' no state, and every row is a literal. It never clears the list, so its output lands after
' whatever rows ListViewG1 already holds when it is called.
Option Strict Off
Option Explicit On

Partial Public Class Form1g
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends all rows in ascending code order, and each row is complete before the next starts.
    ''' No BeginUpdate, Clear or sort call appears here, so the list gains 157 items at its current
    ''' end in the order written. A second call adds a second copy of every row, because nothing
    ''' checks for an existing entry.
    ''' </summary>
    Public Sub xMisSymbols1()

        ' One variable is reused for every row. Reassigning it does not discard the earlier row,
        ' because the ListView's Items collection keeps its own reference to each item once Add
        ' has returned it.
        Dim xItem As ListViewItem

        ' Items.Add with a string creates the row and sets its Text, which is also sub-item 0. The
        ' glyph is therefore the first column and what a search by item text would match. Each
        ' glyph here is a single UTF-16 character, so the string has length 1.
        xItem = ListViewG1.Items.Add("☀")
        ' The code column is plain text, not a number. It is always four uppercase hex digits, so
        ' an ordinal text comparison orders rows the same way as their numeric values: "2609"
        ' sorts before "260A" because the character '9' (0x39) precedes 'A' (0x41). After this
        ' call SubItems holds two entries, and the code sits at index 1.
        xItem.SubItems.Add("2600")
        ' The name must be added after the code so it lands at SubItems index 2. Swapping these
        ' two calls would swap the second and third columns for this row only, leaving it
        ' misaligned with every other row.
        xItem.SubItems.Add("BLACK SUN WITH RAYS")

        xItem = ListViewG1.Items.Add("☁")
        xItem.SubItems.Add("2601")
        xItem.SubItems.Add("CLOUD")

        xItem = ListViewG1.Items.Add("☂")
        xItem.SubItems.Add("2602")
        xItem.SubItems.Add("UMBRELLA")

        xItem = ListViewG1.Items.Add("☃")
        xItem.SubItems.Add("2603")
        xItem.SubItems.Add("SNOWMAN")

        xItem = ListViewG1.Items.Add("☄")
        xItem.SubItems.Add("2604")
        xItem.SubItems.Add("COMET")

        xItem = ListViewG1.Items.Add("★")
        xItem.SubItems.Add("2605")
        xItem.SubItems.Add("BLACK STAR")

        xItem = ListViewG1.Items.Add("☆")
        xItem.SubItems.Add("2606")
        xItem.SubItems.Add("WHITE STAR")

        xItem = ListViewG1.Items.Add("☇")
        xItem.SubItems.Add("2607")
        xItem.SubItems.Add("LIGHTNING")

        xItem = ListViewG1.Items.Add("☈")
        xItem.SubItems.Add("2608")
        xItem.SubItems.Add("THUNDERSTORM")

        xItem = ListViewG1.Items.Add("☉")
        xItem.SubItems.Add("2609")
        xItem.SubItems.Add("SUN")

        xItem = ListViewG1.Items.Add("☊")
        xItem.SubItems.Add("260A")
        xItem.SubItems.Add("ASCENDING NODE")

        xItem = ListViewG1.Items.Add("☋")
        xItem.SubItems.Add("260B")
        xItem.SubItems.Add("DESCENDING NODE")

        xItem = ListViewG1.Items.Add("☌")
        xItem.SubItems.Add("260C")
        xItem.SubItems.Add("CONJUNCTION")

        xItem = ListViewG1.Items.Add("☍")
        xItem.SubItems.Add("260D")
        xItem.SubItems.Add("OPPOSITION")

        xItem = ListViewG1.Items.Add("☎")
        xItem.SubItems.Add("260E")
        xItem.SubItems.Add("BLACK TELEPHONE")

        xItem = ListViewG1.Items.Add("☏")
        xItem.SubItems.Add("260F")
        xItem.SubItems.Add("WHITE TELEPHONE")

        ' The three ballot-box rows 2610 to 2612 differ only in the mark inside the box. Their
        ' names are kept as distinct strings so the rows can be told apart by name as well as by
        ' glyph.
        xItem = ListViewG1.Items.Add("☐")
        xItem.SubItems.Add("2610")
        xItem.SubItems.Add("BALLOT BOX")

        xItem = ListViewG1.Items.Add("☑")
        xItem.SubItems.Add("2611")
        xItem.SubItems.Add("BALLOT BOX WITH CHECK")

        xItem = ListViewG1.Items.Add("☒")
        xItem.SubItems.Add("2612")
        xItem.SubItems.Add("BALLOT BOX WITH X")

        xItem = ListViewG1.Items.Add("☓")
        xItem.SubItems.Add("2613")
        xItem.SubItems.Add("SALTIRE")

        xItem = ListViewG1.Items.Add("☔")
        xItem.SubItems.Add("2614")
        xItem.SubItems.Add("UMBRELLA WITH RAIN DROPS")

        xItem = ListViewG1.Items.Add("☕")
        xItem.SubItems.Add("2615")
        xItem.SubItems.Add("HOT BEVERAGE")

        xItem = ListViewG1.Items.Add("☖")
        xItem.SubItems.Add("2616")
        xItem.SubItems.Add("WHITE SHOGI PIECE")

        xItem = ListViewG1.Items.Add("☗")
        xItem.SubItems.Add("2617")
        xItem.SubItems.Add("BLACK SHOGI PIECE")

        xItem = ListViewG1.Items.Add("☘")
        xItem.SubItems.Add("2618")
        xItem.SubItems.Add("SHAMROCK")

        xItem = ListViewG1.Items.Add("☙")
        xItem.SubItems.Add("2619")
        xItem.SubItems.Add("REVERSED ROTATED FLORAL HEART BULLET")

        xItem = ListViewG1.Items.Add("☚")
        xItem.SubItems.Add("261A")
        xItem.SubItems.Add("BLACK LEFT POINTING INDEX")

        xItem = ListViewG1.Items.Add("☛")
        xItem.SubItems.Add("261B")
        xItem.SubItems.Add("BLACK RIGHT POINTING INDEX")

        xItem = ListViewG1.Items.Add("☜")
        xItem.SubItems.Add("261C")
        xItem.SubItems.Add("WHITE LEFT POINTING INDEX")

        xItem = ListViewG1.Items.Add("☝")
        xItem.SubItems.Add("261D")
        xItem.SubItems.Add("WHITE UP POINTING INDEX")

        xItem = ListViewG1.Items.Add("☞")
        xItem.SubItems.Add("261E")
        xItem.SubItems.Add("WHITE RIGHT POINTING INDEX")

        xItem = ListViewG1.Items.Add("☟")
        xItem.SubItems.Add("261F")
        xItem.SubItems.Add("WHITE DOWN POINTING INDEX")

        ' The list continues with no gap from 261F to 2620. An inserted or removed row here would
        ' break the one-row-per-code sequence that runs from 2600 up to the last entry.
        xItem = ListViewG1.Items.Add("☠")
        xItem.SubItems.Add("2620")
        xItem.SubItems.Add("SKULL AND CROSSBONES")

        xItem = ListViewG1.Items.Add("☡")
        xItem.SubItems.Add("2621")
        xItem.SubItems.Add("CAUTION SIGN")

        xItem = ListViewG1.Items.Add("☢")
        xItem.SubItems.Add("2622")
        xItem.SubItems.Add("RADIOACTIVE SIGN")

        xItem = ListViewG1.Items.Add("☣")
        xItem.SubItems.Add("2623")
        xItem.SubItems.Add("BIOHAZARD SIGN")

        xItem = ListViewG1.Items.Add("☤")
        xItem.SubItems.Add("2624")
        xItem.SubItems.Add("CADUCEUS")

        xItem = ListViewG1.Items.Add("☥")
        xItem.SubItems.Add("2625")
        xItem.SubItems.Add("ANKH")

        xItem = ListViewG1.Items.Add("☦")
        xItem.SubItems.Add("2626")
        xItem.SubItems.Add("ORTHODOX CROSS")

        xItem = ListViewG1.Items.Add("☧")
        xItem.SubItems.Add("2627")
        xItem.SubItems.Add("CHI RHO")

        xItem = ListViewG1.Items.Add("☨")
        xItem.SubItems.Add("2628")
        xItem.SubItems.Add("CROSS OF LORRAINE")

        xItem = ListViewG1.Items.Add("☩")
        xItem.SubItems.Add("2629")
        xItem.SubItems.Add("CROSS OF JERUSALEM")

        xItem = ListViewG1.Items.Add("☪")
        xItem.SubItems.Add("262A")
        xItem.SubItems.Add("STAR AND CRESCENT")

        xItem = ListViewG1.Items.Add("☫")
        xItem.SubItems.Add("262B")
        xItem.SubItems.Add("FARSI SYMBOL")

        xItem = ListViewG1.Items.Add("☬")
        xItem.SubItems.Add("262C")
        xItem.SubItems.Add("ADI SHAKTI")

        xItem = ListViewG1.Items.Add("☭")
        xItem.SubItems.Add("262D")
        xItem.SubItems.Add("HAMMER AND SICKLE")

        xItem = ListViewG1.Items.Add("☮")
        xItem.SubItems.Add("262E")
        xItem.SubItems.Add("PEACE SYMBOL")

        xItem = ListViewG1.Items.Add("☯")
        xItem.SubItems.Add("262F")
        xItem.SubItems.Add("YIN YANG")

        ' The eight trigram rows 2630 to 2637 form one consecutive run. Their names share the
        ' prefix "TRIGRAM FOR ", so a prefix match on the third column selects exactly these
        ' eight.
        xItem = ListViewG1.Items.Add("☰")
        xItem.SubItems.Add("2630")
        xItem.SubItems.Add("TRIGRAM FOR HEAVEN")

        xItem = ListViewG1.Items.Add("☱")
        xItem.SubItems.Add("2631")
        xItem.SubItems.Add("TRIGRAM FOR LAKE")

        xItem = ListViewG1.Items.Add("☲")
        xItem.SubItems.Add("2632")
        xItem.SubItems.Add("TRIGRAM FOR FIRE")

        xItem = ListViewG1.Items.Add("☳")
        xItem.SubItems.Add("2633")
        xItem.SubItems.Add("TRIGRAM FOR THUNDER")

        xItem = ListViewG1.Items.Add("☴")
        xItem.SubItems.Add("2634")
        xItem.SubItems.Add("TRIGRAM FOR WIND")

        xItem = ListViewG1.Items.Add("☵")
        xItem.SubItems.Add("2635")
        xItem.SubItems.Add("TRIGRAM FOR WATER")

        xItem = ListViewG1.Items.Add("☶")
        xItem.SubItems.Add("2636")
        xItem.SubItems.Add("TRIGRAM FOR MOUNTAIN")

        xItem = ListViewG1.Items.Add("☷")
        xItem.SubItems.Add("2637")
        xItem.SubItems.Add("TRIGRAM FOR EARTH")

        xItem = ListViewG1.Items.Add("☸")
        xItem.SubItems.Add("2638")
        xItem.SubItems.Add("WHEEL OF DHARMA")

        xItem = ListViewG1.Items.Add("☹")
        xItem.SubItems.Add("2639")
        xItem.SubItems.Add("WHITE FROWNING FACE")

        xItem = ListViewG1.Items.Add("☺")
        xItem.SubItems.Add("263A")
        xItem.SubItems.Add("WHITE SMILING FACE")

        xItem = ListViewG1.Items.Add("☻")
        xItem.SubItems.Add("263B")
        xItem.SubItems.Add("BLACK SMILING FACE")

        xItem = ListViewG1.Items.Add("☼")
        xItem.SubItems.Add("263C")
        xItem.SubItems.Add("WHITE SUN WITH RAYS")

        xItem = ListViewG1.Items.Add("☽")
        xItem.SubItems.Add("263D")
        xItem.SubItems.Add("FIRST QUARTER MOON")

        xItem = ListViewG1.Items.Add("☾")
        xItem.SubItems.Add("263E")
        xItem.SubItems.Add("LAST QUARTER MOON")

        xItem = ListViewG1.Items.Add("☿")
        xItem.SubItems.Add("263F")
        xItem.SubItems.Add("MERCURY")

        ' From here the glyphs change from the ☀..☿ block to ♀ onward, but the pattern does not
        ' change. The hex text still advances by one per row, with 263F followed by 2640.
        xItem = ListViewG1.Items.Add("♀")
        xItem.SubItems.Add("2640")
        xItem.SubItems.Add("FEMALE SIGN")

        xItem = ListViewG1.Items.Add("♁")
        xItem.SubItems.Add("2641")
        xItem.SubItems.Add("EARTH")

        xItem = ListViewG1.Items.Add("♂")
        xItem.SubItems.Add("2642")
        xItem.SubItems.Add("MALE SIGN")

        xItem = ListViewG1.Items.Add("♃")
        xItem.SubItems.Add("2643")
        xItem.SubItems.Add("JUPITER")

        xItem = ListViewG1.Items.Add("♄")
        xItem.SubItems.Add("2644")
        xItem.SubItems.Add("SATURN")

        xItem = ListViewG1.Items.Add("♅")
        xItem.SubItems.Add("2645")
        xItem.SubItems.Add("URANUS")

        xItem = ListViewG1.Items.Add("♆")
        xItem.SubItems.Add("2646")
        xItem.SubItems.Add("NEPTUNE")

        xItem = ListViewG1.Items.Add("♇")
        xItem.SubItems.Add("2647")
        xItem.SubItems.Add("PLUTO")

        ' The twelve zodiac rows run from 2648 to 2653. Their hex codes cross from 264F to 2650
        ' partway through, which shows how the last digit rolls from F back to 0 as the third
        ' digit increases.
        xItem = ListViewG1.Items.Add("♈")
        xItem.SubItems.Add("2648")
        xItem.SubItems.Add("ARIES")

        xItem = ListViewG1.Items.Add("♉")
        xItem.SubItems.Add("2649")
        xItem.SubItems.Add("TAURUS")

        xItem = ListViewG1.Items.Add("♊")
        xItem.SubItems.Add("264A")
        xItem.SubItems.Add("GEMINI")

        xItem = ListViewG1.Items.Add("♋")
        xItem.SubItems.Add("264B")
        xItem.SubItems.Add("CANCER")

        xItem = ListViewG1.Items.Add("♌")
        xItem.SubItems.Add("264C")
        xItem.SubItems.Add("LEO")

        xItem = ListViewG1.Items.Add("♍")
        xItem.SubItems.Add("264D")
        xItem.SubItems.Add("VIRGO")

        xItem = ListViewG1.Items.Add("♎")
        xItem.SubItems.Add("264E")
        xItem.SubItems.Add("LIBRA")

        xItem = ListViewG1.Items.Add("♏")
        xItem.SubItems.Add("264F")
        xItem.SubItems.Add("SCORPIUS")

        xItem = ListViewG1.Items.Add("♐")
        xItem.SubItems.Add("2650")
        xItem.SubItems.Add("SAGITTARIUS")

        xItem = ListViewG1.Items.Add("♑")
        xItem.SubItems.Add("2651")
        xItem.SubItems.Add("CAPRICORN")

        xItem = ListViewG1.Items.Add("♒")
        xItem.SubItems.Add("2652")
        xItem.SubItems.Add("AQUARIUS")

        xItem = ListViewG1.Items.Add("♓")
        xItem.SubItems.Add("2653")
        xItem.SubItems.Add("PISCES")

        ' The chess rows come as two sets of six in the same piece order, white 2654 to 2659 and
        ' then black 265A to 265F. The black code for a piece is therefore the white code plus 6;
        ' for example, the white king at 2654 plus 6 gives the black king at 265A.
        xItem = ListViewG1.Items.Add("♔")
        xItem.SubItems.Add("2654")
        xItem.SubItems.Add("WHITE CHESS KING")

        xItem = ListViewG1.Items.Add("♕")
        xItem.SubItems.Add("2655")
        xItem.SubItems.Add("WHITE CHESS QUEEN")

        xItem = ListViewG1.Items.Add("♖")
        xItem.SubItems.Add("2656")
        xItem.SubItems.Add("WHITE CHESS ROOK")

        xItem = ListViewG1.Items.Add("♗")
        xItem.SubItems.Add("2657")
        xItem.SubItems.Add("WHITE CHESS BISHOP")

        xItem = ListViewG1.Items.Add("♘")
        xItem.SubItems.Add("2658")
        xItem.SubItems.Add("WHITE CHESS KNIGHT")

        xItem = ListViewG1.Items.Add("♙")
        xItem.SubItems.Add("2659")
        xItem.SubItems.Add("WHITE CHESS PAWN")

        xItem = ListViewG1.Items.Add("♚")
        xItem.SubItems.Add("265A")
        xItem.SubItems.Add("BLACK CHESS KING")

        xItem = ListViewG1.Items.Add("♛")
        xItem.SubItems.Add("265B")
        xItem.SubItems.Add("BLACK CHESS QUEEN")

        xItem = ListViewG1.Items.Add("♜")
        xItem.SubItems.Add("265C")
        xItem.SubItems.Add("BLACK CHESS ROOK")

        xItem = ListViewG1.Items.Add("♝")
        xItem.SubItems.Add("265D")
        xItem.SubItems.Add("BLACK CHESS BISHOP")

        xItem = ListViewG1.Items.Add("♞")
        xItem.SubItems.Add("265E")
        xItem.SubItems.Add("BLACK CHESS KNIGHT")

        xItem = ListViewG1.Items.Add("♟")
        xItem.SubItems.Add("265F")
        xItem.SubItems.Add("BLACK CHESS PAWN")

        ' The card-suit rows 2660 to 2667 do not group by colour. Their names alternate between
        ' BLACK and WHITE forms in the order spade, heart, diamond, club, then spade, heart,
        ' diamond, club again, so each suit appears twice, four codes apart: for example, the
        ' black spade is at 2660 and the white spade at 2664.
        xItem = ListViewG1.Items.Add("♠")
        xItem.SubItems.Add("2660")
        xItem.SubItems.Add("BLACK SPADE SUIT")

        xItem = ListViewG1.Items.Add("♡")
        xItem.SubItems.Add("2661")
        xItem.SubItems.Add("WHITE HEART SUIT")

        xItem = ListViewG1.Items.Add("♢")
        xItem.SubItems.Add("2662")
        xItem.SubItems.Add("WHITE DIAMOND SUIT")

        xItem = ListViewG1.Items.Add("♣")
        xItem.SubItems.Add("2663")
        xItem.SubItems.Add("BLACK CLUB SUIT")

        xItem = ListViewG1.Items.Add("♤")
        xItem.SubItems.Add("2664")
        xItem.SubItems.Add("WHITE SPADE SUIT")

        xItem = ListViewG1.Items.Add("♥")
        xItem.SubItems.Add("2665")
        xItem.SubItems.Add("BLACK HEART SUIT")

        xItem = ListViewG1.Items.Add("♦")
        xItem.SubItems.Add("2666")
        xItem.SubItems.Add("BLACK DIAMOND SUIT")

        xItem = ListViewG1.Items.Add("♧")
        xItem.SubItems.Add("2667")
        xItem.SubItems.Add("WHITE CLUB SUIT")

        xItem = ListViewG1.Items.Add("♨")
        xItem.SubItems.Add("2668")
        xItem.SubItems.Add("HOT SPRINGS")

        ' The music rows 2669 to 266F are followed without a break by the Syriac crosses at 2670.
        ' Any row added between them would have to carry a code that does not collide with its
        ' neighbours.
        xItem = ListViewG1.Items.Add("♩")
        xItem.SubItems.Add("2669")
        xItem.SubItems.Add("QUARTER NOTE")

        xItem = ListViewG1.Items.Add("♪")
        xItem.SubItems.Add("266A")
        xItem.SubItems.Add("EIGHTH NOTE")

        xItem = ListViewG1.Items.Add("♫")
        xItem.SubItems.Add("266B")
        xItem.SubItems.Add("BEAMED EIGHTH NOTES")

        xItem = ListViewG1.Items.Add("♬")
        xItem.SubItems.Add("266C")
        xItem.SubItems.Add("BEAMED SIXTEENTH NOTES")

        xItem = ListViewG1.Items.Add("♭")
        xItem.SubItems.Add("266D")
        xItem.SubItems.Add("MUSIC FLAT SIGN")

        xItem = ListViewG1.Items.Add("♮")
        xItem.SubItems.Add("266E")
        xItem.SubItems.Add("MUSIC NATURAL SIGN")

        xItem = ListViewG1.Items.Add("♯")
        xItem.SubItems.Add("266F")
        xItem.SubItems.Add("MUSIC SHARP SIGN")

        xItem = ListViewG1.Items.Add("♰")
        xItem.SubItems.Add("2670")
        xItem.SubItems.Add("WEST SYRIAC CROSS")

        xItem = ListViewG1.Items.Add("♱")
        xItem.SubItems.Add("2671")
        xItem.SubItems.Add("EAST SYRIAC CROSS")

        ' The recycling rows run from 2672 to 267D. The plastic types 1 to 7 sit at 2673 to 2679,
        ' so each type number equals the last hex digit minus 2; for example, type 4 is at 2676
        ' and 6 minus 2 gives 4.
        xItem = ListViewG1.Items.Add("♲")
        xItem.SubItems.Add("2672")
        xItem.SubItems.Add("UNIVERSAL RECYCLING SYMBOL")

        xItem = ListViewG1.Items.Add("♳")
        xItem.SubItems.Add("2673")
        xItem.SubItems.Add("RECYCLING SYMBOL FOR TYPE-1 PLASTICS")

        xItem = ListViewG1.Items.Add("♴")
        xItem.SubItems.Add("2674")
        xItem.SubItems.Add("RECYCLING SYMBOL FOR TYPE-2 PLASTICS")

        xItem = ListViewG1.Items.Add("♵")
        xItem.SubItems.Add("2675")
        xItem.SubItems.Add("RECYCLING SYMBOL FOR TYPE-3 PLASTICS")

        xItem = ListViewG1.Items.Add("♶")
        xItem.SubItems.Add("2676")
        xItem.SubItems.Add("RECYCLING SYMBOL FOR TYPE-4 PLASTICS")

        xItem = ListViewG1.Items.Add("♷")
        xItem.SubItems.Add("2677")
        xItem.SubItems.Add("RECYCLING SYMBOL FOR TYPE-5 PLASTICS")

        xItem = ListViewG1.Items.Add("♸")
        xItem.SubItems.Add("2678")
        xItem.SubItems.Add("RECYCLING SYMBOL FOR TYPE-6 PLASTICS")

        xItem = ListViewG1.Items.Add("♹")
        xItem.SubItems.Add("2679")
        xItem.SubItems.Add("RECYCLING SYMBOL FOR TYPE-7 PLASTICS")

        xItem = ListViewG1.Items.Add("♺")
        xItem.SubItems.Add("267A")
        xItem.SubItems.Add("RECYCLING SYMBOL FOR GENERIC MATERIALS")

        xItem = ListViewG1.Items.Add("♻")
        xItem.SubItems.Add("267B")
        xItem.SubItems.Add("BLACK UNIVERSAL RECYCLING SYMBOL")

        xItem = ListViewG1.Items.Add("♼")
        xItem.SubItems.Add("267C")
        xItem.SubItems.Add("RECYCLED PAPER SYMBOL")

        xItem = ListViewG1.Items.Add("♽")
        xItem.SubItems.Add("267D")
        xItem.SubItems.Add("PARTIALLY-RECYCLED PAPER SYMBOL")

        xItem = ListViewG1.Items.Add("♾")
        xItem.SubItems.Add("267E")
        xItem.SubItems.Add("PERMANENT PAPER SIGN")

        xItem = ListViewG1.Items.Add("♿")
        xItem.SubItems.Add("267F")
        xItem.SubItems.Add("WHEELCHAIR SYMBOL")

        ' The die faces follow the same offset rule: face n is at 267F plus n. Face 1 is therefore
        ' at 2680 and face 6 at 2685, and the face number appears only in the name column, as "DIE
        ' FACE-n".
        xItem = ListViewG1.Items.Add("⚀")
        xItem.SubItems.Add("2680")
        xItem.SubItems.Add("DIE FACE-1")

        xItem = ListViewG1.Items.Add("⚁")
        xItem.SubItems.Add("2681")
        xItem.SubItems.Add("DIE FACE-2")

        xItem = ListViewG1.Items.Add("⚂")
        xItem.SubItems.Add("2682")
        xItem.SubItems.Add("DIE FACE-3")

        xItem = ListViewG1.Items.Add("⚃")
        xItem.SubItems.Add("2683")
        xItem.SubItems.Add("DIE FACE-4")

        xItem = ListViewG1.Items.Add("⚄")
        xItem.SubItems.Add("2684")
        xItem.SubItems.Add("DIE FACE-5")

        xItem = ListViewG1.Items.Add("⚅")
        xItem.SubItems.Add("2685")
        xItem.SubItems.Add("DIE FACE-6")

        xItem = ListViewG1.Items.Add("⚆")
        xItem.SubItems.Add("2686")
        xItem.SubItems.Add("WHITE CIRCLE WITH DOT RIGHT")

        xItem = ListViewG1.Items.Add("⚇")
        xItem.SubItems.Add("2687")
        xItem.SubItems.Add("WHITE CIRCLE WITH TWO DOTS")

        xItem = ListViewG1.Items.Add("⚈")
        xItem.SubItems.Add("2688")
        xItem.SubItems.Add("BLACK CIRCLE WITH WHITE DOT RIGHT")

        xItem = ListViewG1.Items.Add("⚉")
        xItem.SubItems.Add("2689")
        xItem.SubItems.Add("BLACK CIRCLE WITH TWO WHITE DOTS")

        ' The two monogram rows and the four digram rows, 268A to 268F, are told apart only by
        ' their names. Matching on "YANG" or "YIN" in the third column picks out entries from both
        ' groups, as well as the earlier YIN YANG row at 262F.
        xItem = ListViewG1.Items.Add("⚊")
        xItem.SubItems.Add("268A")
        xItem.SubItems.Add("MONOGRAM FOR YANG")

        xItem = ListViewG1.Items.Add("⚋")
        xItem.SubItems.Add("268B")
        xItem.SubItems.Add("MONOGRAM FOR YIN")

        xItem = ListViewG1.Items.Add("⚌")
        xItem.SubItems.Add("268C")
        xItem.SubItems.Add("DIGRAM FOR GREATER YANG")

        xItem = ListViewG1.Items.Add("⚍")
        xItem.SubItems.Add("268D")
        xItem.SubItems.Add("DIGRAM FOR LESSER YIN")

        xItem = ListViewG1.Items.Add("⚎")
        xItem.SubItems.Add("268E")
        xItem.SubItems.Add("DIGRAM FOR LESSER YANG")

        xItem = ListViewG1.Items.Add("⚏")
        xItem.SubItems.Add("268F")
        xItem.SubItems.Add("DIGRAM FOR GREATER YIN")

        ' The flag rows 2690 and 2691 begin the last run of rows. This run is shorter than the
        ' others, stopping at 269C instead of reaching 269F.
        xItem = ListViewG1.Items.Add("⚐")
        xItem.SubItems.Add("2690")
        xItem.SubItems.Add("WHITE FLAG")

        xItem = ListViewG1.Items.Add("⚑")
        xItem.SubItems.Add("2691")
        xItem.SubItems.Add("BLACK FLAG")

        xItem = ListViewG1.Items.Add("⚒")
        xItem.SubItems.Add("2692")
        xItem.SubItems.Add("HAMMER AND PICK")

        xItem = ListViewG1.Items.Add("⚓")
        xItem.SubItems.Add("2693")
        xItem.SubItems.Add("ANCHOR")

        xItem = ListViewG1.Items.Add("⚔")
        xItem.SubItems.Add("2694")
        xItem.SubItems.Add("CROSSED SWORDS")

        xItem = ListViewG1.Items.Add("⚕")
        xItem.SubItems.Add("2695")
        xItem.SubItems.Add("STAFF OF AESCULAPIUS")

        xItem = ListViewG1.Items.Add("⚖")
        xItem.SubItems.Add("2696")
        xItem.SubItems.Add("SCALES")

        xItem = ListViewG1.Items.Add("⚗")
        xItem.SubItems.Add("2697")
        xItem.SubItems.Add("ALEMBIC")

        xItem = ListViewG1.Items.Add("⚘")
        xItem.SubItems.Add("2698")
        xItem.SubItems.Add("FLOWER")

        ' The hex codes continue to match the glyph's own character value, so the gear at 2699 is
        ' the same character as ChrW(&H2699). A new row added anywhere should keep that agreement
        ' between its first and second columns.
        xItem = ListViewG1.Items.Add("⚙")
        xItem.SubItems.Add("2699")
        xItem.SubItems.Add("GEAR")

        xItem = ListViewG1.Items.Add("⚚")
        xItem.SubItems.Add("269A")
        xItem.SubItems.Add("STAFF OF HERMES")

        xItem = ListViewG1.Items.Add("⚛")
        xItem.SubItems.Add("269B")
        xItem.SubItems.Add("ATOM SYMBOL")

        ' This is the final row, at 269C, and with it the list holds 157 rows from 2600 through
        ' 269C with no gaps. Extending the table means adding rows after this one with the same
        ' three calls in the same order: glyph, then the four-digit uppercase hex code, then the
        ' uppercase name.
        xItem = ListViewG1.Items.Add("⚜")
        xItem.SubItems.Add("269C")
        xItem.SubItems.Add("FLEUR-DE-LIS")

    End Sub

End Class
