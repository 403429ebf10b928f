<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListOfAllowances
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
        Me.dtpFrom = New DateTimePicker()
        Me.Label2 = New Label()
        Me.dtpTo = New DateTimePicker()
        Me.btnSearch = New Button()
        Me.DataGridView1 = New DataGridView()
        Me.lblTotal = New Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(20, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "From"
        '
        'dtpFrom
        '
        Me.dtpFrom.Format = DateTimePickerFormat.Short
        Me.dtpFrom.Location = New Point(60, 15)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New Size(110, 20)
        Me.dtpFrom.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New Point(185, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "To"
        '
        'dtpTo
        '
        Me.dtpTo.Format = DateTimePickerFormat.Short
        Me.dtpTo.Location = New Point(215, 15)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New Size(110, 20)
        Me.dtpTo.TabIndex = 1
        '
        'btnSearch
        '
        Me.btnSearch.Location = New Point(340, 13)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New Size(80, 25)
        Me.btnSearch.TabIndex = 2
        Me.btnSearch.Text = "Search"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) Or AnchorStyles.Left) Or AnchorStyles.Right), AnchorStyles)
        Me.DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.Location = New Point(20, 50)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New Size(640, 230)
        Me.DataGridView1.TabIndex = 3
        '
        'lblTotal
        '
        Me.lblTotal.Anchor = CType((AnchorStyles.Bottom Or AnchorStyles.Left), AnchorStyles)
        Me.lblTotal.AutoSize = True
        Me.lblTotal.Location = New Point(20, 292)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Text = "Total: 0.00"
        '
        'frmListOfAllowances
        '
        Me.ClientSize = New Size(680, 320)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dtpFrom)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dtpTo)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.lblTotal)
        Me.Name = "frmListOfAllowances"
        Me.Text = "List of Allowances"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents dtpFrom As DateTimePicker
    Friend WithEvents Label2 As Label
    Friend WithEvents dtpTo As DateTimePicker
    Friend WithEvents btnSearch As Button
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents lblTotal As Label
End Class
