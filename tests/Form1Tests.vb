''' <summary>
''' The main window's jobs, started the way the program starts and driven through its controls.
''' Expected values are worked out by hand from the comments' rules.
''' </summary>
Public Class Form1Tests
    ''' <summary>
    ''' Each row lists its four input boxes in the order starting balance, monthly contribution,
    ''' annual yield, time. Row 2's time box is spelled txt_time2, as the form names it.
    ''' </summary>
    Private Shared ReadOnly RowBoxes As String()() = {
        New String() {"txt_StartingBalance1", "txt_MonthlyContribution1", "txt_AnnualYield1", "txt_Time1"},
        New String() {"txt_StartingBalance2", "txt_MonthlyContribution2", "txt_AnnualYield2", "txt_time2"},
        New String() {"txt_StartingBalance3", "txt_MonthlyContribution3", "txt_AnnualYield3", "txt_Time3"}}

    ''' <summary>
    ''' Rows are numbered from 1. The values must be given in RowBoxes order, and fewer than four
    ''' throws an IndexOutOfRangeException.
    ''' </summary>
    Private Shared Sub EnterRow(form As Form, row As Integer, ParamArray values As String())
        For box = 0 To 3
            Enter(form, RowBoxes(row - 1)(box), values(box))
        Next
    End Sub

    ''' <summary>
    ''' Returns a row's four box texts in RowBoxes order, so whole rows can be compared as arrays.
    ''' </summary>
    Private Shared Function RowShown(form As Form, row As Integer) As String()
        Return RowBoxes(row - 1).Select(Function(box) Shown(form, box)).ToArray()
    End Function

    ''' <summary>
    ''' Invoke runs the real entry point and stays in its message loop until the main form closes. A
    ''' Timer ticking 200 ms later therefore inspects and closes the form, and the values it saves
    ''' into locals are asserted after Invoke returns.
    ''' </summary>
    <Fact>
    Sub StartOpensForm1WithItsIconAndCarryDownImages()
        Dim visible As Boolean, iconSize As Size, images As Integer
        Dim look As New Timer With {.Interval = 200}
        AddHandler look.Tick,
            Sub()
                ' Stopping first makes the inspection run only once.
                look.Stop()
                Dim main = Application.OpenForms.OfType(Of Form1)().Single()
                visible = main.Visible
                iconSize = main.Icon.Size
                images = Enumerable.Range(1, 8).Count(Function(n) Ctl(main, "btn_CarryDown" & n).BackgroundImage IsNot Nothing)
                main.Close()
            End Sub
        look.Start()
        ' Passing Nothing as the arguments fits an entry point that takes no parameters.
        GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        look.Dispose()
        Assert.True(visible)
        Assert.Equal(New Size(16, 16), iconSize)
        Assert.Equal(8, images)
    End Sub

    ''' <summary>
    ''' Years times 12 gives n = 120 and i = 0.005, with 1.005 ^ 120 ≈ 1.819397. The balance grows
    ''' to 1819.40 and the payments add 100 * 0.819397 / 0.005 ≈ 16387.93, for 18207.33. Editing any
    ''' box afterwards, even one in row 3, greys the results and re-enables Calculate.
    ''' </summary>
    <Fact>
    Sub CalculateShowsTheFutureValueAndMarksResultsCurrentUntilAnEdit()
        Using form = Open(Of Form1)()
            EnterRow(form, 1, "1000", "100", "6", "10")
            Click(form, "btn_Calculate")
            Assert.Equal("$18,207.33", Shown(form, "lbl_ResultsDisplay1"))
            Assert.Equal(Color.Black, Ctl(form, "lbl_ResultsDisplay1").ForeColor)
            Assert.False(Ctl(form, "btn_Calculate").Enabled)
            Enter(form, "txt_AnnualYield3", "5")
            Assert.Equal(Color.Gray, Ctl(form, "lbl_ResultsDisplay1").ForeColor)
            Assert.True(Ctl(form, "btn_Calculate").Enabled)
        End Using
    End Sub

    ''' <summary>
    ''' rad_Months2 makes 12 count as months: 1000 * 1.005 ^ 12 ≈ 1061.68. Clicking the
    ''' lbl_FutureValue label also calculates. The dollar sign is removed, but the thousands comma
    ''' stays in the box.
    ''' </summary>
    <Fact>
    Sub MonthsAreTakenAsTheyAreDollarSignsGoAndEmptyBoxesBecomeZero()
        Using form = Open(Of Form1)()
            EnterRow(form, 2, "$1,000", "", "6", "12")
            Check(form, "rad_Months2", True)
            Click(form, "lbl_FutureValue")
            Assert.Equal("$1,061.68", Shown(form, "lbl_ResultsDisplay2"))
            Assert.Equal({"1,000", "0", "6", "12"}, RowShown(form, 2))
        End Using
    End Sub

    ''' <summary>
    ''' A failed calculation leaves the results grey and Calculate enabled.
    ''' </summary>
    <Fact>
    Sub TextThatIsNoNumberShowsTheCalculationMessageAndLeavesResultsStale()
        Using form = Open(Of Form1)()
            Enter(form, "txt_AnnualYield3", "six")
            Dim message = MessageShownBy(Sub() Click(form, "btn_Calculate"))
            Assert.StartsWith("Unable to perform calculations.", message)
            Assert.Equal(Color.Gray, Ctl(form, "lbl_ResultsDisplay1").ForeColor)
            Assert.True(Ctl(form, "btn_Calculate").Enabled)
        End Using
    End Sub

    <Fact>
    Sub TaxAdjustmentScalesTheYieldAtOnceAndItsLabelRestoresTheRate()
        Using form = Open(Of Form1)()
            EnterRow(form, 1, "1000", "0", "10", "1")
            Check(form, "Chk_taxes", True)
            ' 10 % less 20 % tax is 8 % a year: 1000 * (1 + 0.08 / 12) ^ 12
            Assert.Equal("$1,083.00", Shown(form, "lbl_ResultsDisplay1"))
            Assert.Equal("Adj.", Shown(form, "lbl_Adjusted1"))
            Assert.StartsWith("Tax-adjusted", Shown(form, "lbl_MessageDisplay"))
            Check(form, "Chk_taxes", False)
            ' Unchecking brings back the full 10 %: 1000 * (1 + 0.1 / 12) ^ 12 ≈ 1104.71.
            Assert.Equal("$1,104.71", Shown(form, "lbl_ResultsDisplay1"))
            Assert.Equal("", Shown(form, "lbl_Adjusted1"))
            Enter(form, "txt_TaxRate", "50")
            Click(form, "lbl_TaxRate")
            Assert.Equal("20", Shown(form, "txt_TaxRate"))
        End Using
    End Sub

    <Fact>
    Sub InflationAdjustmentScalesEachMonthAtOnceAndItsLabelRestoresTheRate()
        Using form = Open(Of Form1)()
            EnterRow(form, 3, "1000", "0", "12", "1")
            Enter(form, "txt_InflationRate", "12")
            Check(form, "chk_Inflation", True)
            ' each month: * 1.01, then * (1 - 12 / 1200) = 0.99
            Assert.Equal("$998.80", Shown(form, "lbl_ResultsDisplay3"))
            Assert.Equal("Adj.", Shown(form, "lbl_Adjusted3"))
            Assert.StartsWith("Inflation-adjusted", Shown(form, "lbl_MessageDisplay"))
            ' The inflation label restores its rate written with one decimal, "4.0".
            Click(form, "lbl_InflationRate")
            Assert.Equal("4.0", Shown(form, "txt_InflationRate"))
        End Using
    End Sub

    ''' <summary>
    ''' Row 2's "Adj." marker stays while either box is checked. Once both are off, the message
    ''' label returns to its starting prompt.
    ''' </summary>
    <Fact>
    Sub AdjStaysWhileEitherAdjustmentIsOnAndAnEmptiedRateBecomesZero()
        Using form = Open(Of Form1)()
            Check(form, "Chk_taxes", True)
            Check(form, "chk_Inflation", True)
            Check(form, "Chk_taxes", False)
            Assert.Equal("Adj.", Shown(form, "lbl_Adjusted2"))
            Check(form, "chk_Inflation", False)
            Assert.Equal("", Shown(form, "lbl_Adjusted2"))
            Assert.Equal("Enter desired values, then click 'Calculate.'", Shown(form, "lbl_MessageDisplay"))
            Enter(form, "txt_InflationRate", "")
            Assert.Equal("0", Shown(form, "txt_InflationRate"))
        End Using
    End Sub

    <Fact>
    Sub ClearButtonsPutZerosBackInTheirRowOrInAll()
        Using form = Open(Of Form1)()
            For row = 1 To 3
                EnterRow(form, row, "1000", "100", "6", "10")
            Next
            Click(form, "btn_Calculate")
            ' btn_clear2 zeroes only row 2 and its result. Row 3 keeps the same 18,207.33 that the
            ' earlier test worked out for these inputs.
            Click(form, "btn_clear2")
            Assert.Equal({"0", "0", "0", "0"}, RowShown(form, 2))
            Assert.Equal("$0.00", Shown(form, "lbl_ResultsDisplay2"))
            Assert.Equal("$18,207.33", Shown(form, "lbl_ResultsDisplay3"))
            Click(form, "btn_ClearAll")
            For row = 1 To 3
                Assert.Equal({"0", "0", "0", "0"}, RowShown(form, row))
                Assert.Equal("$0.00", Shown(form, "lbl_ResultsDisplay" & row))
            Next
        End Using
    End Sub

    <Fact>
    Sub CarryDownButtonsCopyEachBoxToTheRowBelow()
        Using form = Open(Of Form1)()
            EnterRow(form, 1, "1", "2", "3", "4")
            EnterRow(form, 2, "5", "6", "7", "8")
            ' Buttons 5 to 8 copy row 2 into row 3, and 1 to 4 copy row 1 into row 2. Row 2 is
            ' carried down first so that its values are not overwritten by row 1 before reaching
            ' row 3.
            For n = 5 To 8
                Click(form, "btn_CarryDown" & n)
            Next
            For n = 1 To 4
                Click(form, "btn_CarryDown" & n)
            Next
            Assert.Equal({"1", "2", "3", "4"}, RowShown(form, 2))
            Assert.Equal({"5", "6", "7", "8"}, RowShown(form, 3))
        End Using
    End Sub

    <Fact>
    Sub LinkAndLabelAskTheBrowserForTheirOwnAddress()
        Dim log = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("BROWSER_LOG", log)
        ' ProjectRoot climbs from the test binary's folder to the first parent that has a stubs
        ' folder, which is then put first on PATH. The test expects each address the browser is
        ' asked to open to end up as a line in the BROWSER_LOG file.
        Environment.SetEnvironmentVariable("PATH", Path.Combine(ProjectRoot(), "stubs") & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Using form = Open(Of Form1)()
            Click(form, "LinkLabel1")
            Click(form, "Label15")
        End Using
        ' The launches are not awaited, so the log is polled for up to 10 seconds. The lines are
        ' sorted because the two launches can finish in either order.
        Dim deadline = Date.Now.AddSeconds(10)
        Do While File.ReadAllLines(log).Length < 2 AndAlso Date.Now < deadline
            System.Threading.Thread.Sleep(100)
        Loop
        Assert.Equal({"http://sellarel.example", "http://www.sellarel.example"}, File.ReadAllLines(log).OrderBy(Function(url) url))
    End Sub
End Class
