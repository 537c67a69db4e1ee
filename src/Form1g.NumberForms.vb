' Fills ListViewG1 with one row for each character from U+2150 through U+2189: vulgar fractions,
' Roman numerals in capital and small forms, and archaic numeral forms. The single method builds
' every row the same way. The character itself is the item text, then its code point as four hex
' digits and its Unicode character name follow as two subitems, giving three column values in that
' order. Rows are appended in ascending code point order. Nothing here clears the list first, so
' whether earlier rows stay depends on the caller.
Option Strict Off
Option Explicit On
Partial Public Class Form1g
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds 58 rows on each call, with no check for rows already present, so a second call shows
    ''' every character twice. On an empty list the count is 0x2189 − 0x2150 + 1 = 57 + 1 = 58. Each
    ''' row is built only from literals, so moving a block changes only where that row sits in the
    ''' list, not its content.
    ''' </summary>
    Public Sub xNumForms()



        ' Each block follows one pattern: create the item with the character as its text, add it
        ' to the list, then attach subitems. Adding the item before its subitems still works
        ' because the collection holds that same item object, so later subitem additions appear in
        ' the row.
        Dim xVulgarOneSeventh As New ListViewItem("⅐")
        ListViewG1.Items.Add(xVulgarOneSeventh)
        ' The code column is the hex code point without a "U+" prefix, uppercase and padded to
        ' four digits. ⅐ is U+2150, so its row reads "2150".
        xVulgarOneSeventh.SubItems.Add("2150")
        ' The third column is the Unicode character name, written in capitals as the standard
        ' spells it.
        xVulgarOneSeventh.SubItems.Add("VULGAR FRACTION ONE SEVENTH")

        Dim xVulgarOneNinth As New ListViewItem("⅑")
        ListViewG1.Items.Add(xVulgarOneNinth)
        xVulgarOneNinth.SubItems.Add("2151")
        xVulgarOneNinth.SubItems.Add("VULGAR FRACTION ONE NINTH")

        Dim xVulgarOneTenth As New ListViewItem("⅒")
        ListViewG1.Items.Add(xVulgarOneTenth)
        xVulgarOneTenth.SubItems.Add("2152")
        xVulgarOneTenth.SubItems.Add("VULGAR FRACTION ONE TENTH")

        Dim xVulgarOneThird As New ListViewItem("⅓")
        ListViewG1.Items.Add(xVulgarOneThird)
        xVulgarOneThird.SubItems.Add("2153")
        xVulgarOneThird.SubItems.Add("VULGAR FRACTION ONE THIRD")

        ' The locals from here through VulgarTwoFifths lack the x prefix the other blocks use.
        ' Each local is used only inside its own block, so the naming difference has no effect on
        ' behavior.
        Dim VulgarTwoThirds As New ListViewItem("⅔")
        ListViewG1.Items.Add(VulgarTwoThirds)
        VulgarTwoThirds.SubItems.Add("2154")
        VulgarTwoThirds.SubItems.Add("VULGAR FRACTION TWO THIRDS")

        Dim VulgarOneFifth As New ListViewItem("⅕")
        ListViewG1.Items.Add(VulgarOneFifth)
        VulgarOneFifth.SubItems.Add("2155")
        VulgarOneFifth.SubItems.Add("VULGAR FRACTION ONE FIFTH")

        Dim VulgarTwoFifths As New ListViewItem("⅖")
        ListViewG1.Items.Add(VulgarTwoFifths)
        VulgarTwoFifths.SubItems.Add("2156")
        VulgarTwoFifths.SubItems.Add("VULGAR FRACTION TWO FIFTHS")

        Dim xVulgarThreeFifths As New ListViewItem("⅗")
        ListViewG1.Items.Add(xVulgarThreeFifths)
        xVulgarThreeFifths.SubItems.Add("2157")
        xVulgarThreeFifths.SubItems.Add("VULGAR FRACTION THREE FIFTHS")

        Dim xVulgarFourFifths As New ListViewItem("⅘")
        ListViewG1.Items.Add(xVulgarFourFifths)
        xVulgarFourFifths.SubItems.Add("2158")
        xVulgarFourFifths.SubItems.Add("VULGAR FRACTION FOUR FIFTHS")

        Dim xVulgarOneSixth As New ListViewItem("⅙")
        ListViewG1.Items.Add(xVulgarOneSixth)
        xVulgarOneSixth.SubItems.Add("2159")
        xVulgarOneSixth.SubItems.Add("VULGAR FRACTION ONE SIXTH")

        ' Codes are hexadecimal text, so "215A" comes after "2159", not "2160". ⅚ at U+215A is
        ' therefore the eleventh row of the fraction run.
        Dim xVulgarFiveSixths As New ListViewItem("⅚")
        ListViewG1.Items.Add(xVulgarFiveSixths)
        xVulgarFiveSixths.SubItems.Add("215A")
        xVulgarFiveSixths.SubItems.Add("VULGAR FRACTION FIVE SIXTHS")

        Dim xVulgarOneEighth As New ListViewItem("⅛")
        ListViewG1.Items.Add(xVulgarOneEighth)
        xVulgarOneEighth.SubItems.Add("215B")
        xVulgarOneEighth.SubItems.Add("VULGAR FRACTION ONE EIGHTH")

        Dim xVulgarThreeEighths As New ListViewItem("⅜")
        ListViewG1.Items.Add(xVulgarThreeEighths)
        xVulgarThreeEighths.SubItems.Add("215C")
        xVulgarThreeEighths.SubItems.Add("VULGAR FRACTION THREE EIGHTHS")

        Dim xVulgarFiveEighths As New ListViewItem("⅝")
        ListViewG1.Items.Add(xVulgarFiveEighths)
        xVulgarFiveEighths.SubItems.Add("215D")
        xVulgarFiveEighths.SubItems.Add("VULGAR FRACTION FIVE EIGHTHS")

        Dim xVulgarSevenEighths As New ListViewItem("⅞")
        ListViewG1.Items.Add(xVulgarSevenEighths)
        xVulgarSevenEighths.SubItems.Add("215E")
        xVulgarSevenEighths.SubItems.Add("VULGAR FRACTION SEVEN EIGHTHS")

        ' ⅟ at U+215F carries only a numerator. It closes the first sixteen-row run, 2150 through
        ' 215F, before the capital Roman numerals start at 2160.
        Dim xFractionNumeratorOne As New ListViewItem("⅟")
        ListViewG1.Items.Add(xFractionNumeratorOne)
        xFractionNumeratorOne.SubItems.Add("215F")
        xFractionNumeratorOne.SubItems.Add("FRACTION NUMERATOR ONE")

        ' Capital Roman numerals fill 2160 through 216F, sixteen rows. The first twelve are the
        ' values one to twelve as single characters, each at 0x2160 + value − 1. For example, Ⅸ
        ' (nine) lands at 0x2160 + 8 = 2168.
        Dim xRomanNumeralOne As New ListViewItem("Ⅰ")
        ListViewG1.Items.Add(xRomanNumeralOne)
        xRomanNumeralOne.SubItems.Add("2160")
        xRomanNumeralOne.SubItems.Add("ROMAN NUMERAL ONE")

        Dim xRomanNumeralTwo As New ListViewItem("Ⅱ")
        ListViewG1.Items.Add(xRomanNumeralTwo)
        xRomanNumeralTwo.SubItems.Add("2161")
        xRomanNumeralTwo.SubItems.Add("ROMAN NUMERAL TWO")

        Dim xRomanNumeralThree As New ListViewItem("Ⅲ")
        ListViewG1.Items.Add(xRomanNumeralThree)
        xRomanNumeralThree.SubItems.Add("2162")
        xRomanNumeralThree.SubItems.Add("ROMAN NUMERAL THREE")

        Dim xRomanNumeralFour As New ListViewItem("Ⅳ")
        ListViewG1.Items.Add(xRomanNumeralFour)
        xRomanNumeralFour.SubItems.Add("2163")
        xRomanNumeralFour.SubItems.Add("ROMAN NUMERAL FOUR")

        Dim xRomanNumeralFive As New ListViewItem("Ⅴ")
        ListViewG1.Items.Add(xRomanNumeralFive)
        xRomanNumeralFive.SubItems.Add("2164")
        xRomanNumeralFive.SubItems.Add("ROMAN NUMERAL FIVE")

        Dim xRomanNumeralSix As New ListViewItem("Ⅵ")
        ListViewG1.Items.Add(xRomanNumeralSix)
        xRomanNumeralSix.SubItems.Add("2165")
        xRomanNumeralSix.SubItems.Add("ROMAN NUMERAL SIX")

        Dim xRomanNumeralSeven As New ListViewItem("Ⅶ")
        ListViewG1.Items.Add(xRomanNumeralSeven)
        xRomanNumeralSeven.SubItems.Add("2166")
        xRomanNumeralSeven.SubItems.Add("ROMAN NUMERAL SEVEN")

        Dim xRomanNumeralEight As New ListViewItem("Ⅷ")
        ListViewG1.Items.Add(xRomanNumeralEight)
        xRomanNumeralEight.SubItems.Add("2167")
        xRomanNumeralEight.SubItems.Add("ROMAN NUMERAL EIGHT")

        Dim xRomanNumeralNine As New ListViewItem("Ⅸ")
        ListViewG1.Items.Add(xRomanNumeralNine)
        xRomanNumeralNine.SubItems.Add("2168")
        xRomanNumeralNine.SubItems.Add("ROMAN NUMERAL NINE")

        Dim xRomanNumeralTen As New ListViewItem("Ⅹ")
        ListViewG1.Items.Add(xRomanNumeralTen)
        xRomanNumeralTen.SubItems.Add("2169")
        xRomanNumeralTen.SubItems.Add("ROMAN NUMERAL TEN")

        ' Eleven and twelve keep the same offset, with the last hex digit running past 9 into
        ' letters. That gives 0x2160 + 10 = 216A for Ⅺ and 0x2160 + 11 = 216B for Ⅻ.
        Dim xRomanNumeralEleven As New ListViewItem("Ⅺ")
        ListViewG1.Items.Add(xRomanNumeralEleven)
        xRomanNumeralEleven.SubItems.Add("216A")
        xRomanNumeralEleven.SubItems.Add("ROMAN NUMERAL ELEVEN")

        Dim xRomanNumeralTwelve As New ListViewItem("Ⅻ")
        ListViewG1.Items.Add(xRomanNumeralTwelve)
        xRomanNumeralTwelve.SubItems.Add("216B")
        xRomanNumeralTwelve.SubItems.Add("ROMAN NUMERAL TWELVE")

        ' After twelve the run jumps to the letter-valued numerals fifty, one hundred, five
        ' hundred and one thousand, at 216C through 216F. From this row on, the value-minus-one
        ' formula no longer holds.
        Dim xRomanNumeralFifty As New ListViewItem("Ⅼ")
        ListViewG1.Items.Add(xRomanNumeralFifty)
        xRomanNumeralFifty.SubItems.Add("216C")
        xRomanNumeralFifty.SubItems.Add("ROMAN NUMERAL FIFTY")

        Dim xRomanNumeralOneHundred As New ListViewItem("Ⅽ")
        ListViewG1.Items.Add(xRomanNumeralOneHundred)
        xRomanNumeralOneHundred.SubItems.Add("216D")
        xRomanNumeralOneHundred.SubItems.Add("ROMAN NUMERAL ONE HUNDRED")

        Dim xRomanNumeralFiveHundred As New ListViewItem("Ⅾ")
        ListViewG1.Items.Add(xRomanNumeralFiveHundred)
        xRomanNumeralFiveHundred.SubItems.Add("216E")
        xRomanNumeralFiveHundred.SubItems.Add("ROMAN NUMERAL FIVE HUNDRED")

        Dim xRomanNumeralOneThousand As New ListViewItem("Ⅿ")
        ListViewG1.Items.Add(xRomanNumeralOneThousand)
        xRomanNumeralOneThousand.SubItems.Add("216F")
        xRomanNumeralOneThousand.SubItems.Add("ROMAN NUMERAL ONE THOUSAND")

        ' Small Roman numerals mirror the capital run, each at its capital counterpart plus 0x10.
        ' Ⅰ at 2160 pairs with ⅰ at 2170, and Ⅿ at 216F pairs with ⅿ at 217F, so the two
        ' sixteen-row runs line up entry for entry.
        Dim xSmallRomanNumeralOne As New ListViewItem("ⅰ")
        ListViewG1.Items.Add(xSmallRomanNumeralOne)
        xSmallRomanNumeralOne.SubItems.Add("2170")
        xSmallRomanNumeralOne.SubItems.Add("SMALL ROMAN NUMERAL ONE")

        Dim xSmallRomanNumeralTwo As New ListViewItem("ⅱ")
        ListViewG1.Items.Add(xSmallRomanNumeralTwo)
        xSmallRomanNumeralTwo.SubItems.Add("2171")
        xSmallRomanNumeralTwo.SubItems.Add("SMALL ROMAN NUMERAL TWO")

        Dim xSmallRomanNumeralThree As New ListViewItem("ⅲ")
        ListViewG1.Items.Add(xSmallRomanNumeralThree)
        xSmallRomanNumeralThree.SubItems.Add("2172")
        xSmallRomanNumeralThree.SubItems.Add("SMALL ROMAN NUMERAL THREE")

        Dim xSmallRomanNumeralFour As New ListViewItem("ⅳ")
        ListViewG1.Items.Add(xSmallRomanNumeralFour)
        xSmallRomanNumeralFour.SubItems.Add("2173")
        xSmallRomanNumeralFour.SubItems.Add("SMALL ROMAN NUMERAL FOUR")

        Dim xSmallRomanNumeralFive As New ListViewItem("ⅴ")
        ListViewG1.Items.Add(xSmallRomanNumeralFive)
        xSmallRomanNumeralFive.SubItems.Add("2174")
        xSmallRomanNumeralFive.SubItems.Add("SMALL ROMAN NUMERAL FIVE")

        Dim xSmallRomanNumeralSix As New ListViewItem("ⅵ")
        ListViewG1.Items.Add(xSmallRomanNumeralSix)
        xSmallRomanNumeralSix.SubItems.Add("2175")
        xSmallRomanNumeralSix.SubItems.Add("SMALL ROMAN NUMERAL SIX")

        Dim xSmallRomanNumeralSeven As New ListViewItem("ⅶ")
        ListViewG1.Items.Add(xSmallRomanNumeralSeven)
        xSmallRomanNumeralSeven.SubItems.Add("2176")
        xSmallRomanNumeralSeven.SubItems.Add("SMALL ROMAN NUMERAL SEVEN")

        Dim xSmallRomanNumeralEight As New ListViewItem("ⅷ")
        ListViewG1.Items.Add(xSmallRomanNumeralEight)
        xSmallRomanNumeralEight.SubItems.Add("2177")
        xSmallRomanNumeralEight.SubItems.Add("SMALL ROMAN NUMERAL EIGHT")

        Dim xSmallRomanNumeralNine As New ListViewItem("ⅸ")
        ListViewG1.Items.Add(xSmallRomanNumeralNine)
        xSmallRomanNumeralNine.SubItems.Add("2178")
        xSmallRomanNumeralNine.SubItems.Add("SMALL ROMAN NUMERAL NINE")

        Dim xSmallRomanNumeralTen As New ListViewItem("ⅹ")
        ListViewG1.Items.Add(xSmallRomanNumeralTen)
        xSmallRomanNumeralTen.SubItems.Add("2179")
        xSmallRomanNumeralTen.SubItems.Add("SMALL ROMAN NUMERAL TEN")

        Dim xSmallRomanNumeralEleven As New ListViewItem("ⅺ")
        ListViewG1.Items.Add(xSmallRomanNumeralEleven)
        xSmallRomanNumeralEleven.SubItems.Add("217A")
        xSmallRomanNumeralEleven.SubItems.Add("SMALL ROMAN NUMERAL ELEVEN")

        ' ⅻ at 217B is 216B + 0x10, matching Ⅻ. The small run then repeats the jump from twelve to
        ' fifty at 217C.
        Dim xSmallRomanNumeralTwelve As New ListViewItem("ⅻ")
        ListViewG1.Items.Add(xSmallRomanNumeralTwelve)
        xSmallRomanNumeralTwelve.SubItems.Add("217B")
        xSmallRomanNumeralTwelve.SubItems.Add("SMALL ROMAN NUMERAL TWELVE")

        Dim xSmallRomanNumeralFifty As New ListViewItem("ⅼ")
        ListViewG1.Items.Add(xSmallRomanNumeralFifty)
        xSmallRomanNumeralFifty.SubItems.Add("217C")
        xSmallRomanNumeralFifty.SubItems.Add("SMALL ROMAN NUMERAL FIFTY")

        Dim xSmallRomanNumeralOneHundred As New ListViewItem("ⅽ")
        ListViewG1.Items.Add(xSmallRomanNumeralOneHundred)
        xSmallRomanNumeralOneHundred.SubItems.Add("217D")
        xSmallRomanNumeralOneHundred.SubItems.Add("SMALL ROMAN NUMERAL ONE HUNDRED")

        Dim xSmallRomanNumeralFiveHundred As New ListViewItem("ⅾ")
        ListViewG1.Items.Add(xSmallRomanNumeralFiveHundred)
        xSmallRomanNumeralFiveHundred.SubItems.Add("217E")
        xSmallRomanNumeralFiveHundred.SubItems.Add("SMALL ROMAN NUMERAL FIVE HUNDRED")

        Dim xSmallRomanNumeralOneThousand As New ListViewItem("ⅿ")
        ListViewG1.Items.Add(xSmallRomanNumeralOneThousand)
        xSmallRomanNumeralOneThousand.SubItems.Add("217F")
        xSmallRomanNumeralOneThousand.SubItems.Add("SMALL ROMAN NUMERAL ONE THOUSAND")

        ' The last run, 2180 through 2189, holds ten rows with no small counterparts, including
        ' large values such as five thousand and ten thousand. A suffix like "C D" is part of the
        ' name text in the third column, not a separate column.
        Dim xRomanNumeralOneThousandCD As New ListViewItem("ↀ")
        ListViewG1.Items.Add(xRomanNumeralOneThousandCD)
        xRomanNumeralOneThousandCD.SubItems.Add("2180")
        xRomanNumeralOneThousandCD.SubItems.Add("ROMAN NUMERAL ONE THOUSAND C D")

        Dim xRomanNumeralFiveThousand As New ListViewItem("ↁ")
        ListViewG1.Items.Add(xRomanNumeralFiveThousand)
        xRomanNumeralFiveThousand.SubItems.Add("2181")
        xRomanNumeralFiveThousand.SubItems.Add("ROMAN NUMERAL FIVE THOUSAND")

        Dim xRomanNumeralTenThousand As New ListViewItem("ↂ")
        ListViewG1.Items.Add(xRomanNumeralTenThousand)
        xRomanNumeralTenThousand.SubItems.Add("2182")
        xRomanNumeralTenThousand.SubItems.Add("ROMAN NUMERAL TEN THOUSAND")

        ' The reversed one hundred at 2183 and its small partner ↄ at 2184 are one apart, not 0x10
        ' apart. The capital-plus-0x10 rule from the small numeral run does not apply to this
        ' pair. The small one also carries a Latin letter name rather than a numeral name.
        Dim xRomanNumeralReversedOneHundred As New ListViewItem("Ↄ")
        ListViewG1.Items.Add(xRomanNumeralReversedOneHundred)
        xRomanNumeralReversedOneHundred.SubItems.Add("2183")
        xRomanNumeralReversedOneHundred.SubItems.Add("ROMAN NUMERAL REVERSED ONE HUNDRED")

        Dim xLatinSmallLetterReversedC As New ListViewItem("ↄ")
        ListViewG1.Items.Add(xLatinSmallLetterReversedC)
        xLatinSmallLetterReversedC.SubItems.Add("2184")
        xLatinSmallLetterReversedC.SubItems.Add("LATIN SMALL LETTER REVERSED C")

        ' The late form of six and the early form of fifty are separate characters with their own
        ' code points, 2185 and 2186. They are distinct from Ⅵ at 2165 and Ⅼ at 216C.
        Dim xRomanNumeralSixLateForm As New ListViewItem("ↅ")
        ListViewG1.Items.Add(xRomanNumeralSixLateForm)
        xRomanNumeralSixLateForm.SubItems.Add("2185")
        xRomanNumeralSixLateForm.SubItems.Add("ROMAN NUMERAL SIX LATE FORM")

        Dim xRomanNumeralFiftyEarlyForm As New ListViewItem("ↆ")
        ListViewG1.Items.Add(xRomanNumeralFiftyEarlyForm)
        xRomanNumeralFiftyEarlyForm.SubItems.Add("2186")
        xRomanNumeralFiftyEarlyForm.SubItems.Add("ROMAN NUMERAL FIFTY EARLY FORM")

        Dim xRomanNumeralFiftyThousand As New ListViewItem("ↇ")
        ListViewG1.Items.Add(xRomanNumeralFiftyThousand)
        xRomanNumeralFiftyThousand.SubItems.Add("2187")
        xRomanNumeralFiftyThousand.SubItems.Add("ROMAN NUMERAL FIFTY THOUSAND")

        Dim xRomanNumeralOneHundredThousand As New ListViewItem("ↈ")
        ListViewG1.Items.Add(xRomanNumeralOneHundredThousand)
        xRomanNumeralOneHundredThousand.SubItems.Add("2188")
        xRomanNumeralOneHundredThousand.SubItems.Add("ROMAN NUMERAL ONE HUNDRED THOUSAND")

        ' ↉ at 2189 is the final row and the only fraction outside the first run. Rows follow code
        ' point order rather than being grouped by kind, so it appears after all the Roman
        ' numerals.
        Dim xVulgarZeroThirds As New ListViewItem("↉")
        ListViewG1.Items.Add(xVulgarZeroThirds)
        xVulgarZeroThirds.SubItems.Add("2189")
        ' When the method returns, the 58 new rows sit behind whatever rows the list held before
        ' the call. Nothing here selects, sorts or resizes columns.
        xVulgarZeroThirds.SubItems.Add("VULGAR FRACTION ZERO THIRDS")
    End Sub

End Class
