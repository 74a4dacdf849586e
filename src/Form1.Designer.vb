<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LblEmName = New System.Windows.Forms.Label()
        Me.LblHrsWorked = New System.Windows.Forms.Label()
        Me.LblPPHr = New System.Windows.Forms.Label()
        Me.TxtPPHrs = New System.Windows.Forms.TextBox()
        Me.TxtHrsWorked = New System.Windows.Forms.TextBox()
        Me.TxtEmName = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RbFamRate = New System.Windows.Forms.RadioButton()
        Me.RdbSingRate = New System.Windows.Forms.RadioButton()
        Me.LblGross = New System.Windows.Forms.Label()
        Me.LblTaxRate = New System.Windows.Forms.Label()
        Me.LblNetPay = New System.Windows.Forms.Label()
        Me.LblPay = New System.Windows.Forms.Label()
        Me.LblRate = New System.Windows.Forms.Label()
        Me.LblNPay = New System.Windows.Forms.Label()
        Me.BtnCalculate = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.BtnClear = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LblEmName
        '
        Me.LblEmName.AutoSize = True
        Me.LblEmName.Location = New System.Drawing.Point(27, 36)
        Me.LblEmName.Name = "LblEmName"
        Me.LblEmName.Size = New System.Drawing.Size(84, 13)
        Me.LblEmName.TabIndex = 0
        Me.LblEmName.Text = "Employee Name"
        '
        'LblHrsWorked
        '
        Me.LblHrsWorked.AutoSize = True
        Me.LblHrsWorked.Location = New System.Drawing.Point(27, 62)
        Me.LblHrsWorked.Name = "LblHrsWorked"
        Me.LblHrsWorked.Size = New System.Drawing.Size(76, 13)
        Me.LblHrsWorked.TabIndex = 0
        Me.LblHrsWorked.Text = "Hours Worked"
        '
        'LblPPHr
        '
        Me.LblPPHr.AutoSize = True
        Me.LblPPHr.Location = New System.Drawing.Point(27, 88)
        Me.LblPPHr.Name = "LblPPHr"
        Me.LblPPHr.Size = New System.Drawing.Size(70, 13)
        Me.LblPPHr.TabIndex = 0
        Me.LblPPHr.Text = "Pay Per Hour"
        '
        'TxtPPHrs
        '
        Me.TxtPPHrs.Location = New System.Drawing.Point(157, 88)
        Me.TxtPPHrs.Name = "TxtPPHrs"
        Me.TxtPPHrs.Size = New System.Drawing.Size(100, 20)
        Me.TxtPPHrs.TabIndex = 1
        '
        'TxtHrsWorked
        '
        Me.TxtHrsWorked.Location = New System.Drawing.Point(157, 55)
        Me.TxtHrsWorked.Name = "TxtHrsWorked"
        Me.TxtHrsWorked.Size = New System.Drawing.Size(100, 20)
        Me.TxtHrsWorked.TabIndex = 1
        '
        'TxtEmName
        '
        Me.TxtEmName.Location = New System.Drawing.Point(157, 29)
        Me.TxtEmName.Name = "TxtEmName"
        Me.TxtEmName.Size = New System.Drawing.Size(100, 20)
        Me.TxtEmName.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RbFamRate)
        Me.GroupBox1.Controls.Add(Me.RdbSingRate)
        Me.GroupBox1.Location = New System.Drawing.Point(38, 156)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(100, 86)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tax Rate"
        '
        'RbFamRate
        '
        Me.RbFamRate.AutoSize = True
        Me.RbFamRate.Location = New System.Drawing.Point(4, 42)
        Me.RbFamRate.Name = "RbFamRate"
        Me.RbFamRate.Size = New System.Drawing.Size(80, 17)
        Me.RbFamRate.TabIndex = 1
        Me.RbFamRate.Text = "Family Rate"
        Me.RbFamRate.UseVisualStyleBackColor = True
        '
        'RdbSingRate
        '
        Me.RdbSingRate.AutoSize = True
        Me.RdbSingRate.Checked = True
        Me.RdbSingRate.Location = New System.Drawing.Point(4, 19)
        Me.RdbSingRate.Name = "RdbSingRate"
        Me.RdbSingRate.Size = New System.Drawing.Size(80, 17)
        Me.RdbSingRate.TabIndex = 0
        Me.RdbSingRate.TabStop = True
        Me.RdbSingRate.Text = "Single Rate"
        Me.RdbSingRate.UseVisualStyleBackColor = True
        '
        'LblGross
        '
        Me.LblGross.AutoSize = True
        Me.LblGross.Location = New System.Drawing.Point(32, 280)
        Me.LblGross.Name = "LblGross"
        Me.LblGross.Size = New System.Drawing.Size(58, 13)
        Me.LblGross.TabIndex = 3
        Me.LblGross.Text = "Gross Pay:"
        '
        'LblTaxRate
        '
        Me.LblTaxRate.AutoSize = True
        Me.LblTaxRate.Location = New System.Drawing.Point(32, 313)
        Me.LblTaxRate.Name = "LblTaxRate"
        Me.LblTaxRate.Size = New System.Drawing.Size(54, 13)
        Me.LblTaxRate.TabIndex = 3
        Me.LblTaxRate.Text = "Tax Rate:"
        '
        'LblNetPay
        '
        Me.LblNetPay.AutoSize = True
        Me.LblNetPay.Location = New System.Drawing.Point(32, 347)
        Me.LblNetPay.Name = "LblNetPay"
        Me.LblNetPay.Size = New System.Drawing.Size(48, 13)
        Me.LblNetPay.TabIndex = 3
        Me.LblNetPay.Text = "Net Pay:"
        '
        'LblPay
        '
        Me.LblPay.AutoSize = True
        Me.LblPay.Location = New System.Drawing.Point(119, 280)
        Me.LblPay.Name = "LblPay"
        Me.LblPay.Size = New System.Drawing.Size(39, 13)
        Me.LblPay.TabIndex = 3
        Me.LblPay.Text = "Label1"
        '
        'LblRate
        '
        Me.LblRate.AutoSize = True
        Me.LblRate.Location = New System.Drawing.Point(119, 313)
        Me.LblRate.Name = "LblRate"
        Me.LblRate.Size = New System.Drawing.Size(39, 13)
        Me.LblRate.TabIndex = 3
        Me.LblRate.Text = "Label1"
        '
        'LblNPay
        '
        Me.LblNPay.AutoSize = True
        Me.LblNPay.Location = New System.Drawing.Point(119, 347)
        Me.LblNPay.Name = "LblNPay"
        Me.LblNPay.Size = New System.Drawing.Size(39, 13)
        Me.LblNPay.TabIndex = 3
        Me.LblNPay.Text = "Label1"
        '
        'BtnCalculate
        '
        Me.BtnCalculate.Location = New System.Drawing.Point(10, 398)
        Me.BtnCalculate.Name = "BtnCalculate"
        Me.BtnCalculate.Size = New System.Drawing.Size(87, 23)
        Me.BtnCalculate.TabIndex = 4
        Me.BtnCalculate.Text = "Calculate"
        Me.BtnCalculate.UseVisualStyleBackColor = True
        '
        'BtnExit
        '
        Me.BtnExit.Location = New System.Drawing.Point(196, 398)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(87, 23)
        Me.BtnExit.TabIndex = 4
        Me.BtnExit.Text = "Exit"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'BtnClear
        '
        Me.BtnClear.Location = New System.Drawing.Point(103, 398)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(87, 23)
        Me.BtnClear.TabIndex = 4
        Me.BtnClear.Text = "Clear"
        Me.BtnClear.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 442)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnCalculate)
        Me.Controls.Add(Me.LblNetPay)
        Me.Controls.Add(Me.LblNPay)
        Me.Controls.Add(Me.LblRate)
        Me.Controls.Add(Me.LblPay)
        Me.Controls.Add(Me.LblTaxRate)
        Me.Controls.Add(Me.LblGross)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TxtEmName)
        Me.Controls.Add(Me.TxtHrsWorked)
        Me.Controls.Add(Me.TxtPPHrs)
        Me.Controls.Add(Me.LblPPHr)
        Me.Controls.Add(Me.LblHrsWorked)
        Me.Controls.Add(Me.LblEmName)
        Me.Name = "Form1"
        Me.Text = "PayRoll Calculator"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblEmName As System.Windows.Forms.Label
    Friend WithEvents LblHrsWorked As System.Windows.Forms.Label
    Friend WithEvents LblPPHr As System.Windows.Forms.Label
    Friend WithEvents TxtPPHrs As System.Windows.Forms.TextBox
    Friend WithEvents TxtHrsWorked As System.Windows.Forms.TextBox
    Friend WithEvents TxtEmName As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RbFamRate As System.Windows.Forms.RadioButton
    Friend WithEvents RdbSingRate As System.Windows.Forms.RadioButton
    Friend WithEvents LblGross As System.Windows.Forms.Label
    Friend WithEvents LblTaxRate As System.Windows.Forms.Label
    Friend WithEvents LblNetPay As System.Windows.Forms.Label
    Friend WithEvents LblPay As System.Windows.Forms.Label
    Friend WithEvents LblRate As System.Windows.Forms.Label
    Friend WithEvents LblNPay As System.Windows.Forms.Label
    Friend WithEvents BtnCalculate As System.Windows.Forms.Button
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents BtnClear As System.Windows.Forms.Button

End Class
