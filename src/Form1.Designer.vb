Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_StartingBalance1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_MonthlyContribution1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_AnnualYield1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Time1 As System.Windows.Forms.TextBox
    Friend WithEvents rad_Months1 As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_ResultsDisplay1 As System.Windows.Forms.Label
    Friend WithEvents lbl_ResultsDisplay2 As System.Windows.Forms.Label
    Friend WithEvents txt_time2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_AnnualYield2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_MonthlyContribution2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_StartingBalance2 As System.Windows.Forms.TextBox
    Friend WithEvents btn_Calculate As System.Windows.Forms.Button
    Friend WithEvents rad_Years3 As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Months3 As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_ResultsDisplay3 As System.Windows.Forms.Label
    Friend WithEvents txt_Time3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_AnnualYield3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_MonthlyContribution3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_StartingBalance3 As System.Windows.Forms.TextBox
    Friend WithEvents Rad_Years1 As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Years2 As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Months2 As System.Windows.Forms.RadioButton
    Friend WithEvents chk_Inflation As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_taxes As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_FutureValue As System.Windows.Forms.Label
    Friend WithEvents txt_TaxRate As System.Windows.Forms.TextBox
    Friend WithEvents txt_InflationRate As System.Windows.Forms.TextBox
    Friend WithEvents lbl_TaxRate As System.Windows.Forms.Label
    Friend WithEvents lbl_InflationRate As System.Windows.Forms.Label
    Friend WithEvents lbl_MessageDisplay As System.Windows.Forms.Label
    Friend WithEvents lbl_percent As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btn_ClearAll As System.Windows.Forms.Button
    Friend WithEvents btn_clear1 As System.Windows.Forms.Button
    Friend WithEvents btn_clear2 As System.Windows.Forms.Button
    Friend WithEvents btn_clear3 As System.Windows.Forms.Button
    Friend WithEvents btn_PaymentNeeded As System.Windows.Forms.Button
    Friend WithEvents lbl_Adjusted1 As System.Windows.Forms.Label
    Friend WithEvents lbl_Adjusted2 As System.Windows.Forms.Label
    Friend WithEvents lbl_Adjusted3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents btn_InterestIncome As System.Windows.Forms.Button
    Friend WithEvents btn_CarryDown1 As System.Windows.Forms.Button
    Friend WithEvents btn_CarryDown2 As System.Windows.Forms.Button
    Friend WithEvents btn_CarryDown8 As System.Windows.Forms.Button
    Friend WithEvents btn_CarryDown7 As System.Windows.Forms.Button
    Friend WithEvents btn_CarryDown6 As System.Windows.Forms.Button
    Friend WithEvents btn_CarryDown5 As System.Windows.Forms.Button
    Friend WithEvents btn_CarryDown4 As System.Windows.Forms.Button
    Friend WithEvents btn_CarryDown3 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.txt_StartingBalance1 = New System.Windows.Forms.TextBox
        Me.txt_MonthlyContribution1 = New System.Windows.Forms.TextBox
        Me.txt_AnnualYield1 = New System.Windows.Forms.TextBox
        Me.txt_Time1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lbl_ResultsDisplay1 = New System.Windows.Forms.Label
        Me.rad_Months1 = New System.Windows.Forms.RadioButton
        Me.Rad_Years1 = New System.Windows.Forms.RadioButton
        Me.rad_Years2 = New System.Windows.Forms.RadioButton
        Me.rad_Months2 = New System.Windows.Forms.RadioButton
        Me.lbl_ResultsDisplay2 = New System.Windows.Forms.Label
        Me.txt_time2 = New System.Windows.Forms.TextBox
        Me.txt_AnnualYield2 = New System.Windows.Forms.TextBox
        Me.txt_MonthlyContribution2 = New System.Windows.Forms.TextBox
        Me.txt_StartingBalance2 = New System.Windows.Forms.TextBox
        Me.btn_Calculate = New System.Windows.Forms.Button
        Me.rad_Years3 = New System.Windows.Forms.RadioButton
        Me.rad_Months3 = New System.Windows.Forms.RadioButton
        Me.lbl_ResultsDisplay3 = New System.Windows.Forms.Label
        Me.txt_Time3 = New System.Windows.Forms.TextBox
        Me.txt_AnnualYield3 = New System.Windows.Forms.TextBox
        Me.txt_MonthlyContribution3 = New System.Windows.Forms.TextBox
        Me.txt_StartingBalance3 = New System.Windows.Forms.TextBox
        Me.chk_Inflation = New System.Windows.Forms.CheckBox
        Me.Chk_taxes = New System.Windows.Forms.CheckBox
        Me.lbl_FutureValue = New System.Windows.Forms.Label
        Me.txt_TaxRate = New System.Windows.Forms.TextBox
        Me.txt_InflationRate = New System.Windows.Forms.TextBox
        Me.lbl_TaxRate = New System.Windows.Forms.Label
        Me.lbl_InflationRate = New System.Windows.Forms.Label
        Me.lbl_MessageDisplay = New System.Windows.Forms.Label
        Me.lbl_percent = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.btn_ClearAll = New System.Windows.Forms.Button
        Me.btn_clear1 = New System.Windows.Forms.Button
        Me.btn_clear2 = New System.Windows.Forms.Button
        Me.btn_clear3 = New System.Windows.Forms.Button
        Me.btn_PaymentNeeded = New System.Windows.Forms.Button
        Me.lbl_Adjusted1 = New System.Windows.Forms.Label
        Me.lbl_Adjusted2 = New System.Windows.Forms.Label
        Me.lbl_Adjusted3 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.btn_InterestIncome = New System.Windows.Forms.Button
        Me.btn_CarryDown1 = New System.Windows.Forms.Button
        Me.btn_CarryDown2 = New System.Windows.Forms.Button
        Me.btn_CarryDown8 = New System.Windows.Forms.Button
        Me.btn_CarryDown7 = New System.Windows.Forms.Button
        Me.btn_CarryDown6 = New System.Windows.Forms.Button
        Me.btn_CarryDown5 = New System.Windows.Forms.Button
        Me.btn_CarryDown4 = New System.Windows.Forms.Button
        Me.btn_CarryDown3 = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt_StartingBalance1
        '
        Me.txt_StartingBalance1.Location = New System.Drawing.Point(33, 53)
        Me.txt_StartingBalance1.Name = "txt_StartingBalance1"
        Me.txt_StartingBalance1.TabIndex = 1
        Me.txt_StartingBalance1.Text = "0"
        '
        'txt_MonthlyContribution1
        '
        Me.txt_MonthlyContribution1.Location = New System.Drawing.Point(160, 52)
        Me.txt_MonthlyContribution1.Name = "txt_MonthlyContribution1"
        Me.txt_MonthlyContribution1.TabIndex = 2
        Me.txt_MonthlyContribution1.Text = "0"
        '
        'txt_AnnualYield1
        '
        Me.txt_AnnualYield1.Location = New System.Drawing.Point(272, 52)
        Me.txt_AnnualYield1.Name = "txt_AnnualYield1"
        Me.txt_AnnualYield1.Size = New System.Drawing.Size(40, 20)
        Me.txt_AnnualYield1.TabIndex = 3
        Me.txt_AnnualYield1.Text = "0"
        '
        'txt_Time1
        '
        Me.txt_Time1.Location = New System.Drawing.Point(340, 52)
        Me.txt_Time1.Name = "txt_Time1"
        Me.txt_Time1.Size = New System.Drawing.Size(40, 20)
        Me.txt_Time1.TabIndex = 4
        Me.txt_Time1.Text = "0"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(57, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 32)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Starting Balance"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(168, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 32)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Monthly Contribution"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(269, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 29)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Annual Yield"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(340, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 24)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Time"
        '
        'lbl_ResultsDisplay1
        '
        Me.lbl_ResultsDisplay1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lbl_ResultsDisplay1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_ResultsDisplay1.Cursor = System.Windows.Forms.Cursors.No
        Me.lbl_ResultsDisplay1.Location = New System.Drawing.Point(456, 52)
        Me.lbl_ResultsDisplay1.Name = "lbl_ResultsDisplay1"
        Me.lbl_ResultsDisplay1.Size = New System.Drawing.Size(128, 23)
        Me.lbl_ResultsDisplay1.TabIndex = 8
        Me.lbl_ResultsDisplay1.Text = "$0.00"
        Me.lbl_ResultsDisplay1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rad_Months1
        '
        Me.rad_Months1.Location = New System.Drawing.Point(3, 1)
        Me.rad_Months1.Name = "rad_Months1"
        Me.rad_Months1.Size = New System.Drawing.Size(64, 16)
        Me.rad_Months1.TabIndex = 20
        Me.rad_Months1.Text = "Months"
        '
        'Rad_Years1
        '
        Me.Rad_Years1.Checked = True
        Me.Rad_Years1.Location = New System.Drawing.Point(3, 18)
        Me.Rad_Years1.Name = "Rad_Years1"
        Me.Rad_Years1.Size = New System.Drawing.Size(56, 16)
        Me.Rad_Years1.TabIndex = 30
        Me.Rad_Years1.TabStop = True
        Me.Rad_Years1.Text = "Years"
        '
        'rad_Years2
        '
        Me.rad_Years2.Checked = True
        Me.rad_Years2.Location = New System.Drawing.Point(3, 18)
        Me.rad_Years2.Name = "rad_Years2"
        Me.rad_Years2.Size = New System.Drawing.Size(56, 16)
        Me.rad_Years2.TabIndex = 50
        Me.rad_Years2.TabStop = True
        Me.rad_Years2.Text = "Years"
        '
        'rad_Months2
        '
        Me.rad_Months2.Location = New System.Drawing.Point(3, 2)
        Me.rad_Months2.Name = "rad_Months2"
        Me.rad_Months2.Size = New System.Drawing.Size(64, 16)
        Me.rad_Months2.TabIndex = 40
        Me.rad_Months2.Text = "Months"
        '
        'lbl_ResultsDisplay2
        '
        Me.lbl_ResultsDisplay2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lbl_ResultsDisplay2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_ResultsDisplay2.Cursor = System.Windows.Forms.Cursors.No
        Me.lbl_ResultsDisplay2.Location = New System.Drawing.Point(456, 100)
        Me.lbl_ResultsDisplay2.Name = "lbl_ResultsDisplay2"
        Me.lbl_ResultsDisplay2.Size = New System.Drawing.Size(128, 23)
        Me.lbl_ResultsDisplay2.TabIndex = 16
        Me.lbl_ResultsDisplay2.Text = "$0.00"
        Me.lbl_ResultsDisplay2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_time2
        '
        Me.txt_time2.Location = New System.Drawing.Point(340, 100)
        Me.txt_time2.Name = "txt_time2"
        Me.txt_time2.Size = New System.Drawing.Size(40, 20)
        Me.txt_time2.TabIndex = 8
        Me.txt_time2.Text = "0"
        '
        'txt_AnnualYield2
        '
        Me.txt_AnnualYield2.Location = New System.Drawing.Point(272, 100)
        Me.txt_AnnualYield2.Name = "txt_AnnualYield2"
        Me.txt_AnnualYield2.Size = New System.Drawing.Size(40, 20)
        Me.txt_AnnualYield2.TabIndex = 7
        Me.txt_AnnualYield2.Text = "0"
        '
        'txt_MonthlyContribution2
        '
        Me.txt_MonthlyContribution2.Location = New System.Drawing.Point(160, 100)
        Me.txt_MonthlyContribution2.Name = "txt_MonthlyContribution2"
        Me.txt_MonthlyContribution2.TabIndex = 6
        Me.txt_MonthlyContribution2.Text = "0"
        '
        'txt_StartingBalance2
        '
        Me.txt_StartingBalance2.Location = New System.Drawing.Point(33, 101)
        Me.txt_StartingBalance2.Name = "txt_StartingBalance2"
        Me.txt_StartingBalance2.TabIndex = 5
        Me.txt_StartingBalance2.Text = "0"
        '
        'btn_Calculate
        '
        Me.btn_Calculate.BackColor = System.Drawing.Color.Lime
        Me.btn_Calculate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Calculate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Calculate.Location = New System.Drawing.Point(500, 188)
        Me.btn_Calculate.Name = "btn_Calculate"
        Me.btn_Calculate.TabIndex = 13
        Me.btn_Calculate.Text = "Calculate"
        '
        'rad_Years3
        '
        Me.rad_Years3.Checked = True
        Me.rad_Years3.Location = New System.Drawing.Point(3, 18)
        Me.rad_Years3.Name = "rad_Years3"
        Me.rad_Years3.Size = New System.Drawing.Size(56, 16)
        Me.rad_Years3.TabIndex = 70
        Me.rad_Years3.TabStop = True
        Me.rad_Years3.Text = "Years"
        '
        'rad_Months3
        '
        Me.rad_Months3.Location = New System.Drawing.Point(3, 2)
        Me.rad_Months3.Name = "rad_Months3"
        Me.rad_Months3.Size = New System.Drawing.Size(64, 16)
        Me.rad_Months3.TabIndex = 60
        Me.rad_Months3.Text = "Months"
        '
        'lbl_ResultsDisplay3
        '
        Me.lbl_ResultsDisplay3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lbl_ResultsDisplay3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_ResultsDisplay3.Cursor = System.Windows.Forms.Cursors.No
        Me.lbl_ResultsDisplay3.Location = New System.Drawing.Point(456, 148)
        Me.lbl_ResultsDisplay3.Name = "lbl_ResultsDisplay3"
        Me.lbl_ResultsDisplay3.Size = New System.Drawing.Size(128, 23)
        Me.lbl_ResultsDisplay3.TabIndex = 23
        Me.lbl_ResultsDisplay3.Text = "$0.00"
        Me.lbl_ResultsDisplay3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_Time3
        '
        Me.txt_Time3.Location = New System.Drawing.Point(340, 148)
        Me.txt_Time3.Name = "txt_Time3"
        Me.txt_Time3.Size = New System.Drawing.Size(40, 20)
        Me.txt_Time3.TabIndex = 12
        Me.txt_Time3.Text = "0"
        '
        'txt_AnnualYield3
        '
        Me.txt_AnnualYield3.Location = New System.Drawing.Point(272, 148)
        Me.txt_AnnualYield3.Name = "txt_AnnualYield3"
        Me.txt_AnnualYield3.Size = New System.Drawing.Size(40, 20)
        Me.txt_AnnualYield3.TabIndex = 11
        Me.txt_AnnualYield3.Text = "0"
        '
        'txt_MonthlyContribution3
        '
        Me.txt_MonthlyContribution3.Location = New System.Drawing.Point(160, 148)
        Me.txt_MonthlyContribution3.Name = "txt_MonthlyContribution3"
        Me.txt_MonthlyContribution3.TabIndex = 10
        Me.txt_MonthlyContribution3.Text = "0"
        '
        'txt_StartingBalance3
        '
        Me.txt_StartingBalance3.Location = New System.Drawing.Point(33, 149)
        Me.txt_StartingBalance3.Name = "txt_StartingBalance3"
        Me.txt_StartingBalance3.TabIndex = 9
        Me.txt_StartingBalance3.Text = "0"
        '
        'chk_Inflation
        '
        Me.chk_Inflation.Location = New System.Drawing.Point(488, 283)
        Me.chk_Inflation.Name = "chk_Inflation"
        Me.chk_Inflation.Size = New System.Drawing.Size(120, 24)
        Me.chk_Inflation.TabIndex = 25
        Me.chk_Inflation.Text = "Adjust for inflation"
        '
        'Chk_taxes
        '
        Me.Chk_taxes.Location = New System.Drawing.Point(488, 259)
        Me.Chk_taxes.Name = "Chk_taxes"
        Me.Chk_taxes.TabIndex = 26
        Me.Chk_taxes.Text = "Adjust for taxes"
        '
        'lbl_FutureValue
        '
        Me.lbl_FutureValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_FutureValue.Location = New System.Drawing.Point(496, 4)
        Me.lbl_FutureValue.Name = "lbl_FutureValue"
        Me.lbl_FutureValue.Size = New System.Drawing.Size(56, 32)
        Me.lbl_FutureValue.TabIndex = 27
        Me.lbl_FutureValue.Text = "Future Value"
        Me.lbl_FutureValue.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txt_TaxRate
        '
        Me.txt_TaxRate.Location = New System.Drawing.Point(426, 259)
        Me.txt_TaxRate.Name = "txt_TaxRate"
        Me.txt_TaxRate.Size = New System.Drawing.Size(40, 20)
        Me.txt_TaxRate.TabIndex = 28
        Me.txt_TaxRate.Text = "20"
        '
        'txt_InflationRate
        '
        Me.txt_InflationRate.Location = New System.Drawing.Point(426, 283)
        Me.txt_InflationRate.Name = "txt_InflationRate"
        Me.txt_InflationRate.Size = New System.Drawing.Size(40, 20)
        Me.txt_InflationRate.TabIndex = 29
        Me.txt_InflationRate.Text = "4.0"
        '
        'lbl_TaxRate
        '
        Me.lbl_TaxRate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_TaxRate.Location = New System.Drawing.Point(339, 259)
        Me.lbl_TaxRate.Name = "lbl_TaxRate"
        Me.lbl_TaxRate.Size = New System.Drawing.Size(83, 23)
        Me.lbl_TaxRate.TabIndex = 30
        Me.lbl_TaxRate.Text = "Annual tax rate:"
        Me.lbl_TaxRate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_InflationRate
        '
        Me.lbl_InflationRate.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_InflationRate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_InflationRate.Location = New System.Drawing.Point(319, 283)
        Me.lbl_InflationRate.Name = "lbl_InflationRate"
        Me.lbl_InflationRate.Size = New System.Drawing.Size(107, 23)
        Me.lbl_InflationRate.TabIndex = 31
        Me.lbl_InflationRate.Text = "Annual inflation rate:"
        Me.lbl_InflationRate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_MessageDisplay
        '
        Me.lbl_MessageDisplay.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_MessageDisplay.Location = New System.Drawing.Point(-1, 204)
        Me.lbl_MessageDisplay.Name = "lbl_MessageDisplay"
        Me.lbl_MessageDisplay.Size = New System.Drawing.Size(328, 34)
        Me.lbl_MessageDisplay.TabIndex = 32
        Me.lbl_MessageDisplay.Text = "Enter desired values, then click 'Calculate.'"
        '
        'lbl_percent
        '
        Me.lbl_percent.Location = New System.Drawing.Point(467, 264)
        Me.lbl_percent.Name = "lbl_percent"
        Me.lbl_percent.Size = New System.Drawing.Size(16, 16)
        Me.lbl_percent.TabIndex = 34
        Me.lbl_percent.Text = "%"
        Me.lbl_percent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(466, 288)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 16)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "%"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Rad_Years1)
        Me.Panel1.Controls.Add(Me.rad_Months1)
        Me.Panel1.Location = New System.Drawing.Point(382, 44)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(56, 35)
        Me.Panel1.TabIndex = 21
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.rad_Months2)
        Me.Panel2.Controls.Add(Me.rad_Years2)
        Me.Panel2.Location = New System.Drawing.Point(382, 92)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(58, 35)
        Me.Panel2.TabIndex = 31
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.rad_Years3)
        Me.Panel3.Controls.Add(Me.rad_Months3)
        Me.Panel3.Location = New System.Drawing.Point(382, 140)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(60, 38)
        Me.Panel3.TabIndex = 41
        '
        'btn_ClearAll
        '
        Me.btn_ClearAll.BackColor = System.Drawing.Color.Yellow
        Me.btn_ClearAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_ClearAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ClearAll.Location = New System.Drawing.Point(508, 225)
        Me.btn_ClearAll.Name = "btn_ClearAll"
        Me.btn_ClearAll.Size = New System.Drawing.Size(65, 20)
        Me.btn_ClearAll.TabIndex = 38
        Me.btn_ClearAll.Text = "Clear All"
        '
        'btn_clear1
        '
        Me.btn_clear1.BackColor = System.Drawing.Color.Yellow
        Me.btn_clear1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_clear1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_clear1.Location = New System.Drawing.Point(1, 55)
        Me.btn_clear1.Name = "btn_clear1"
        Me.btn_clear1.Size = New System.Drawing.Size(17, 16)
        Me.btn_clear1.TabIndex = 42
        Me.btn_clear1.Text = "c"
        Me.btn_clear1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_clear2
        '
        Me.btn_clear2.BackColor = System.Drawing.Color.Yellow
        Me.btn_clear2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_clear2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_clear2.Location = New System.Drawing.Point(1, 103)
        Me.btn_clear2.Name = "btn_clear2"
        Me.btn_clear2.Size = New System.Drawing.Size(17, 16)
        Me.btn_clear2.TabIndex = 43
        Me.btn_clear2.Text = "c"
        Me.btn_clear2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_clear3
        '
        Me.btn_clear3.BackColor = System.Drawing.Color.Yellow
        Me.btn_clear3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_clear3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_clear3.Location = New System.Drawing.Point(1, 151)
        Me.btn_clear3.Name = "btn_clear3"
        Me.btn_clear3.Size = New System.Drawing.Size(17, 16)
        Me.btn_clear3.TabIndex = 44
        Me.btn_clear3.Text = "c"
        Me.btn_clear3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_PaymentNeeded
        '
        Me.btn_PaymentNeeded.BackColor = System.Drawing.Color.Lime
        Me.btn_PaymentNeeded.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_PaymentNeeded.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_PaymentNeeded.Location = New System.Drawing.Point(16, 277)
        Me.btn_PaymentNeeded.Name = "btn_PaymentNeeded"
        Me.btn_PaymentNeeded.Size = New System.Drawing.Size(86, 36)
        Me.btn_PaymentNeeded.TabIndex = 45
        Me.btn_PaymentNeeded.Text = "Contribution Needed"
        '
        'lbl_Adjusted1
        '
        Me.lbl_Adjusted1.Location = New System.Drawing.Point(584, 57)
        Me.lbl_Adjusted1.Name = "lbl_Adjusted1"
        Me.lbl_Adjusted1.Size = New System.Drawing.Size(24, 16)
        Me.lbl_Adjusted1.TabIndex = 46
        '
        'lbl_Adjusted2
        '
        Me.lbl_Adjusted2.Location = New System.Drawing.Point(584, 105)
        Me.lbl_Adjusted2.Name = "lbl_Adjusted2"
        Me.lbl_Adjusted2.Size = New System.Drawing.Size(24, 16)
        Me.lbl_Adjusted2.TabIndex = 47
        '
        'lbl_Adjusted3
        '
        Me.lbl_Adjusted3.Location = New System.Drawing.Point(584, 153)
        Me.lbl_Adjusted3.Name = "lbl_Adjusted3"
        Me.lbl_Adjusted3.Size = New System.Drawing.Size(24, 16)
        Me.lbl_Adjusted3.TabIndex = 48
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Location = New System.Drawing.Point(22, 103)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(11, 16)
        Me.Label6.TabIndex = 56
        Me.Label6.Text = "$"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.Location = New System.Drawing.Point(22, 151)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(11, 16)
        Me.Label7.TabIndex = 57
        Me.Label7.Text = "$"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.Location = New System.Drawing.Point(22, 54)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(11, 16)
        Me.Label8.TabIndex = 58
        Me.Label8.Text = "$"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label9.Location = New System.Drawing.Point(149, 102)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(11, 16)
        Me.Label9.TabIndex = 59
        Me.Label9.Text = "$"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label10.Location = New System.Drawing.Point(150, 149)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(11, 16)
        Me.Label10.TabIndex = 60
        Me.Label10.Text = "$"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label11.Location = New System.Drawing.Point(150, 54)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(11, 16)
        Me.Label11.TabIndex = 61
        Me.Label11.Text = "$"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label12.Location = New System.Drawing.Point(312, 102)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(14, 16)
        Me.Label12.TabIndex = 62
        Me.Label12.Text = "%"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label13.Location = New System.Drawing.Point(312, 151)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(14, 16)
        Me.Label13.TabIndex = 63
        Me.Label13.Text = "%"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label14.Location = New System.Drawing.Point(312, 55)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(14, 16)
        Me.Label14.TabIndex = 64
        Me.Label14.Text = "%"
        '
        'btn_InterestIncome
        '
        Me.btn_InterestIncome.BackColor = System.Drawing.Color.Lime
        Me.btn_InterestIncome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_InterestIncome.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_InterestIncome.Location = New System.Drawing.Point(111, 278)
        Me.btn_InterestIncome.Name = "btn_InterestIncome"
        Me.btn_InterestIncome.Size = New System.Drawing.Size(61, 35)
        Me.btn_InterestIncome.TabIndex = 65
        Me.btn_InterestIncome.Text = "Interest Income"
        '
        'btn_CarryDown1
        '
        Me.btn_CarryDown1.BackColor = System.Drawing.SystemColors.Control
        Me.btn_CarryDown1.BackgroundImage = CType(resources.GetObject("btn_CarryDown1.BackgroundImage"), System.Drawing.Image)
        Me.btn_CarryDown1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_CarryDown1.Location = New System.Drawing.Point(76, 79)
        Me.btn_CarryDown1.Name = "btn_CarryDown1"
        Me.btn_CarryDown1.Size = New System.Drawing.Size(15, 15)
        Me.btn_CarryDown1.TabIndex = 66
        '
        'btn_CarryDown2
        '
        Me.btn_CarryDown2.BackColor = System.Drawing.SystemColors.Control
        Me.btn_CarryDown2.BackgroundImage = CType(resources.GetObject("btn_CarryDown2.BackgroundImage"), System.Drawing.Image)
        Me.btn_CarryDown2.Location = New System.Drawing.Point(204, 80)
        Me.btn_CarryDown2.Name = "btn_CarryDown2"
        Me.btn_CarryDown2.Size = New System.Drawing.Size(15, 15)
        Me.btn_CarryDown2.TabIndex = 67
        '
        'btn_CarryDown8
        '
        Me.btn_CarryDown8.BackgroundImage = CType(resources.GetObject("btn_CarryDown8.BackgroundImage"), System.Drawing.Image)
        Me.btn_CarryDown8.Location = New System.Drawing.Point(352, 128)
        Me.btn_CarryDown8.Name = "btn_CarryDown8"
        Me.btn_CarryDown8.Size = New System.Drawing.Size(15, 15)
        Me.btn_CarryDown8.TabIndex = 68
        '
        'btn_CarryDown7
        '
        Me.btn_CarryDown7.BackgroundImage = CType(resources.GetObject("btn_CarryDown7.BackgroundImage"), System.Drawing.Image)
        Me.btn_CarryDown7.Location = New System.Drawing.Point(284, 128)
        Me.btn_CarryDown7.Name = "btn_CarryDown7"
        Me.btn_CarryDown7.Size = New System.Drawing.Size(15, 15)
        Me.btn_CarryDown7.TabIndex = 69
        '
        'btn_CarryDown6
        '
        Me.btn_CarryDown6.BackgroundImage = CType(resources.GetObject("btn_CarryDown6.BackgroundImage"), System.Drawing.Image)
        Me.btn_CarryDown6.Location = New System.Drawing.Point(204, 127)
        Me.btn_CarryDown6.Name = "btn_CarryDown6"
        Me.btn_CarryDown6.Size = New System.Drawing.Size(15, 15)
        Me.btn_CarryDown6.TabIndex = 70
        '
        'btn_CarryDown5
        '
        Me.btn_CarryDown5.BackgroundImage = CType(resources.GetObject("btn_CarryDown5.BackgroundImage"), System.Drawing.Image)
        Me.btn_CarryDown5.Location = New System.Drawing.Point(76, 129)
        Me.btn_CarryDown5.Name = "btn_CarryDown5"
        Me.btn_CarryDown5.Size = New System.Drawing.Size(15, 15)
        Me.btn_CarryDown5.TabIndex = 71
        '
        'btn_CarryDown4
        '
        Me.btn_CarryDown4.BackgroundImage = CType(resources.GetObject("btn_CarryDown4.BackgroundImage"), System.Drawing.Image)
        Me.btn_CarryDown4.Location = New System.Drawing.Point(352, 78)
        Me.btn_CarryDown4.Name = "btn_CarryDown4"
        Me.btn_CarryDown4.Size = New System.Drawing.Size(15, 15)
        Me.btn_CarryDown4.TabIndex = 72
        '
        'btn_CarryDown3
        '
        Me.btn_CarryDown3.BackgroundImage = CType(resources.GetObject("btn_CarryDown3.BackgroundImage"), System.Drawing.Image)
        Me.btn_CarryDown3.Location = New System.Drawing.Point(285, 78)
        Me.btn_CarryDown3.Name = "btn_CarryDown3"
        Me.btn_CarryDown3.Size = New System.Drawing.Size(15, 15)
        Me.btn_CarryDown3.TabIndex = 73
        '
        'Label15
        '
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(196, 264)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(108, 32)
        Me.Label15.TabIndex = 74
        Me.Label15.Text = "Be sure to visit the Financial Page at"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(193, 299)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(104, 15)
        Me.LinkLabel1.TabIndex = 75
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Sellarel.example"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(607, 323)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.btn_CarryDown3)
        Me.Controls.Add(Me.btn_CarryDown4)
        Me.Controls.Add(Me.btn_CarryDown5)
        Me.Controls.Add(Me.btn_CarryDown6)
        Me.Controls.Add(Me.btn_CarryDown7)
        Me.Controls.Add(Me.btn_CarryDown8)
        Me.Controls.Add(Me.btn_CarryDown2)
        Me.Controls.Add(Me.btn_CarryDown1)
        Me.Controls.Add(Me.btn_InterestIncome)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lbl_Adjusted3)
        Me.Controls.Add(Me.lbl_Adjusted2)
        Me.Controls.Add(Me.lbl_Adjusted1)
        Me.Controls.Add(Me.btn_PaymentNeeded)
        Me.Controls.Add(Me.btn_clear3)
        Me.Controls.Add(Me.btn_clear2)
        Me.Controls.Add(Me.btn_clear1)
        Me.Controls.Add(Me.btn_ClearAll)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lbl_percent)
        Me.Controls.Add(Me.lbl_MessageDisplay)
        Me.Controls.Add(Me.lbl_InflationRate)
        Me.Controls.Add(Me.lbl_TaxRate)
        Me.Controls.Add(Me.txt_InflationRate)
        Me.Controls.Add(Me.txt_TaxRate)
        Me.Controls.Add(Me.lbl_FutureValue)
        Me.Controls.Add(Me.Chk_taxes)
        Me.Controls.Add(Me.chk_Inflation)
        Me.Controls.Add(Me.lbl_ResultsDisplay3)
        Me.Controls.Add(Me.txt_Time3)
        Me.Controls.Add(Me.txt_AnnualYield3)
        Me.Controls.Add(Me.txt_MonthlyContribution3)
        Me.Controls.Add(Me.txt_StartingBalance3)
        Me.Controls.Add(Me.btn_Calculate)
        Me.Controls.Add(Me.lbl_ResultsDisplay2)
        Me.Controls.Add(Me.txt_time2)
        Me.Controls.Add(Me.txt_AnnualYield2)
        Me.Controls.Add(Me.txt_MonthlyContribution2)
        Me.Controls.Add(Me.txt_StartingBalance2)
        Me.Controls.Add(Me.lbl_ResultsDisplay1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txt_Time1)
        Me.Controls.Add(Me.txt_AnnualYield1)
        Me.Controls.Add(Me.txt_MonthlyContribution1)
        Me.Controls.Add(Me.txt_StartingBalance1)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(632, 352)
        Me.Name = "Form1"
        Me.Text = "Future Value    v. 2.13.07     By K. Bridario   (Sellarel.example)"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
