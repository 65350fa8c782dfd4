Partial Public Class Form2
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
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btn_Calculate As System.Windows.Forms.Button
    Friend WithEvents lbl_FutureValue As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents rad_Years As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Months As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_ResultsDisplay As System.Windows.Forms.Label
    Friend WithEvents txt_Time As System.Windows.Forms.TextBox
    Friend WithEvents txt_AnnualYield As System.Windows.Forms.TextBox
    Friend WithEvents txt_FutureValue As System.Windows.Forms.TextBox
    Friend WithEvents btn_ClearAll As System.Windows.Forms.Button
    Friend WithEvents pbox_Close As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form2))
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.rad_Years = New System.Windows.Forms.RadioButton
        Me.rad_Months = New System.Windows.Forms.RadioButton
        Me.lbl_ResultsDisplay = New System.Windows.Forms.Label
        Me.txt_Time = New System.Windows.Forms.TextBox
        Me.txt_AnnualYield = New System.Windows.Forms.TextBox
        Me.txt_FutureValue = New System.Windows.Forms.TextBox
        Me.btn_Calculate = New System.Windows.Forms.Button
        Me.lbl_FutureValue = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.btn_ClearAll = New System.Windows.Forms.Button
        Me.pbox_Close = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.rad_Years)
        Me.Panel3.Controls.Add(Me.rad_Months)
        Me.Panel3.Location = New System.Drawing.Point(238, 55)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(60, 38)
        Me.Panel3.TabIndex = 48
        '
        'rad_Years
        '
        Me.rad_Years.Checked = True
        Me.rad_Years.Location = New System.Drawing.Point(3, 18)
        Me.rad_Years.Name = "rad_Years"
        Me.rad_Years.Size = New System.Drawing.Size(56, 16)
        Me.rad_Years.TabIndex = 70
        Me.rad_Years.TabStop = True
        Me.rad_Years.Text = "Years"
        '
        'rad_Months
        '
        Me.rad_Months.Location = New System.Drawing.Point(3, 2)
        Me.rad_Months.Name = "rad_Months"
        Me.rad_Months.Size = New System.Drawing.Size(64, 16)
        Me.rad_Months.TabIndex = 60
        Me.rad_Months.Text = "Months"
        '
        'lbl_ResultsDisplay
        '
        Me.lbl_ResultsDisplay.BackColor = System.Drawing.Color.White
        Me.lbl_ResultsDisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_ResultsDisplay.Cursor = System.Windows.Forms.Cursors.No
        Me.lbl_ResultsDisplay.Location = New System.Drawing.Point(37, 130)
        Me.lbl_ResultsDisplay.Name = "lbl_ResultsDisplay"
        Me.lbl_ResultsDisplay.Size = New System.Drawing.Size(128, 23)
        Me.lbl_ResultsDisplay.TabIndex = 46
        Me.lbl_ResultsDisplay.Text = "$0.00"
        Me.lbl_ResultsDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_Time
        '
        Me.txt_Time.Location = New System.Drawing.Point(190, 63)
        Me.txt_Time.Name = "txt_Time"
        Me.txt_Time.Size = New System.Drawing.Size(40, 20)
        Me.txt_Time.TabIndex = 44
        Me.txt_Time.Text = "0"
        '
        'txt_AnnualYield
        '
        Me.txt_AnnualYield.Location = New System.Drawing.Point(126, 63)
        Me.txt_AnnualYield.Name = "txt_AnnualYield"
        Me.txt_AnnualYield.Size = New System.Drawing.Size(34, 20)
        Me.txt_AnnualYield.TabIndex = 43
        Me.txt_AnnualYield.Text = "0"
        '
        'txt_FutureValue
        '
        Me.txt_FutureValue.Location = New System.Drawing.Point(19, 61)
        Me.txt_FutureValue.Name = "txt_FutureValue"
        Me.txt_FutureValue.TabIndex = 42
        Me.txt_FutureValue.Text = "0"
        '
        'btn_Calculate
        '
        Me.btn_Calculate.BackColor = System.Drawing.Color.Lime
        Me.btn_Calculate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Calculate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Calculate.Location = New System.Drawing.Point(219, 104)
        Me.btn_Calculate.Name = "btn_Calculate"
        Me.btn_Calculate.TabIndex = 45
        Me.btn_Calculate.Text = "Calculate"
        '
        'lbl_FutureValue
        '
        Me.lbl_FutureValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_FutureValue.Location = New System.Drawing.Point(43, 19)
        Me.lbl_FutureValue.Name = "lbl_FutureValue"
        Me.lbl_FutureValue.Size = New System.Drawing.Size(56, 32)
        Me.lbl_FutureValue.TabIndex = 52
        Me.lbl_FutureValue.Text = "Future Value"
        Me.lbl_FutureValue.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(191, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 16)
        Me.Label4.TabIndex = 51
        Me.Label4.Text = "Time"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(122, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 28)
        Me.Label3.TabIndex = 50
        Me.Label3.Text = "Annual Yield"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(5, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(192, 16)
        Me.Label2.TabIndex = 49
        Me.Label2.Text = "Monthly Contribution Needed"
        '
        'btn_ClearAll
        '
        Me.btn_ClearAll.BackColor = System.Drawing.Color.Yellow
        Me.btn_ClearAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_ClearAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ClearAll.Location = New System.Drawing.Point(232, 138)
        Me.btn_ClearAll.Name = "btn_ClearAll"
        Me.btn_ClearAll.Size = New System.Drawing.Size(47, 20)
        Me.btn_ClearAll.TabIndex = 53
        Me.btn_ClearAll.Text = "Clear"
        '
        'pbox_Close
        '
        Me.pbox_Close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbox_Close.Image = CType(resources.GetObject("pbox_Close.Image"), System.Drawing.Image)
        Me.pbox_Close.Location = New System.Drawing.Point(295, 2)
        Me.pbox_Close.Name = "pbox_Close"
        Me.pbox_Close.Size = New System.Drawing.Size(15, 15)
        Me.pbox_Close.TabIndex = 54
        Me.pbox_Close.TabStop = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Location = New System.Drawing.Point(7, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(11, 16)
        Me.Label1.TabIndex = 55
        Me.Label1.Text = "$"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(160, 65)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(18, 16)
        Me.Label5.TabIndex = 56
        Me.Label5.Text = "%"
        '
        'Form2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(311, 166)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pbox_Close)
        Me.Controls.Add(Me.btn_ClearAll)
        Me.Controls.Add(Me.lbl_FutureValue)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.lbl_ResultsDisplay)
        Me.Controls.Add(Me.txt_Time)
        Me.Controls.Add(Me.txt_AnnualYield)
        Me.Controls.Add(Me.txt_FutureValue)
        Me.Controls.Add(Me.btn_Calculate)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Payment Needed (sinking fund)"
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
