Partial Class frmCalculate
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtResult As System.Windows.Forms.TextBox
    Friend WithEvents btnDivide As System.Windows.Forms.Button
    Friend WithEvents btnMultiply As System.Windows.Forms.Button
    Friend WithEvents btnSubtract As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents grpMachine As System.Windows.Forms.GroupBox
    Friend WithEvents radAddingMachine As System.Windows.Forms.RadioButton
    Friend WithEvents radCalculator As System.Windows.Forms.RadioButton
    Friend WithEvents lblNumber1 As System.Windows.Forms.Label
    Friend WithEvents lblNumber2 As System.Windows.Forms.Label
    Friend WithEvents lblResult As System.Windows.Forms.Label
    Private components As System.ComponentModel.Container = Nothing

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If (Not (components) Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents txtNumber1 As System.Windows.Forms.TextBox
    Friend WithEvents txtNumber2 As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblNumber1 = New System.Windows.Forms.Label
        Me.lblNumber2 = New System.Windows.Forms.Label
        Me.lblResult = New System.Windows.Forms.Label
        Me.btnDivide = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnMultiply = New System.Windows.Forms.Button
        Me.txtResult = New System.Windows.Forms.TextBox
        Me.btnSubtract = New System.Windows.Forms.Button
        Me.grpMachine = New System.Windows.Forms.GroupBox
        Me.radCalculator = New System.Windows.Forms.RadioButton
        Me.radAddingMachine = New System.Windows.Forms.RadioButton
        Me.txtNumber1 = New System.Windows.Forms.TextBox
        Me.txtNumber2 = New System.Windows.Forms.TextBox
        Me.grpMachine.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblNumber1
        '
        Me.lblNumber1.AutoSize = True
        Me.lblNumber1.Location = New System.Drawing.Point(44, 16)
        Me.lblNumber1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNumber1.Name = "lblNumber1"
        Me.lblNumber1.Size = New System.Drawing.Size(69, 13)
        Me.lblNumber1.TabIndex = 0
        Me.lblNumber1.Text = "First Number:"
        Me.lblNumber1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNumber2
        '
        Me.lblNumber2.AutoSize = True
        Me.lblNumber2.Location = New System.Drawing.Point(26, 43)
        Me.lblNumber2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNumber2.Name = "lblNumber2"
        Me.lblNumber2.Size = New System.Drawing.Size(87, 13)
        Me.lblNumber2.TabIndex = 2
        Me.lblNumber2.Text = "Second Number:"
        Me.lblNumber2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblResult
        '
        Me.lblResult.AutoSize = True
        Me.lblResult.Location = New System.Drawing.Point(20, 186)
        Me.lblResult.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.Size = New System.Drawing.Size(40, 13)
        Me.lblResult.TabIndex = 5
        Me.lblResult.Text = "Result:"
        Me.lblResult.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnDivide
        '
        Me.btnDivide.Font = New System.Drawing.Font("Symbol", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btnDivide.Location = New System.Drawing.Point(67, 59)
        Me.btnDivide.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnDivide.Name = "btnDivide"
        Me.btnDivide.Size = New System.Drawing.Size(30, 34)
        Me.btnDivide.TabIndex = 4
        Me.btnDivide.Text = "¸"
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(23, 19)
        Me.btnAdd.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(29, 34)
        Me.btnAdd.TabIndex = 0
        Me.btnAdd.Text = "+"
        '
        'btnMultiply
        '
        Me.btnMultiply.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMultiply.Location = New System.Drawing.Point(23, 59)
        Me.btnMultiply.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnMultiply.Name = "btnMultiply"
        Me.btnMultiply.Size = New System.Drawing.Size(29, 34)
        Me.btnMultiply.TabIndex = 3
        Me.btnMultiply.Text = "X"
        '
        'txtResult
        '
        Me.txtResult.Location = New System.Drawing.Point(67, 184)
        Me.txtResult.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtResult.Name = "txtResult"
        Me.txtResult.ReadOnly = True
        Me.txtResult.Size = New System.Drawing.Size(124, 20)
        Me.txtResult.TabIndex = 6
        '
        'btnSubtract
        '
        Me.btnSubtract.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSubtract.Location = New System.Drawing.Point(67, 19)
        Me.btnSubtract.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnSubtract.Name = "btnSubtract"
        Me.btnSubtract.Size = New System.Drawing.Size(30, 34)
        Me.btnSubtract.TabIndex = 1
        Me.btnSubtract.Text = "-"
        '
        'grpMachine
        '
        Me.grpMachine.Controls.Add(Me.radCalculator)
        Me.grpMachine.Controls.Add(Me.radAddingMachine)
        Me.grpMachine.Controls.Add(Me.btnSubtract)
        Me.grpMachine.Controls.Add(Me.btnAdd)
        Me.grpMachine.Controls.Add(Me.btnDivide)
        Me.grpMachine.Controls.Add(Me.btnMultiply)
        Me.grpMachine.Location = New System.Drawing.Point(10, 72)
        Me.grpMachine.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.grpMachine.Name = "grpMachine"
        Me.grpMachine.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.grpMachine.Size = New System.Drawing.Size(184, 96)
        Me.grpMachine.TabIndex = 4
        Me.grpMachine.TabStop = False
        Me.grpMachine.Text = "Machine"
        '
        'radCalculator
        '
        Me.radCalculator.AutoSize = True
        Me.radCalculator.Location = New System.Drawing.Point(115, 64)
        Me.radCalculator.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.radCalculator.Name = "radCalculator"
        Me.radCalculator.Size = New System.Drawing.Size(72, 17)
        Me.radCalculator.TabIndex = 5
        Me.radCalculator.Text = "Calculator"
        '
        'radAddingMachine
        '
        Me.radAddingMachine.Checked = True
        Me.radAddingMachine.Location = New System.Drawing.Point(115, 23)
        Me.radAddingMachine.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.radAddingMachine.Name = "radAddingMachine"
        Me.radAddingMachine.Size = New System.Drawing.Size(73, 33)
        Me.radAddingMachine.TabIndex = 2
        Me.radAddingMachine.TabStop = True
        Me.radAddingMachine.Text = "Adding Machine"
        '
        'txtNumber1
        '
        Me.txtNumber1.Location = New System.Drawing.Point(116, 13)
        Me.txtNumber1.Name = "txtNumber1"
        Me.txtNumber1.Size = New System.Drawing.Size(75, 20)
        Me.txtNumber1.TabIndex = 1
        '
        'txtNumber2
        '
        Me.txtNumber2.Location = New System.Drawing.Point(116, 40)
        Me.txtNumber2.Name = "txtNumber2"
        Me.txtNumber2.Size = New System.Drawing.Size(75, 20)
        Me.txtNumber2.TabIndex = 3
        '
        'frmCalculate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(205, 216)
        Me.Controls.Add(Me.txtNumber2)
        Me.Controls.Add(Me.txtNumber1)
        Me.Controls.Add(Me.grpMachine)
        Me.Controls.Add(Me.lblResult)
        Me.Controls.Add(Me.lblNumber2)
        Me.Controls.Add(Me.lblNumber1)
        Me.Controls.Add(Me.txtResult)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "frmCalculate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calculations"
        Me.grpMachine.ResumeLayout(False)
        Me.grpMachine.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
