<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCash
    Inherits Form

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
        Me.Label1 = New Label()
        Me.cmbEmployee = New ComboBox()
        Me.Label2 = New Label()
        Me.dtpDate = New DateTimePicker()
        Me.Label3 = New Label()
        Me.txtAmount = New TextBox()
        Me.Label4 = New Label()
        Me.txtRemarks = New TextBox()
        Me.btnSave = New Button()
        Me.btnReset = New Button()
        Me.btnClose = New Button()
        Me.ErrorProvider1 = New ErrorProvider(Me.components)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(20, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Employee"
        '
        'cmbEmployee
        '
        Me.cmbEmployee.Location = New Point(120, 20)
        Me.cmbEmployee.Name = "cmbEmployee"
        Me.cmbEmployee.DropDownStyle = ComboBoxStyle.DropDownList
        Me.cmbEmployee.Size = New Size(220, 20)
        Me.cmbEmployee.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New Point(20, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Date"
        '
        'dtpDate
        '
        Me.dtpDate.Location = New Point(120, 50)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Format = DateTimePickerFormat.Short
        Me.dtpDate.Size = New Size(220, 20)
        Me.dtpDate.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New Point(20, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Amount"
        '
        'txtAmount
        '
        Me.txtAmount.Location = New Point(120, 80)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New Size(220, 20)
        Me.txtAmount.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New Point(20, 113)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Remarks"
        '
        'txtRemarks
        '
        Me.txtRemarks.Location = New Point(120, 110)
        Me.txtRemarks.Name = "txtRemarks"
        Me.txtRemarks.Multiline = True
        Me.txtRemarks.Size = New Size(220, 60)
        Me.txtRemarks.TabIndex = 3
        '
        'btnSave
        '
        Me.btnSave.Location = New Point(120, 185)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New Size(70, 25)
        Me.btnSave.TabIndex = 4
        Me.btnSave.Text = "SAVE"
        '
        'btnReset
        '
        Me.btnReset.Location = New Point(195, 185)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New Size(70, 25)
        Me.btnReset.TabIndex = 5
        Me.btnReset.Text = "Reset"
        '
        'btnClose
        '
        Me.btnClose.Location = New Point(270, 185)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New Size(70, 25)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "Close"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmCash
        '
        Me.ClientSize = New Size(370, 230)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbEmployee)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dtpDate)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtAmount)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtRemarks)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.btnClose)
        Me.Name = "frmCash"
        Me.Text = "Cash Advance"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents cmbEmployee As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents dtpDate As DateTimePicker
    Friend WithEvents Label3 As Label
    Friend WithEvents txtAmount As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents txtRemarks As TextBox
    Friend WithEvents btnSave As Button
    Friend WithEvents btnReset As Button
    Friend WithEvents btnClose As Button
    Friend WithEvents ErrorProvider1 As ErrorProvider
End Class
