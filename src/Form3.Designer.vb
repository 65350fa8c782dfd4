<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents pbox_Close As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_ClearAll As System.Windows.Forms.Button
    Friend WithEvents lbl_FutureValue As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btn_Calculate As System.Windows.Forms.Button
    Friend WithEvents lbl_PerYearResultsDisplay As System.Windows.Forms.Label
    Friend WithEvents lbl_percent As System.Windows.Forms.Label
    Friend WithEvents lbl_TaxRate As System.Windows.Forms.Label
    Friend WithEvents txt_TaxRate As System.Windows.Forms.TextBox
    Friend WithEvents Chk_taxes As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_PerMonthResultsDisplay As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txt_Deposit As System.Windows.Forms.TextBox
    Friend WithEvents txt_APY As System.Windows.Forms.TextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form3))
        Me.pbox_Close = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btn_ClearAll = New System.Windows.Forms.Button()
        Me.lbl_FutureValue = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_PerYearResultsDisplay = New System.Windows.Forms.Label()
        Me.txt_APY = New System.Windows.Forms.TextBox()
        Me.txt_Deposit = New System.Windows.Forms.TextBox()
        Me.btn_Calculate = New System.Windows.Forms.Button()
        Me.lbl_percent = New System.Windows.Forms.Label()
        Me.lbl_TaxRate = New System.Windows.Forms.Label()
        Me.txt_TaxRate = New System.Windows.Forms.TextBox()
        Me.Chk_taxes = New System.Windows.Forms.CheckBox()
        Me.lbl_PerMonthResultsDisplay = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'pbox_Close
        '
        Me.pbox_Close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbox_Close.Image = CType(resources.GetObject("pbox_Close.Image"), System.Drawing.Image)
        Me.pbox_Close.Location = New System.Drawing.Point(207, 1)
        Me.pbox_Close.Name = "pbox_Close"
        Me.pbox_Close.Size = New System.Drawing.Size(15, 15)
        Me.pbox_Close.TabIndex = 55
        Me.pbox_Close.TabStop = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(176, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(18, 16)
        Me.Label5.TabIndex = 69
        Me.Label5.Text = "%"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Location = New System.Drawing.Point(8, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(11, 16)
        Me.Label1.TabIndex = 68
        Me.Label1.Text = "$"
        '
        'btn_ClearAll
        '
        Me.btn_ClearAll.BackColor = System.Drawing.Color.Yellow
        Me.btn_ClearAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_ClearAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ClearAll.Location = New System.Drawing.Point(118, 76)
        Me.btn_ClearAll.Name = "btn_ClearAll"
        Me.btn_ClearAll.Size = New System.Drawing.Size(45, 20)
        Me.btn_ClearAll.TabIndex = 67
        Me.btn_ClearAll.Text = "Clear"
        '
        'lbl_FutureValue
        '
        Me.lbl_FutureValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_FutureValue.Location = New System.Drawing.Point(32, 8)
        Me.lbl_FutureValue.Name = "lbl_FutureValue"
        Me.lbl_FutureValue.Size = New System.Drawing.Size(74, 32)
        Me.lbl_FutureValue.TabIndex = 66
        Me.lbl_FutureValue.Text = "Amount deposited"
        Me.lbl_FutureValue.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(128, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 16)
        Me.Label3.TabIndex = 64
        Me.Label3.Text = "APY"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 153)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 16)
        Me.Label2.TabIndex = 63
        Me.Label2.Text = "Interest Income:"
        '
        'lbl_PerYearResultsDisplay
        '
        Me.lbl_PerYearResultsDisplay.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_PerYearResultsDisplay.Cursor = System.Windows.Forms.Cursors.No
        Me.lbl_PerYearResultsDisplay.Location = New System.Drawing.Point(9, 177)
        Me.lbl_PerYearResultsDisplay.Name = "lbl_PerYearResultsDisplay"
        Me.lbl_PerYearResultsDisplay.Size = New System.Drawing.Size(256, 16)
        Me.lbl_PerYearResultsDisplay.TabIndex = 61
        Me.lbl_PerYearResultsDisplay.Text = "Per Year: $0.00"
        Me.lbl_PerYearResultsDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_APY
        '
        Me.txt_APY.Location = New System.Drawing.Point(136, 40)
        Me.txt_APY.MaxLength = 5
        Me.txt_APY.Name = "txt_APY"
        Me.txt_APY.Size = New System.Drawing.Size(45, 20)
        Me.txt_APY.TabIndex = 58
        Me.txt_APY.Text = "0"
        '
        'txt_Deposit
        '
        Me.txt_Deposit.Location = New System.Drawing.Point(24, 40)
        Me.txt_Deposit.MaxLength = 14
        Me.txt_Deposit.Name = "txt_Deposit"
        Me.txt_Deposit.Size = New System.Drawing.Size(94, 20)
        Me.txt_Deposit.TabIndex = 57
        Me.txt_Deposit.Text = "0"
        '
        'btn_Calculate
        '
        Me.btn_Calculate.BackColor = System.Drawing.Color.Lime
        Me.btn_Calculate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Calculate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Calculate.Location = New System.Drawing.Point(32, 72)
        Me.btn_Calculate.Name = "btn_Calculate"
        Me.btn_Calculate.TabIndex = 60
        Me.btn_Calculate.Text = "Calculate"
        '
        'lbl_percent
        '
        Me.lbl_percent.Location = New System.Drawing.Point(91, 111)
        Me.lbl_percent.Name = "lbl_percent"
        Me.lbl_percent.Size = New System.Drawing.Size(16, 16)
        Me.lbl_percent.TabIndex = 73
        Me.lbl_percent.Text = "%"
        Me.lbl_percent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_TaxRate
        '
        Me.lbl_TaxRate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_TaxRate.Location = New System.Drawing.Point(4, 108)
        Me.lbl_TaxRate.Name = "lbl_TaxRate"
        Me.lbl_TaxRate.Size = New System.Drawing.Size(47, 25)
        Me.lbl_TaxRate.TabIndex = 72
        Me.lbl_TaxRate.Text = "Annual tax rate"
        Me.lbl_TaxRate.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txt_TaxRate
        '
        Me.txt_TaxRate.Location = New System.Drawing.Point(51, 111)
        Me.txt_TaxRate.Name = "txt_TaxRate"
        Me.txt_TaxRate.Size = New System.Drawing.Size(40, 20)
        Me.txt_TaxRate.TabIndex = 71
        Me.txt_TaxRate.Text = "20"
        '
        'Chk_taxes
        '
        Me.Chk_taxes.Location = New System.Drawing.Point(115, 111)
        Me.Chk_taxes.Name = "Chk_taxes"
        Me.Chk_taxes.TabIndex = 70
        Me.Chk_taxes.Text = "Adjust for taxes"
        '
        'lbl_PerMonthResultsDisplay
        '
        Me.lbl_PerMonthResultsDisplay.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_PerMonthResultsDisplay.Cursor = System.Windows.Forms.Cursors.No
        Me.lbl_PerMonthResultsDisplay.Location = New System.Drawing.Point(9, 201)
        Me.lbl_PerMonthResultsDisplay.Name = "lbl_PerMonthResultsDisplay"
        Me.lbl_PerMonthResultsDisplay.Size = New System.Drawing.Size(256, 16)
        Me.lbl_PerMonthResultsDisplay.TabIndex = 74
        Me.lbl_PerMonthResultsDisplay.Text = "Per Month: $0.00"
        Me.lbl_PerMonthResultsDisplay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Form3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(222, 228)
        Me.ControlBox = False
        Me.Controls.Add(Me.lbl_PerMonthResultsDisplay)
        Me.Controls.Add(Me.lbl_percent)
        Me.Controls.Add(Me.lbl_TaxRate)
        Me.Controls.Add(Me.txt_TaxRate)
        Me.Controls.Add(Me.Chk_taxes)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_ClearAll)
        Me.Controls.Add(Me.lbl_FutureValue)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbl_PerYearResultsDisplay)
        Me.Controls.Add(Me.txt_APY)
        Me.Controls.Add(Me.txt_Deposit)
        Me.Controls.Add(Me.btn_Calculate)
        Me.Controls.Add(Me.pbox_Close)
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Interest Income"
        Me.ResumeLayout(False)

    End Sub

#End Region
End Class
