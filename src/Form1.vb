''' <summary>
''' Runs a three-row savings calculator where each row's starting balance, monthly contribution,
''' annual yield and time go through one shared FutureValue object, and the results show in currency
''' format. The form-wide tax and inflation rates and checkboxes apply to every row. The result
''' labels and the Calculate button have two states: grayall marks results as stale and enables
''' Calculate, and blackall marks them current and disables it. Every input-change handler calls
''' grayall, and a successful calculation ends in blackall. Buttons clear rows, copy a field down
''' one row, or open Form2 or Form3.
''' </summary>
Public Class Form1

    Public Shared frm1 As Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ' Projects: Common Routines/Subroutines & Misc Global Variables/Objects
    Dim myFutureValue As New FutureValue
    ''' <summary>
    ''' One Form2 and one Form3 are created with this form, and every click of their buttons shows
    ''' the same instance again.
    ''' </summary>
    Dim frm2 As New Form2
    Dim frm3 As New Form3
    ''' <summary>
    ''' Puts "0" into a blank box so that Double.Parse gets a number instead of an empty string.
    ''' Setting the text fires that box's TextChanged handler.
    ''' </summary>
    Sub ZeroOut(ByVal box As TextBox)
        If box.Text = "" Then
            box.Text = "0"
        End If
    End Sub
    Sub RemoveChar(ByVal box As TextBox, ByVal character As String)
        ' InStr is 1-based and String.Remove is 0-based, so the position is reduced by one. The
        ' loop runs until no match is left, so "$$5" becomes "5" after two passes. If the
        ' character is not present, the text is left as it is.
        While InStr(box.Text, character) <> 0
            box.Text = box.Text.Remove(InStr(box.Text, character) - 1, 1)
        End While
    End Sub
    ''' <summary>
    ''' Marks the results as stale by greying the three result labels and turning Calculate back on.
    ''' </summary>
    Private Sub grayall()
        lbl_ResultsDisplay1.ForeColor = Color.Gray
        lbl_ResultsDisplay1.BackColor = Color.PaleGoldenrod
        lbl_ResultsDisplay2.ForeColor = Color.Gray
        lbl_ResultsDisplay2.BackColor = Color.PaleGoldenrod
        lbl_ResultsDisplay3.ForeColor = Color.Gray
        lbl_ResultsDisplay3.BackColor = Color.PaleGoldenrod
        btn_Calculate.Enabled = True
        btn_Calculate.BackColor = Color.Lime
    End Sub
    ''' <summary>
    ''' Marks the results as current by blackening the labels and disabling Calculate until
    ''' something changes.
    ''' </summary>
    Private Sub blackall()
        lbl_ResultsDisplay1.ForeColor = Color.Black
        lbl_ResultsDisplay1.BackColor = Color.White
        lbl_ResultsDisplay2.ForeColor = Color.Black
        lbl_ResultsDisplay2.BackColor = Color.White
        lbl_ResultsDisplay3.ForeColor = Color.Black
        lbl_ResultsDisplay3.BackColor = Color.White
        btn_Calculate.Enabled = False
        btn_Calculate.BackColor = Color.LawnGreen
    End Sub

    ' Projects: Future Value & percent fields
    Private Sub btn_Calculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Calculate.Click
        ' Blank boxes are filled first so that an empty field counts as zero rather than a parse
        ' failure.
        ZeroOut(txt_StartingBalance1)
        ZeroOut(txt_MonthlyContribution1)
        ZeroOut(txt_AnnualYield1)
        ZeroOut(txt_Time1)
        ZeroOut(txt_StartingBalance2)
        ZeroOut(txt_MonthlyContribution2)
        ZeroOut(txt_AnnualYield2)
        ZeroOut(txt_time2)
        ZeroOut(txt_StartingBalance3)
        ZeroOut(txt_MonthlyContribution3)
        ZeroOut(txt_AnnualYield3)
        ZeroOut(txt_Time3)

        ' Strips "$" only from the money fields. Each change fires that box's TextChanged handler
        ' and so calls grayall, which is why blackall comes after this cleanup.
        RemoveChar(txt_StartingBalance1, "$")
        RemoveChar(txt_MonthlyContribution1, "$")
        RemoveChar(txt_StartingBalance2, "$")
        RemoveChar(txt_MonthlyContribution2, "$")
        RemoveChar(txt_StartingBalance3, "$")
        RemoveChar(txt_MonthlyContribution3, "$")

        ' blackall disables Calculate and shows the results as current; any later edit, or a value
        ' that fails to parse, calls grayall, which greys them and enables the button again.
        Try
            ' blackall runs before parsing so that any failure in the Try falls through to the
            ' Catch, where grayall undoes it.
            blackall()
            ' The object is shared by all rows, so every row sets all six inputs again and no
            ' value from the previous row carries over. The taxes and inflation flags are the
            ' exception: they are kept from the checkbox handlers.
            myFutureValue.InflationRate = Double.Parse(txt_InflationRate.Text)
            myFutureValue.TaxRate = Double.Parse(txt_TaxRate.Text)
            myFutureValue.StartingBalance = Double.Parse(txt_StartingBalance1.Text)
            myFutureValue.MonthlyContribution = Double.Parse(txt_MonthlyContribution1.Text)
            myFutureValue.AnnualYield = Double.Parse(txt_AnnualYield1.Text)
            myFutureValue.Time = Double.Parse(txt_Time1.Text)
            If Rad_Years1.Checked = True Then
                ' Years are turned into months before the object is read, so 5 years becomes Time
                ' = 60. With Months selected, the typed value is used as it is.
                myFutureValue.Time = myFutureValue.Time * 12
            End If
            ' "C" formats the FutureValue result as currency in the current culture.
            lbl_ResultsDisplay1.Text = Format(myFutureValue.FutureValue, "C")

            myFutureValue.InflationRate = Double.Parse(txt_InflationRate.Text)
            myFutureValue.TaxRate = Double.Parse(txt_TaxRate.Text)
            myFutureValue.StartingBalance = Double.Parse(txt_StartingBalance2.Text)
            myFutureValue.MonthlyContribution = Double.Parse(txt_MonthlyContribution2.Text)
            myFutureValue.AnnualYield = Double.Parse(txt_AnnualYield2.Text)
            myFutureValue.Time = Double.Parse(txt_time2.Text)
            If rad_Years2.Checked = True Then
                myFutureValue.Time = myFutureValue.Time * 12
            End If
            lbl_ResultsDisplay2.Text = Format(myFutureValue.FutureValue, "C")

            myFutureValue.InflationRate = Double.Parse(txt_InflationRate.Text)
            myFutureValue.TaxRate = Double.Parse(txt_TaxRate.Text)
            myFutureValue.StartingBalance = Double.Parse(txt_StartingBalance3.Text)
            myFutureValue.MonthlyContribution = Double.Parse(txt_MonthlyContribution3.Text)
            myFutureValue.AnnualYield = Double.Parse(txt_AnnualYield3.Text)
            myFutureValue.Time = Double.Parse(txt_Time3.Text)
            If rad_Years3.Checked = True Then
                myFutureValue.Time = myFutureValue.Time * 12
            End If
            lbl_ResultsDisplay3.Text = Format(myFutureValue.FutureValue, "C")
        Catch
            MsgBox("Unable to perform calculations." & vbCrLf & "Make sure all values entered are valid numbers.")
            grayall()
        End Try
    End Sub
    Private Sub Chk_taxes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_taxes.CheckedChanged
        ' grayall comes first, and the recalculation at the end calls blackall again if every
        ' value parses.
        grayall()
        ' "Adj." labels show whenever at least one adjustment is on. With both checkboxes off, the
        ' default prompt comes back.
        If Chk_taxes.Checked = False And chk_Inflation.Checked = False Then
            lbl_Adjusted1.Text = ""
            lbl_Adjusted2.Text = ""
            lbl_Adjusted3.Text = ""
            lbl_MessageDisplay.Text = "Enter desired values, then click 'Calculate.'"
        Else
            lbl_Adjusted1.Text = "Adj."
            lbl_Adjusted2.Text = "Adj."
            lbl_Adjusted3.Text = "Adj."
        End If
        ' If both boxes are checked, the tax message wins here. The inflation handler gives
        ' inflation priority instead, so the message depends on which box changed last.
        If Chk_taxes.Checked = True Then
            myFutureValue.taxes = True
            lbl_MessageDisplay.Text = "Tax-adjusted calculations are only an estimation." & vbCrLf
        Else
            myFutureValue.taxes = False
            If chk_Inflation.Checked = True Then lbl_MessageDisplay.Text = "Inflation-adjusted calculations are only an estimation." & vbCrLf
        End If
        ' Recalculates straight away with 0 as the sender so that the results reflect the new
        ' adjustment setting without a click.
        btn_Calculate_Click(0, e)
    End Sub
    Private Sub chk_Inflation_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Inflation.CheckedChanged
        grayall()
        If Chk_taxes.Checked = False And chk_Inflation.Checked = False Then
            lbl_Adjusted1.Text = ""
            lbl_Adjusted2.Text = ""
            lbl_Adjusted3.Text = ""
            lbl_MessageDisplay.Text = "Enter desired values, then click 'Calculate.'"
        Else
            lbl_Adjusted1.Text = "Adj."
            lbl_Adjusted2.Text = "Adj."
            lbl_Adjusted3.Text = "Adj."
        End If
        ' Same logic as the tax handler, with the roles swapped: the inflation flag and message
        ' take priority, and the tax message is shown only if inflation is off.
        If chk_Inflation.Checked = True Then
            myFutureValue.inflation = True
            lbl_MessageDisplay.Text = "Inflation-adjusted calculations are only an estimation." & vbCrLf
        Else
            myFutureValue.inflation = False
            If Chk_taxes.Checked = True Then lbl_MessageDisplay.Text = "Tax-adjusted calculations are only an estimation." & vbCrLf
        End If
        btn_Calculate_Click(0, e)
    End Sub

    ' Project: Tax/Inflation
    Private Sub txt_TaxRate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_TaxRate.TextChanged
        grayall()
        ' Clearing the box puts "0" back in. That fires this handler once more, finds text and
        ' stops there, so the rate field is never left blank.
        ZeroOut(txt_TaxRate)
        lbl_MessageDisplay.Text = "Tax-adjusted calculations are only an estimation."
        lbl_MessageDisplay.Text += vbCrLf + "Clicking on 'Annual tax rate' restores default tax rate."
    End Sub
    Private Sub txt_InflationRate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_InflationRate.TextChanged
        grayall()
        ZeroOut(txt_InflationRate)
        lbl_MessageDisplay.Text = "Inflation-adjusted calculations are only an estimation."
        lbl_MessageDisplay.Text += vbCrLf + "Clicking on 'Annual inflation rate' restores default inflation rate."
    End Sub
    Private Sub lbl_TaxRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_TaxRate.Click
        ' Setting the text fires txt_TaxRate_TextChanged, which greys the results and shows the
        ' tax note.
        txt_TaxRate.Text = "20"
    End Sub
    Private Sub lbl_InflationRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_InflationRate.Click
        ' As with the tax label, this fires the inflation TextChanged handler, which greys the
        ' results.
        txt_InflationRate.Text = "4.0"
    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets the starting prompt. The checkbox handlers show it again when both adjustments are
        ' turned off.
        lbl_MessageDisplay.Text = "Enter desired values, then click 'Calculate.'"
    End Sub

    ''' <summary>
    ''' Each input handler from here on only calls grayall, so editing any row's field or time unit
    ''' marks all three results as stale.
    ''' </summary>
    Private Sub txt_StartingBalance1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_StartingBalance1.TextChanged
        grayall()
    End Sub
    Private Sub txt_MonthlyContribution1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_MonthlyContribution1.TextChanged
        grayall()
    End Sub
    Private Sub txt_AnnualYield1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_AnnualYield1.TextChanged
        grayall()
    End Sub
    Private Sub txt_Time1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Time1.TextChanged
        grayall()
    End Sub
    Private Sub rad_Months1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad_Months1.CheckedChanged
        grayall()
    End Sub
    Private Sub Rad_Years1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rad_Years1.CheckedChanged
        grayall()
    End Sub

    Private Sub txt_AnnualYield3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_AnnualYield3.TextChanged
        grayall()
    End Sub
    Private Sub txt_MonthlyContribution3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_MonthlyContribution3.TextChanged
        grayall()
    End Sub
    Private Sub txt_StartingBalance3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_StartingBalance3.TextChanged
        grayall()
    End Sub
    Private Sub txt_time2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_time2.TextChanged
        grayall()
    End Sub
    Private Sub txt_AnnualYield2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_AnnualYield2.TextChanged
        grayall()
    End Sub
    Private Sub txt_MonthlyContribution2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_MonthlyContribution2.TextChanged
        grayall()
    End Sub
    Private Sub txt_StartingBalance2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_StartingBalance2.TextChanged
        grayall()
    End Sub

    Private Sub txt_Time3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Time3.TextChanged
        grayall()
    End Sub
    Private Sub rad_Months2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad_Months2.CheckedChanged
        grayall()
    End Sub
    Private Sub rad_Years2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad_Years2.CheckedChanged
        grayall()
    End Sub

    Private Sub rad_Months3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad_Months3.CheckedChanged
        grayall()
    End Sub
    Private Sub rad_Years3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad_Years3.CheckedChanged
        grayall()
    End Sub

    Private Sub btn_ClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ClearAll.Click
        ' Each assignment fires that box's TextChanged, so Calculate is re-enabled. The tax and
        ' inflation rates and the checkboxes are left unchanged.
        txt_StartingBalance1.Text = "0"
        txt_MonthlyContribution1.Text = "0"
        txt_AnnualYield1.Text = "0"
        txt_Time1.Text = "0"
        ' The label is reset to a fixed "$0.00" rather than a formatted zero, so it may not match
        ' "C" formatting in other cultures.
        lbl_ResultsDisplay1.Text = "$0.00"
        txt_StartingBalance2.Text = "0"
        txt_MonthlyContribution2.Text = "0"
        txt_AnnualYield2.Text = "0"
        txt_time2.Text = "0"
        lbl_ResultsDisplay2.Text = "$0.00"
        txt_StartingBalance3.Text = "0"
        txt_MonthlyContribution3.Text = "0"
        txt_AnnualYield3.Text = "0"
        txt_Time3.Text = "0"
        lbl_ResultsDisplay3.Text = "$0.00"
    End Sub
    Private Sub lbl_FutureValue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_FutureValue.Click
        ' Clicking this label runs the same calculation as the button, even when the button is
        ' disabled.
        btn_Calculate_Click(0, e)
    End Sub
    Private Sub btn_clear1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_clear1.Click
        ' Resets only row 1. Rows 2 and 3 keep their inputs and results, though all results are
        ' greyed through TextChanged.
        txt_StartingBalance1.Text = "0"
        txt_MonthlyContribution1.Text = "0"
        txt_AnnualYield1.Text = "0"
        txt_Time1.Text = "0"
        lbl_ResultsDisplay1.Text = "$0.00"
    End Sub
    Private Sub btn_clear2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_clear2.Click
        ' Resets only row 2. The other rows keep their values.
        txt_StartingBalance2.Text = "0"
        txt_MonthlyContribution2.Text = "0"
        txt_AnnualYield2.Text = "0"
        txt_time2.Text = "0"
        lbl_ResultsDisplay2.Text = "$0.00"
    End Sub
    Private Sub btn_clear3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_clear3.Click
        ' Resets only row 3. The other rows keep their values.
        txt_StartingBalance3.Text = "0"
        txt_MonthlyContribution3.Text = "0"
        txt_AnnualYield3.Text = "0"
        txt_Time3.Text = "0"
        lbl_ResultsDisplay3.Text = "$0.00"
    End Sub

    Private Sub btn_PaymentNeeded_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_PaymentNeeded.Click
        ' Shows the shared Form2 instance without blocking, so both forms can be used side by
        ' side.
        frm2.Show()
    End Sub
    Private Sub btn_InterestIncome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_InterestIncome.Click
        ' Shows the shared Form3 instance without blocking.
        frm3.Show()
    End Sub

    Private Sub btn_CarryDown1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CarryDown1.Click
        ' CarryDown buttons 1–4 copy a row-1 field into row 2, and buttons 5–8 copy a row-2 field
        ' into row 3. The target's TextChanged greys the results.
        txt_StartingBalance2.Text = txt_StartingBalance1.Text
    End Sub
    Private Sub btn_CarryDown5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CarryDown5.Click
        ' Copies the row-2 starting balance into row 3. Any "$" copied along is stripped at the
        ' next calculation.
        txt_StartingBalance3.Text = txt_StartingBalance2.Text
    End Sub
    Private Sub btn_CarryDown2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CarryDown2.Click
        ' Copies the row-1 monthly contribution into row 2.
        txt_MonthlyContribution2.Text = txt_MonthlyContribution1.Text
    End Sub
    Private Sub btn_CarryDown6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CarryDown6.Click
        ' Copies the row-2 monthly contribution into row 3.
        txt_MonthlyContribution3.Text = txt_MonthlyContribution2.Text
    End Sub
    Private Sub btn_CarryDown3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CarryDown3.Click
        ' Copies the row-1 annual yield into row 2.
        txt_AnnualYield2.Text = txt_AnnualYield1.Text
    End Sub
    Private Sub btn_CarryDown7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CarryDown7.Click
        ' Copies the row-2 annual yield into row 3.
        txt_AnnualYield3.Text = txt_AnnualYield2.Text
    End Sub
    Private Sub btn_CarryDown4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CarryDown4.Click
        ' Copies only the time value. The Months/Years choice is not copied, so the same number
        ' can mean a different period in the target row.
        txt_time2.Text = txt_Time1.Text
    End Sub
    Private Sub btn_CarryDown8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CarryDown8.Click
        ' Copies the row-2 time into row 3. Here too the unit radio buttons stay as they were.
        txt_Time3.Text = txt_time2.Text
    End Sub

    ' Project: Web Link
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Process.Start with a URL hands it to the system's default handler, normally the browser.
        System.Diagnostics.Process.Start("http://www.sellarel.example")
    End Sub
    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        ' Opens a web address through the system's default handler, the same way as the link
        ' label.
        System.Diagnostics.Process.Start("http://sellarel.example")
    End Sub

End Class
