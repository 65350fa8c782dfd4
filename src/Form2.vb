Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ' ZeroOut checks to see if the text box is empty or not, if it has no text in it then
    ' "0" is placed in the textbox to prevent a parse error when calculating
    Public Sub ZeroOut(ByVal box As TextBox)
        ' Only an empty box is filled in; a box holding only spaces still fails Double.Parse and
        ' reaches the Catch.
        If box.Text = ("") Then
            box.Text = ("0")
        End If
    End Sub

    ' RemoveChar deletes extra unwanted characters (ie:  a comma or dollarsign) that
    ' might be inputed into the textbox.  It takes the parameters "box" (textbox) and "character"
    Public Sub RemoveChar(ByVal box As TextBox, ByVal character As String)
        ' InStr counts from 1 while Remove counts from 0, hence the - 1; each pass removes one
        ' occurrence and raises TextChanged.
        Do While InStr(box.Text, character) <> 0
            box.Text = box.Text.Remove(InStr(box.Text, character) - 1, 1)
        Loop
    End Sub

    ' Gray sets the text color of the result to gray and enables the Calculate button
    ' when a value is changed, to tell the user that they must calculate for the new answer
    Public Sub gray()
        lbl_ResultsDisplay.ForeColor = Color.Gray
        lbl_ResultsDisplay.BackColor = Color.PaleGoldenrod
        btn_Calculate.Enabled = True
        btn_Calculate.BackColor = Color.Lime
    End Sub

    'Sets the text for the Results label back to black, if it hasn't already been
    Public Sub black()
        lbl_ResultsDisplay.ForeColor = Color.Black
        lbl_ResultsDisplay.BackColor = Color.White
        btn_Calculate.Enabled = False
        btn_Calculate.BackColor = Color.LawnGreen
    End Sub

    Private Sub btn_Calculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Calculate.Click

        ' The payment is FV * i / ((1 + i)^n - 1). Example: FV 1000, yield 12, time 12 months
        ' gives i = 0.01, P about 0.126825 and a payment of about $78.85.
        Dim i, P, n, FV As Double

        ' removes any dollar signs the user might have entered in the wrong box
        RemoveChar(txt_FutureValue, "$")
        ' Zeros out any boxes that are empty
        ZeroOut(txt_FutureValue)
        ZeroOut(txt_AnnualYield)
        ZeroOut(txt_Time)


        ' black() must come after RemoveChar and ZeroOut, since their edits raise TextChanged,
        ' which calls gray(); in the other order the result would stay gray and Calculate enabled.
        Try ' Try/Catch block prevents program from crashing when the user enters an invaild entry
            ' into a text box
            ' sets the text in lbl_ResultsDisplay back to black
            black()

            ' sets "n" (time in months)    as the value entered by the user into txt_Time
            ' if rad_Years is selected than the value is converted into  months ("n" *= 12)
            n = Double.Parse(txt_Time.Text)
            If rad_Years.Checked = True Then
                n *= 12
            End If

            ' sets  'i' (monthly interest rate) as the value entered by the user in percentage form
            ' divided by 100 to convert it to a regular (decimal) number.
            ' Than interest rate is divided again by the number of months in a year (12) to determine
            ' the monthly interest rate ( 1/12 year).
            i = Double.Parse(txt_AnnualYield.Text) / 100 / 12

            ' sets FV (future value) as the value entered by the user into txt_FutureValue
            FV = Double.Parse(txt_FutureValue.Text)

            ' (FV * i) is calculated once and stored in FVtimesi
            Dim FVtimesi As Double = FV * i

            ' Calculates the value for P, using the equation (1 + i)^n - 1
            P = (1 + i) ^ n - 1

            ' Avioids Dividing by 0 error that occurs in the next equation if P = 0 (happens when
            ' i = 0, which happens when the APR and/or years are set to 0

            'for this situation, with no yield the future value is paid in n equal parts, and
            'with no time a value of 0 is placed in the results label
            If P = 0 Then
                ' P is 0 when the yield or the time is 0; the "0" for no time is not formatted as
                ' currency like the other results.
                If n <> 0 Then
                    lbl_ResultsDisplay.Text = Format((FV / n), "C")
                Else
                    lbl_ResultsDisplay.Text = "0"
                End If
            Else
                ' Equation to calculate the answer
                Dim x As Double = FVtimesi / P

                ' Formats the answer x as currency ($0.00) and places this value in the results
                ' label (lbl_ResultsDisplay)
                lbl_ResultsDisplay.Text = Format((x), "C")

            End If

            ' The Catch coding determines the error message that is displayed to the user if a errror
            ' occurs during calculation
        Catch
            MsgBox("Unable to perform calculations." + vbCrLf + "Make sure all values entered are valid numbers.")
            ' the result no longer matches the entries: gray it and enable Calculate again
            gray()
        End Try
    End Sub

    Private Sub txt_FutureValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_FutureValue.TextChanged
        gray()
    End Sub

    Private Sub txt_AnnualYield_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_AnnualYield.TextChanged
        gray()
    End Sub

    Private Sub txt_Time_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Time.TextChanged
        gray()
    End Sub

    Private Sub rad_Months_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad_Months.CheckedChanged
        gray()
    End Sub

    Private Sub rad_Years_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad_Years.CheckedChanged
        gray()
    End Sub

    Private Sub btn_ClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ClearAll.Click
        ' Each assignment raises TextChanged, so clearing also grays the result and enables
        ' Calculate.
        txt_FutureValue.Text = ("0")
        txt_AnnualYield.Text = ("0")
        txt_Time.Text = ("0")
        lbl_ResultsDisplay.Text = ("")
    End Sub

    Private Sub pbox_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbox_Close.Click
        ' Hide keeps the form instance, so the entered values remain when it is shown again.
        Me.Hide()
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono takes the caption out of this captionless-sized window when it is created: size it again
        Me.ClientSize = New Size(311, 166)
    End Sub
End Class
