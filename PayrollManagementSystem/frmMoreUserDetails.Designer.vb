<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMoreUserDetails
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
        Me.txtEmpID = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtEmployeesName = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtQIDNumber = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dtpQIDExpiry = New System.Windows.Forms.DateTimePicker()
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
        Me.Label1.Text = "Employee ID"
        '
        'txtEmpID
        '
        Me.txtEmpID.Location = New System.Drawing.Point(120, 20)
        Me.txtEmpID.Name = "txtEmpID"
        Me.txtEmpID.ReadOnly = True
        Me.txtEmpID.Size = New System.Drawing.Size(80, 20)
        Me.txtEmpID.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Employee Name"
        '
        'txtEmployeesName
        '
        Me.txtEmployeesName.Location = New System.Drawing.Point(120, 50)
        Me.txtEmployeesName.Name = "txtEmployeesName"
        Me.txtEmployeesName.ReadOnly = True
        Me.txtEmployeesName.Size = New System.Drawing.Size(200, 20)
        Me.txtEmployeesName.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "QID Number"
        '
        'txtQIDNumber
        '
        Me.txtQIDNumber.Location = New System.Drawing.Point(120, 80)
        Me.txtQIDNumber.Name = "txtQIDNumber"
        Me.txtQIDNumber.Size = New System.Drawing.Size(200, 20)
        Me.txtQIDNumber.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 113)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "QID Expiry"
        '
        'dtpQIDExpiry
        '
        Me.dtpQIDExpiry.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpQIDExpiry.Location = New System.Drawing.Point(120, 110)
        Me.dtpQIDExpiry.Name = "dtpQIDExpiry"
        Me.dtpQIDExpiry.Size = New System.Drawing.Size(200, 20)
        Me.dtpQIDExpiry.TabIndex = 3
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(60, 150)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(80, 25)
        Me.btnSave.TabIndex = 4
        Me.btnSave.Text = "SAVE"
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(150, 150)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(80, 25)
        Me.btnReset.TabIndex = 5
        Me.btnReset.Text = "RESET"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(240, 150)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(80, 25)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "CLOSE"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmMoreUserDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 195)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.dtpQIDExpiry)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtQIDNumber)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtEmployeesName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtEmpID)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmMoreUserDetails"
        Me.Text = "More Details"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtEmpID As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtEmployeesName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtQIDNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dtpQIDExpiry As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
