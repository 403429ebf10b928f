<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPayroll1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbEmployee = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dtpSalaryDate = New System.Windows.Forms.DateTimePicker()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtBasicSalary = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtOvertime = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtAllowances = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtBonus = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtGrossPay = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtDeduction = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtCashAdvance = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtIncomeTax = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtPresentDays = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtFinalSalary = New System.Windows.Forms.TextBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Employee"
        '
        'cmbEmployee
        '
        Me.cmbEmployee.Location = New System.Drawing.Point(130, 20)
        Me.cmbEmployee.Name = "cmbEmployee"
        Me.cmbEmployee.Size = New System.Drawing.Size(540, 21)
        Me.cmbEmployee.TabIndex = 0
        Me.cmbEmployee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "From"
        '
        'dtpFrom
        '
        Me.dtpFrom.Location = New System.Drawing.Point(130, 50)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(200, 20)
        Me.dtpFrom.TabIndex = 1
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(360, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "To"
        '
        'dtpTo
        '
        Me.dtpTo.Location = New System.Drawing.Point(470, 50)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(200, 20)
        Me.dtpTo.TabIndex = 2
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 83)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Salary Date"
        '
        'dtpSalaryDate
        '
        Me.dtpSalaryDate.Location = New System.Drawing.Point(130, 80)
        Me.dtpSalaryDate.Name = "dtpSalaryDate"
        Me.dtpSalaryDate.Size = New System.Drawing.Size(200, 20)
        Me.dtpSalaryDate.TabIndex = 3
        Me.dtpSalaryDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(470, 78)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(200, 25)
        Me.btnCalculate.TabIndex = 4
        Me.btnCalculate.Text = "CALCULATE"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 133)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Basic Salary"
        '
        'txtBasicSalary
        '
        Me.txtBasicSalary.Location = New System.Drawing.Point(130, 130)
        Me.txtBasicSalary.Name = "txtBasicSalary"
        Me.txtBasicSalary.Size = New System.Drawing.Size(200, 20)
        Me.txtBasicSalary.TabIndex = 5
        Me.txtBasicSalary.ReadOnly = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(20, 163)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Overtime"
        '
        'txtOvertime
        '
        Me.txtOvertime.Location = New System.Drawing.Point(130, 160)
        Me.txtOvertime.Name = "txtOvertime"
        Me.txtOvertime.Size = New System.Drawing.Size(200, 20)
        Me.txtOvertime.TabIndex = 6
        Me.txtOvertime.ReadOnly = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(20, 193)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Allowances"
        '
        'txtAllowances
        '
        Me.txtAllowances.Location = New System.Drawing.Point(130, 190)
        Me.txtAllowances.Name = "txtAllowances"
        Me.txtAllowances.Size = New System.Drawing.Size(200, 20)
        Me.txtAllowances.TabIndex = 7
        Me.txtAllowances.ReadOnly = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(20, 223)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Bonus"
        '
        'txtBonus
        '
        Me.txtBonus.Location = New System.Drawing.Point(130, 220)
        Me.txtBonus.Name = "txtBonus"
        Me.txtBonus.Size = New System.Drawing.Size(200, 20)
        Me.txtBonus.TabIndex = 8
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(20, 253)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Gross Pay"
        '
        'txtGrossPay
        '
        Me.txtGrossPay.Location = New System.Drawing.Point(130, 250)
        Me.txtGrossPay.Name = "txtGrossPay"
        Me.txtGrossPay.Size = New System.Drawing.Size(200, 20)
        Me.txtGrossPay.TabIndex = 9
        Me.txtGrossPay.ReadOnly = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(360, 133)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Deduction"
        '
        'txtDeduction
        '
        Me.txtDeduction.Location = New System.Drawing.Point(470, 130)
        Me.txtDeduction.Name = "txtDeduction"
        Me.txtDeduction.Size = New System.Drawing.Size(200, 20)
        Me.txtDeduction.TabIndex = 10
        Me.txtDeduction.ReadOnly = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(360, 163)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Cash Advance"
        '
        'txtCashAdvance
        '
        Me.txtCashAdvance.Location = New System.Drawing.Point(470, 160)
        Me.txtCashAdvance.Name = "txtCashAdvance"
        Me.txtCashAdvance.Size = New System.Drawing.Size(200, 20)
        Me.txtCashAdvance.TabIndex = 11
        Me.txtCashAdvance.ReadOnly = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(360, 193)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Income Tax"
        '
        'txtIncomeTax
        '
        Me.txtIncomeTax.Location = New System.Drawing.Point(470, 190)
        Me.txtIncomeTax.Name = "txtIncomeTax"
        Me.txtIncomeTax.Size = New System.Drawing.Size(200, 20)
        Me.txtIncomeTax.TabIndex = 12
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(360, 223)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Days Present"
        '
        'txtPresentDays
        '
        Me.txtPresentDays.Location = New System.Drawing.Point(470, 220)
        Me.txtPresentDays.Name = "txtPresentDays"
        Me.txtPresentDays.Size = New System.Drawing.Size(200, 20)
        Me.txtPresentDays.TabIndex = 13
        Me.txtPresentDays.ReadOnly = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(360, 253)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Final Salary"
        '
        'txtFinalSalary
        '
        Me.txtFinalSalary.Location = New System.Drawing.Point(470, 250)
        Me.txtFinalSalary.Name = "txtFinalSalary"
        Me.txtFinalSalary.Size = New System.Drawing.Size(200, 20)
        Me.txtFinalSalary.TabIndex = 14
        Me.txtFinalSalary.ReadOnly = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(130, 290)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(90, 25)
        Me.btnSave.TabIndex = 15
        Me.btnSave.Text = "SAVE"
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(230, 290)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(90, 25)
        Me.btnReset.TabIndex = 16
        Me.btnReset.Text = "RESET"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(330, 290)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 25)
        Me.btnClose.TabIndex = 17
        Me.btnClose.Text = "CLOSE"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmPayroll1
        '
        Me.ClientSize = New System.Drawing.Size(700, 335)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbEmployee)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dtpFrom)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.dtpTo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.dtpSalaryDate)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtBasicSalary)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtOvertime)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtAllowances)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtBonus)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtGrossPay)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtDeduction)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtCashAdvance)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtIncomeTax)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtPresentDays)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtFinalSalary)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.btnClose)
        Me.Name = "frmPayroll1"
        Me.Text = "Payroll"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbEmployee As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dtpSalaryDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtBasicSalary As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtOvertime As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtAllowances As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtBonus As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtGrossPay As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtDeduction As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtCashAdvance As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtIncomeTax As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtPresentDays As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtFinalSalary As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
