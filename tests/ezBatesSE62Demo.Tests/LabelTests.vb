''' <summary>
''' Label sheets: 1 = small across, 2 = small down (80 labels of 175 by 50 units, 25 apart, four
''' columns of twenty), 3 = large across, 4 = large down (30 labels of 265 by 100, 10 apart, three
''' columns of ten). Rows start 50 units down; Mono prints one unit per point.
''' </summary>
Public Class LabelTests
    Inherits App

    ''' <summary>
    ''' Enters the beginning and ending values, then checks the sheet's radio button by its name in
    ''' the paper size group, so the number must be 1 to 4. Any other number finds no control, and
    ''' setting Checked on Nothing throws.
    ''' </summary>
    Private Sub Sheet(ByVal number As Integer, ByVal beginning As String, ByVal ending As String)
        Paper(beginning, ending)
        [On](Sub() CType(Main.GroupBoxPaperSize.Controls("RadioButtonLabels" & number), RadioButton).Checked = True)
    End Sub

    Private Shared Function Width(ByVal sheet As Integer) As Integer
        Return If(sheet <= 2, 175, 265)
    End Function

    Private Shared Function Height(ByVal sheet As Integer) As Integer
        Return If(sheet <= 2, 50, 100)
    End Function

    Private Shared Function Gap(ByVal sheet As Integer) As Integer
        Return If(sheet <= 2, 25, 10)
    End Function

    ''' <summary>The column and row of the label cell that holds a word.</summary>
    Private Shared Function Cell(ByVal sheet As Integer, ByVal word As Word) As Tuple(Of Integer, Integer)
        ' A column is one label width plus one gap wide, and a row is one label height with no
        ' gap, both counted from 1 and rows starting 50 down. On sheet 1 the pitch is 175 + 25 =
        ' 200, so a word at X 250, Y 120 gives column Floor(250 / 200) + 1 = 2 and row Floor(70 /
        ' 50) + 1 = 2.
        Return Tuple.Create(CInt(Math.Floor(word.X / (Width(sheet) + Gap(sheet)))) + 1, CInt(Math.Floor((word.Y - 50) / Height(sheet))) + 1)
    End Function

    ''' <summary>
    ''' Sheets filled across take labels row by row, and sheets filled down take them column by
    ''' column. Label 6 on sheet 1 (four columns) lands at column 2, row 2, and label 25 on sheet 2
    ''' (twenty rows) at column 2, row 5. Label 5 on sheet 3 (three across) gives 2, 2, and label 15
    ''' on sheet 4 (ten down) gives 2, 5.
    ''' </summary>
    <Theory>
    <InlineData(1, 6, 2, 2)>
    <InlineData(2, 25, 2, 5)>
    <InlineData(3, 5, 2, 2)>
    <InlineData(4, 15, 2, 5)>
    Public Sub PrintNextStampsTheChosenLabel(ByVal number As Integer, ByVal firstLabel As Integer, ByVal column As Integer, ByVal row As Integer)
        Sheet(number, "1", "")
        Dim Page = Printed(Sub() PrintLabels(Main.ButtonPrintNext, firstLabel)).Single()
        Assert.Equal("Demo 1", Line(Page))
        Assert.Equal(Tuple.Create(column, row), Cell(number, Page.First()))
        ' One stamped label moves the beginning on by one, from 1 to 2.
        Assert.Equal("2", Text(Main.MaskedTextBoxBeginningPageNumber))
    End Sub

    <Fact>
    Public Sub PrintNextStampsALetterOnALabel()
        Sheet(1, "b", "")
        Dim Page = Printed(Sub() PrintLabels(Main.ButtonPrintNext, 2)).Single()
        Assert.Equal("Demo b", Line(Page))
        ' A letter lands the same way: label 2 of sheet 1 is column 2 of row 1, and b is followed
        ' by c.
        Assert.Equal(Tuple.Create(2, 1), Cell(1, Page.First()))
        Assert.Equal("c", Text(Main.MaskedTextBoxBeginningPageNumber))
    End Sub

    <Theory>
    <InlineData(1, "1", "2")>
    <InlineData(2, "1", "2")>
    <InlineData(3, "1", "2")>
    <InlineData(4, "1", "2")>
    <InlineData(1, "a", "b")>
    <InlineData(2, "a", "b")>
    <InlineData(3, "a", "b")>
    <InlineData(4, "a", "b")>
    Public Sub PrintAllFillsTheSheetAcrossOrDownFromTheChosenLabel(ByVal number As Integer, ByVal beginning As String, ByVal ending As String)
        Sheet(number, beginning, ending)
        ' Two labels from the first: a third column would lie beyond the page's width in points.
        Dim Page = Printed(Sub() PrintLabels(Main.ButtonPrintAll, 1)).Single()
        ' Only the stamped values are kept, so the fixed "Demo" word on each label does not count
        ' as a stamp.
        Dim Stamps = Page.Where(Function(w) w.Text <> "Demo").ToList()
        Assert.Equal({beginning, ending}, Stamps.Select(Function(w) w.Text))
        ' Odd sheet numbers fill across and even ones fill down, so the second label is column 2
        ' of row 1 or row 2 of column 1.
        Dim Across = number Mod 2 = 1
        For Index = 0 To 1
            Dim Expected = If(Across, Tuple.Create(1 + Index, 1), Tuple.Create(1, 1 + Index))
            Assert.Equal(Expected, Cell(number, Stamps(Index)))
        Next
    End Sub

    <Theory>
    <InlineData(1, "C")>
    <InlineData(2, "C")>
    <InlineData(1, "c")>
    <InlineData(2, "c")>
    Public Sub PrintAllOfASingleLetterTurnsUpwardAtA(ByVal number As Integer, ByVal third As String)
        ' Works from the given letter back two places, so "C" gives "B" and "A", in the same case
        ' as the letter given.
        Dim Second = Chr(Asc(third) - 1), First = Chr(Asc(third) - 2)
        ' C to B leaves A counting down; A alone then wraps to B and must count up from there.
        Sheet(number, third, Second)
        Dim Pages = Printed(Sub()
                                PrintLabels(Main.ButtonPrintAll, 1)
                                PrintLabels(Main.ButtonPrintAll, 1)
                                PrintLabels(Main.ButtonPrintAll, 1)
                            End Sub)
        ' Across the three presses the stamps read C, B, A, B. The final B shows that the count
        ' turned upward after A instead of running below it, and counting on from B leaves C in
        ' the beginning field.
        Assert.Equal({third, Second, First, Second}, Pages.SelectMany(Function(p) p).Where(Function(w) w.Text <> "Demo").Select(Function(w) w.Text))
        Assert.Equal(third, Text(Main.MaskedTextBoxBeginningPageNumber))
    End Sub

    <Theory>
    <InlineData(1, "80")>
    <InlineData(2, "80")>
    <InlineData(3, "30")>
    <InlineData(4, "30")>
    Public Sub TheLabelDialogTakesAClickedLabelAndRefusesABlankOrOutOfRangeNumber(ByVal number As Integer, ByVal last As String)
        Sheet(number, "1", "")
        ' The click stays pending while the label dialog is open, so the dialog can be driven
        ' before the click returns.
        Dim Pending = Click(Main.ButtonPrintNext)
        Dim Window = Dialog()
        Dim Box = CType(Window.Controls.Find("MaskedTextBox1", True).Single(), MaskedTextBox)
        PickLabel(Window, 6)
        Assert.Equal("6", Text(Box))

        ' A blank number is refused with a message, and the dialog stays open for another try.
        SetText(Box, "")
        Dim Print = CType(Window.Controls.Find("ButtonPrint", True).Single(), Button)
        Dim Refused = Click(Print)
        Assert.Equal("ERROR - Invalid Label Number", Message())
        Finish(Refused)
        Assert.True([On](Function() Window.Visible))

        ' One past the sheet's last label (81 or 31) is refused with the range message, and the
        ' dialog stays open again.
        SetText(Box, CStr(CInt(last) + 1))
        Refused = Click(Print)
        Assert.Equal("ERROR - Label Number Must Be Within Range Of 1 To " & last, Message())
        Finish(Refused)
        Assert.True([On](Function() Window.Visible))

        ' Cancelling prints nothing, so the beginning number stays at 1.
        Answer("Cancel")
        Finish(Pending)
        Assert.Equal("1", Text(Main.MaskedTextBoxBeginningPageNumber))
    End Sub
End Class
