''' <summary>
''' A form that works out yearly and monthly interest from a deposit and a percentage rate,
''' optionally cut by a tax percentage. The text boxes and result labels turn gray and Calculate is
''' enabled whenever an input changes, which marks the shown results as stale. A successful
''' calculation turns them black and disables Calculate again. The ordering inside the calculate
''' handler matters because its own edits fire those change handlers.
''' </summary>
Public Class Form3




#Region " Close button "

    Private Sub pbox_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbox_Close.Click
        ' Hiding keeps the form instance, so entries and results are still there when it is shown
        ' again.
        Me.Hide()
    End Sub

#End Region

#Region " Filter "

    ''' <summary>
    ''' InStr is 1-based and returns 0 when the text is not found, hence the -1 and the loop test.
    ''' For example, "$1$00" loses both signs and becomes "100". Each assignment to Text fires that
    ''' box's TextChanged.
    ''' </summary>
    Sub RemoveChar(ByVal box As TextBox, ByVal character As String)
        Do Until InStr(box.Text, character) = 0
            box.Text = box.Text.Remove(InStr(box.Text, character) - 1, 1)
        Loop
    End Sub

#End Region

#Region " Per month "

    Private Sub lbl_PerMonthResultsDisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_PerMonthResultsDisplay.Click

    End Sub

#End Region

#Region " Calculate button "

    Private Sub btn_Calculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Calculate.Click

        ' A blank tax rate defaults to 20 percent. This assignment fires txt_TaxRate_TextChanged,
        ' and the coloring at the end of a successful run undoes it.
        If txt_TaxRate.Text = "" Then
            txt_TaxRate.Text = "20"
        End If


        If txt_APY.Text = "" Then txt_APY.Text = "0"
        If txt_Deposit.Text = "" Then txt_Deposit.Text = "0"

        Try
            Dim Deposit As Single
            Dim APY As Single

            APY = Single.Parse(txt_APY.Text)
            ' The percentage becomes a fraction, so 5 becomes 0.05.
            APY = APY / 100

            ' Tax scales the rate down. With 5 and a 20 percent tax rate, 0.05 * 0.8 = 0.04.
            If Chk_taxes.Checked = True Then APY = APY * (1 - (Single.Parse(txt_TaxRate.Text) / 100))

            ' Editing the deposit text here fires txt_Deposit_TextChanged, which grays the fields
            ' and enables the button. The disable and black-color steps after the Try must stay
            ' last to undo that after a successful calculation.
            RemoveChar(txt_Deposit, "$")
            Deposit = Single.Parse(txt_Deposit.Text)

            Dim Result As Single
            ' This is simple interest with no compounding. A deposit of 1000 at 0.04 gives 40.00
            ' per year and 40 / 12 ≈ 3.33 per month.
            Result = Deposit * APY
            lbl_PerYearResultsDisplay.Text = "Per Year: " & Format(Result, "C")
            lbl_PerMonthResultsDisplay.Text = "Per Month: " & Format((Result / 12), "C")

        Catch ex As Exception
            ' Any parse failure lands here, such as "abc" or a blank tax rate with taxes checked.
            MsgBox("Unable to perform calculations." & vbCrLf & "Make sure all values entered are valid numbers.")
            ' The results no longer match the entries: leave them gray and Calculate enabled.
            txt_Deposit_TextChanged(0, e)
            Exit Sub
        End Try

        'Disable button
        btn_Calculate.Enabled = False
        'Change colors
        txt_Deposit.ForeColor = Color.Black
        txt_APY.ForeColor = Color.Black
        lbl_PerYearResultsDisplay.ForeColor = Color.Black
        lbl_PerMonthResultsDisplay.ForeColor = Color.Black
    End Sub

#End Region

#Region " Clear button "

    Private Sub btn_ClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ClearAll.Click
        ' These assignments fire the TextChanged handlers, which already gray everything. The
        ' explicit steps below repeat that.
        txt_APY.Text = "0"
        txt_Deposit.Text = "0"

        'Remove results
        lbl_PerYearResultsDisplay.Text = "Per Year: $0.00"
        lbl_PerMonthResultsDisplay.Text = "Per Month: $0.00"

        'Enable/disable button
        btn_Calculate.Enabled = True

        txt_Deposit.ForeColor = Color.Gray
        txt_APY.ForeColor = Color.Gray
        lbl_PerYearResultsDisplay.ForeColor = Color.Gray
        lbl_PerMonthResultsDisplay.ForeColor = Color.Gray
    End Sub

#End Region

#Region " Text value changes "


    Private Sub txt_Deposit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Deposit.TextChanged
        'Change colors
        btn_Calculate.Enabled = True

        txt_Deposit.ForeColor = Color.Gray
        txt_APY.ForeColor = Color.Gray
        lbl_PerYearResultsDisplay.ForeColor = Color.Gray
        lbl_PerMonthResultsDisplay.ForeColor = Color.Gray
    End Sub

    Private Sub txt_APY_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_APY.TextChanged
        'Change colors
        btn_Calculate.Enabled = True

        txt_Deposit.ForeColor = Color.Gray
        txt_APY.ForeColor = Color.Gray
        lbl_PerYearResultsDisplay.ForeColor = Color.Gray
        lbl_PerMonthResultsDisplay.ForeColor = Color.Gray
    End Sub

#End Region

    Private Sub Chk_taxes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_taxes.CheckedChanged
        btn_Calculate.Enabled = False
        ' Toggling taxes recalculates at once. The handler runs even though the button is
        ' disabled, because it is called directly. After a success the button stays disabled, and
        ' after a failure the catch block re-enables it.
        btn_Calculate_Click(0, e)
    End Sub

    Private Sub txt_TaxRate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_TaxRate.TextChanged
        'Change colors
        btn_Calculate.Enabled = True

        txt_Deposit.ForeColor = Color.Gray
        txt_APY.ForeColor = Color.Gray
        lbl_PerYearResultsDisplay.ForeColor = Color.Gray
        lbl_PerMonthResultsDisplay.ForeColor = Color.Gray
    End Sub

    Private Sub lbl_TaxRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_TaxRate.Click
        ' Clicking the label restores the default rate. Like typing a rate, this fires
        ' txt_TaxRate_TextChanged and marks the results stale.
        txt_TaxRate.Text = "20"
    End Sub
End Class
