''' <summary>
''' The two windows that Form1 creates once and shows from its buttons.
''' </summary>
Public Class CompanionFormTests
    ''' <summary>
    ''' Companion reads Form1's private frm2 field, so the form checked here is the same window the
    ''' button shows. Disposing it at the end of Using closes the window that Form1 keeps.
    ''' </summary>
    <Fact>
    Sub ContributionNeededGivesTheSinkingFundPaymentAndKeepsItWhenHidden()
        Using main = Open(Of Form1)(), form = Companion(Of Form2)(main, "frm2")
            Click(main, "btn_PaymentNeeded")
            Assert.True(form.Visible)
            Assert.Equal(New Size(311, 166), form.ClientSize)
            ' The leading dollar sign is there on purpose. After Calculate the box holds a bare
            ' "1000", so the sign is stripped from the box text itself.
            Enter(form, "txt_FutureValue", "$1000")
            Enter(form, "txt_AnnualYield", "12")
            Check(form, "rad_Months", True)
            Enter(form, "txt_Time", "12")
            ' With rad_Months checked, 12 counts months and i = 12 / 1200 = 0.01. Then 1.01 ^ 12 ≈
            ' 1.126825, less 1 is 0.126825, and 10 / 0.126825 ≈ 78.85.
            Click(form, "btn_Calculate")
            ' i = 0.01: 1000 * 0.01 / (1.01 ^ 12 - 1)
            Assert.Equal("$78.85", Shown(form, "lbl_ResultsDisplay"))
            Assert.Equal("1000", Shown(form, "txt_FutureValue"))
            ' pbox_Close is a picture box, so Click raises its OnClick. Showing the form again
            ' finds $78.85 still displayed, so closing hides this instance and keeps its state.
            Click(form, "pbox_Close")
            Assert.False(form.Visible)
            Click(main, "btn_PaymentNeeded")
            Assert.True(form.Visible)
            Assert.Equal("$78.85", Shown(form, "lbl_ResultsDisplay"))
            ' btn_ClearAll writes "0" back into the input boxes and empties the result label.
            Click(form, "btn_ClearAll")
            Assert.Equal("0", Shown(form, "txt_FutureValue"))
            Assert.Equal("", Shown(form, "lbl_ResultsDisplay"))
        End Using
    End Sub

    ''' <summary>
    ''' Form2 is opened on its own here, with rad_Months left unchecked, so the time box is read as
    ''' years.
    ''' </summary>
    <Fact>
    Sub ContributionNeededCountsYearsSplitsTheSumWithoutGrowthAndRejectsText()
        Using form = Open(Of Form2)()
            Enter(form, "txt_FutureValue", "1000")
            Enter(form, "txt_AnnualYield", "12")
            Enter(form, "txt_Time", "2")
            ' With 24 months, 1.01 ^ 24 ≈ 1.269735, less 1 is 0.269735, and 10 / 0.269735 ≈ 37.07.
            Click(form, "btn_Calculate")
            ' 2 Years are 24 months: 1000 * 0.01 / (1.01 ^ 24 - 1)
            Assert.Equal("$37.07", Shown(form, "lbl_ResultsDisplay"))
            ' An emptied yield box is written back as "0". The zero-rate case splits the sum
            ' evenly: 1000 / 24 = 41.666…, shown rounded.
            Enter(form, "txt_AnnualYield", "")
            Click(form, "btn_Calculate")
            Assert.Equal("0", Shown(form, "txt_AnnualYield"))
            ' no yield: 1000 paid in 24 equal months
            Assert.Equal("$41.67", Shown(form, "lbl_ResultsDisplay"))
            ' A zero term makes the label show a bare "0", not a dollar amount.
            Enter(form, "txt_Time", "0")
            Click(form, "btn_Calculate")
            Assert.Equal("0", Shown(form, "lbl_ResultsDisplay"))
            ' MessageShownBy lets a timer close the message box that would otherwise block the
            ' click. Only the start of its text is compared.
            Enter(form, "txt_Time", "two")
            Assert.StartsWith("Unable to perform calculations.", MessageShownBy(Sub() Click(form, "btn_Calculate")))
        End Using
    End Sub

    <Fact>
    Sub InterestIncomeGivesYearlyAndMonthlyIncomeAfterTax()
        ' Form3 comes from Form1's frm3 field and is shown by btn_InterestIncome, in the same way
        ' as Form2.
        Using main = Open(Of Form1)(), form = Companion(Of Form3)(main, "frm3")
            Click(main, "btn_InterestIncome")
            Assert.True(form.Visible)
            Enter(form, "txt_Deposit", "1000")
            Enter(form, "txt_APY", "5")
            ' Calculate is never clicked: checking Chk_taxes alone refreshes both labels. 40 / 12
            ' = 3.333…, shown as $3.33.
            Check(form, "Chk_taxes", True)
            ' 5 % less 20 % tax: 1000 * 0.04 a year, a twelfth of it a month
            Assert.Equal("Per Year: $40.00", Shown(form, "lbl_PerYearResultsDisplay"))
            Assert.Equal("Per Month: $3.33", Shown(form, "lbl_PerMonthResultsDisplay"))
            ' ClearAll keeps the "Per Year: " prefix and shows zero dollars.
            Click(form, "btn_ClearAll")
            Assert.Equal("0", Shown(form, "txt_Deposit"))
            Assert.Equal("Per Year: $0.00", Shown(form, "lbl_PerYearResultsDisplay"))
            Click(form, "pbox_Close")
            Assert.False(form.Visible)
        End Using
    End Sub

    <Fact>
    Sub InterestIncomeTaxRateFallsBackTo20AndTextIsRejected()
        Using form = Open(Of Form3)()
            Enter(form, "txt_Deposit", "$1000")
            Enter(form, "txt_APY", "5")
            ' Without tax the yearly income is 1000 * 0.05 = 50.
            Click(form, "btn_Calculate")
            Assert.Equal("Per Year: $50.00", Shown(form, "lbl_PerYearResultsDisplay"))
            Assert.Equal("1000", Shown(form, "txt_Deposit"))
            ' An emptied tax rate becomes 20 once taxes are checked, so the yield is 5 * 0.8 = 4
            ' %.
            Enter(form, "txt_TaxRate", "")
            Check(form, "Chk_taxes", True)
            Assert.Equal("20", Shown(form, "txt_TaxRate"))
            Assert.Equal("Per Year: $40.00", Shown(form, "lbl_PerYearResultsDisplay"))
            Enter(form, "txt_TaxRate", "50")
            ' Clicking the tax-rate label puts the rate back to 20, overwriting 50.
            Click(form, "lbl_TaxRate")
            Assert.Equal("20", Shown(form, "txt_TaxRate"))
            Enter(form, "txt_APY", "five")
            Assert.StartsWith("Unable to perform calculations.", MessageShownBy(Sub() Click(form, "btn_Calculate")))
        End Using
    End Sub
End Class
