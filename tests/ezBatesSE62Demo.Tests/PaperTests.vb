''' <summary>
''' Checks single-page printing. Each test sets the beginning and ending fields with Paper, sets
''' options on the form's thread through [On], prints inside Printed, and then checks the words read
''' back and the fields afterwards. The counting direction comes from comparing beginning with
''' ending. After a run, the fields hold the next value to print, which is how one press leads into
''' the next. Numbers turn round at 1 and 999999, and letters at the ends of the alphabet.
''' </summary>
Public Class PaperTests
    Inherits App

    <Fact>
    Public Sub PrintNextStampsANumberWithLeadingZerosThenALetter()
        Paper("7")
        [On](Sub()
                 ' With leading zeros on and four digits, 7 is padded to 0007, and the left edge
                 ' puts the stamp within the first 5 points.
                 Main.CheckBoxLeadingZeros.Checked = True
                 Main.ComboBoxNumberFieldDigits.Text = "4"
                 Main.RadioButtonLeftEdgeOdd.Checked = True
             End Sub)
        Dim Page = Printed(AddressOf PrintNext).Single()
        Assert.Equal("Demo 0007", Line(Page))
        Assert.InRange(Page.First().X, 0, 5)
        Assert.Equal("8", Text(Main.MaskedTextBoxBeginningPageNumber))

        ' A letter ignores the leading-zero setting and prints as is, then moves on to the next
        ' letter.
        Paper("c")
        Assert.Equal("Demo c", Line(Printed(AddressOf PrintNext).Single()))
        Assert.Equal("d", Text(Main.MaskedTextBoxBeginningPageNumber))
    End Sub

    <Fact>
    Public Sub PrintNextOnLegalPaperKeepsTheStampsDistanceFromTheBottom()
        Paper()
        ' "0800" in the masked box means 8.00 inches. Legal paper is 3 inches taller than letter,
        ' 300 hundredths, and with one unit per point the same distance from the bottom sits 300
        ' points lower on the page.
        SetText(Main.MaskedTextBoxInchesFromBottom, "0800")
        Dim Letter = Printed(AddressOf PrintNext).Single().First().Y
        Paper()
        SetText(Main.MaskedTextBoxInchesFromBottom, "0800")
        [On](Sub() Main.RadioButtonPaperSize2.Checked = True)
        Dim Legal = Printed(AddressOf PrintNext).Single().First().Y
        Assert.Equal(300, Legal - Letter, 0)
    End Sub

    <Fact>
    Public Sub PrintAllStampsOnePagePerNumberOnTheSideForItsParity()
        Paper("3", "5")
        [On](Sub()
                 ' Odd pages go to the left edge and even pages to the centre, so page 4 lies well
                 ' to the right of page 3, while pages 3 and 5 share an X.
                 Main.RadioButtonLeftEdgeOdd.Checked = True
                 Main.RadioButtonRightEdgeEven.Checked = False
                 Main.RadioButtonCenterEven.Checked = True
             End Sub)
        Dim Pages = Printed(AddressOf PrintAll)
        Assert.Equal({"Demo 3", "Demo 4", "Demo 5"}, Pages.Select(AddressOf Line))
        Assert.True(Pages(1).First().X > Pages(0).First().X + 300)
        Assert.Equal(Pages(0).First().X, Pages(2).First().X)
        ' Once the run passes its ending, both fields hold the number after it, 6.
        Assert.Equal("6", Text(Main.MaskedTextBoxBeginningPageNumber))
        Assert.Equal("6", Text(Main.MaskedTextBoxEndingPageNumber))
    End Sub

    <Fact>
    Public Sub PrintAllStampsOnePagePerLetter()
        Paper("x", "z")
        Assert.Equal({"Demo x", "Demo y", "Demo z"}, Printed(AddressOf PrintAll).Select(AddressOf Line))
        ' After a letter run ends at z, both fields are left at z rather than moved past it.
        Assert.Equal("z", Text(Main.MaskedTextBoxBeginningPageNumber))
        Assert.Equal("z", Text(Main.MaskedTextBoxEndingPageNumber))
    End Sub

    <Theory>
    <InlineData("Next", "", "", "ERROR - Invalid Data - Beginning Page Number/Letter")>
    <InlineData("All", "#", "", "ERROR - Invalid Data - Beginning Page Number/Letter")>
    <InlineData("All", "3", "c", "ERROR - Invalid Data - Ending Page Number")>
    <InlineData("All", "c", "5", "ERROR - Invalid Data - Ending Page Letter")>
    Public Sub InvalidInputShowsAnErrorAndPrintsNothing(ByVal button As String, ByVal beginning As String, ByVal ending As String, ByVal expected As String)
        ' Blank or "#" beginnings are refused. An ending of the other kind is refused with a
        ' message named for the beginning's kind: number then letter reports the ending number,
        ' and letter then number reports the ending letter.
        Paper(beginning, ending)
        Dim Shown As String = Nothing
        Dim Pages = Printed(Sub()
                                Dim Pending = Click(If(button = "Next", Main.ButtonPrintNext, Main.ButtonPrintAll))
                                ' The message is read while the click is still pending and
                                ' answered before Finish waits for it, and Printed then confirms
                                ' that no page came out.
                                Shown = Message()
                                Finish(Pending)
                            End Sub)
        Assert.Equal(expected, Shown)
        Assert.Empty(Pages)
    End Sub

    <Fact>
    Public Sub AnEndingBelowTheBeginningCountsDown()
        ' An ending below the beginning counts down. Print Next takes 5 and leaves 4, Print All
        ' takes 4 and 3, and both fields then hold 2.
        Paper("5", "3")
        Assert.Equal("Demo 5", Line(Printed(AddressOf PrintNext).Single()))
        Assert.Equal("4", Text(Main.MaskedTextBoxBeginningPageNumber))
        Assert.Equal("3", Text(Main.MaskedTextBoxEndingPageNumber))
        Assert.Equal({"Demo 4", "Demo 3"}, Printed(AddressOf PrintAll).Select(AddressOf Line))
        Assert.Equal("2", Text(Main.MaskedTextBoxBeginningPageNumber))
        Assert.Equal("2", Text(Main.MaskedTextBoxEndingPageNumber))
    End Sub

    <Fact>
    Public Sub NumbersTurnRoundAtTheLimitsOneAnd999999()
        ' At the top limit the count turns round, so 999999 is followed by 999998 rather than a
        ' seventh digit.
        Paper("999999")
        Assert.Equal("Demo 999999", Line(Printed(AddressOf PrintNext).Single()))
        Assert.Equal("999998", Text(Main.MaskedTextBoxBeginningPageNumber))

        ' Counting down from 999999 left the direction down; at 1 it turns up.
        Paper("1", "1")
        Assert.Equal("Demo 1", Line(Printed(AddressOf PrintAll).Single()))
        Assert.Equal("2", Text(Main.MaskedTextBoxBeginningPageNumber))

        Paper("2", "1")
        ' Counting down from 2 to 1 stops both fields at 1 instead of going below it.
        Assert.Equal({"Demo 2", "Demo 1"}, Printed(AddressOf PrintAll).Select(AddressOf Line))
        Assert.Equal("1", Text(Main.MaskedTextBoxBeginningPageNumber))
        Assert.Equal("1", Text(Main.MaskedTextBoxEndingPageNumber))
    End Sub

    <Theory>
    <InlineData("A", "B")>
    <InlineData("Z", "Y")>
    <InlineData("a", "b")>
    <InlineData("z", "y")>
    Public Sub LettersTurnRoundAtTheEndsOfTheAlphabet(ByVal letter As String, ByVal nextLetter As String)
        ' A single letter at either end of the alphabet is followed by its neighbour going back
        ' inward, in the same case.
        Paper(letter, letter)
        Assert.Equal("Demo " & letter, Line(Printed(AddressOf PrintNext).Single()))
        Assert.Equal(nextLetter, Text(Main.MaskedTextBoxBeginningPageNumber))
    End Sub

    <Fact>
    Public Sub TheDigitFieldWidensToTheLongerNumber()
        ' The field is widened to the digit count of the longer of the two numbers: 1000 has four
        ' digits, so 7 prints as 0007 and the digit box changes from 2 to 4.
        Paper("7", "1000")
        [On](Sub()
                 Main.CheckBoxLeadingZeros.Checked = True
                 Main.ComboBoxNumberFieldDigits.Text = "2"
             End Sub)
        Assert.Equal("Demo 0007", Line(Printed(AddressOf PrintNext).Single()))
        Assert.Equal("4", Text(Main.ComboBoxNumberFieldDigits))
    End Sub
End Class
