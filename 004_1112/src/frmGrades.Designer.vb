<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGrades
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents lblFinal As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblSSN As System.Windows.Forms.Label
    Friend WithEvents lblMidterm As System.Windows.Forms.Label
    Friend WithEvents btnQuit As System.Windows.Forms.Button
    Friend WithEvents btnDisplay As System.Windows.Forms.Button
    Friend WithEvents btnEnter As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.Container

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnDisplay = New System.Windows.Forms.Button
        Me.lblMidterm = New System.Windows.Forms.Label
        Me.btnEnter = New System.Windows.Forms.Button
        Me.lblName = New System.Windows.Forms.Label
        Me.lblSSN = New System.Windows.Forms.Label
        Me.btnQuit = New System.Windows.Forms.Button
        Me.lblFinal = New System.Windows.Forms.Label
        Me.mtxtSSN = New System.Windows.Forms.MaskedTextBox
        Me.txtName = New System.Windows.Forms.TextBox
        Me.txtMidterm = New System.Windows.Forms.TextBox
        Me.txtFinal = New System.Windows.Forms.TextBox
        Me.dgvGrades = New System.Windows.Forms.DataGridView
        Me.SuspendLayout()
        '
        'btnDisplay
        '
        Me.btnDisplay.Location = New System.Drawing.Point(123, 61)
        Me.btnDisplay.Name = "btnDisplay"
        Me.btnDisplay.Size = New System.Drawing.Size(117, 32)
        Me.btnDisplay.TabIndex = 9
        Me.btnDisplay.Text = "&Display Grade"
        '
        'lblMidterm
        '
        Me.lblMidterm.AutoSize = True
        Me.lblMidterm.Location = New System.Drawing.Point(130, 39)
        Me.lblMidterm.Name = "lblMidterm"
        Me.lblMidterm.Size = New System.Drawing.Size(47, 13)
        Me.lblMidterm.TabIndex = 4
        Me.lblMidterm.Text = "Midterm:"
        '
        'btnEnter
        '
        Me.btnEnter.Location = New System.Drawing.Point(9, 61)
        Me.btnEnter.Name = "btnEnter"
        Me.btnEnter.Size = New System.Drawing.Size(107, 32)
        Me.btnEnter.TabIndex = 8
        Me.btnEnter.Text = "&Enter Information"
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(9, 13)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(38, 13)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "Name:"
        '
        'lblSSN
        '
        Me.lblSSN.AutoSize = True
        Me.lblSSN.Location = New System.Drawing.Point(9, 40)
        Me.lblSSN.Margin = New System.Windows.Forms.Padding(3, 3, 2, 3)
        Me.lblSSN.Name = "lblSSN"
        Me.lblSSN.Size = New System.Drawing.Size(32, 13)
        Me.lblSSN.TabIndex = 2
        Me.lblSSN.Text = "SSN:"
        '
        'btnQuit
        '
        Me.btnQuit.Location = New System.Drawing.Point(245, 62)
        Me.btnQuit.Margin = New System.Windows.Forms.Padding(3, 2, 3, 3)
        Me.btnQuit.Name = "btnQuit"
        Me.btnQuit.Size = New System.Drawing.Size(74, 32)
        Me.btnQuit.TabIndex = 10
        Me.btnQuit.Text = "&Quit"
        '
        'lblFinal
        '
        Me.lblFinal.AutoSize = True
        Me.lblFinal.Location = New System.Drawing.Point(256, 40)
        Me.lblFinal.Margin = New System.Windows.Forms.Padding(3, 3, 2, 3)
        Me.lblFinal.Name = "lblFinal"
        Me.lblFinal.Size = New System.Drawing.Size(32, 13)
        Me.lblFinal.TabIndex = 6
        Me.lblFinal.Text = "Final:"
        '
        'mtxtSSN
        '
        Me.mtxtSSN.Location = New System.Drawing.Point(43, 36)
        Me.mtxtSSN.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.mtxtSSN.Mask = "000-00-0000"
        Me.mtxtSSN.Name = "mtxtSSN"
        Me.mtxtSSN.Size = New System.Drawing.Size(77, 20)
        Me.mtxtSSN.TabIndex = 3
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(49, 11)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(270, 20)
        Me.txtName.TabIndex = 1
        '
        'txtMidterm
        '
        Me.txtMidterm.Location = New System.Drawing.Point(177, 37)
        Me.txtMidterm.Name = "txtMidterm"
        Me.txtMidterm.Size = New System.Drawing.Size(28, 20)
        Me.txtMidterm.TabIndex = 5
        '
        'txtFinal
        '
        Me.txtFinal.Location = New System.Drawing.Point(290, 39)
        Me.txtFinal.Name = "txtFinal"
        Me.txtFinal.Size = New System.Drawing.Size(29, 20)
        Me.txtFinal.TabIndex = 7
        '
        'dgvGrades
        '
        Me.dgvGrades.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvGrades.Location = New System.Drawing.Point(12, 100)
        Me.dgvGrades.Name = "dgvGrades"
        Me.dgvGrades.RowHeadersVisible = False
        Me.dgvGrades.Size = New System.Drawing.Size(303, 45)
        Me.dgvGrades.TabIndex = 11
        '
        'frmGrades
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(327, 157)
        Me.Controls.Add(Me.dgvGrades)
        Me.Controls.Add(Me.txtFinal)
        Me.Controls.Add(Me.txtMidterm)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.mtxtSSN)
        Me.Controls.Add(Me.btnQuit)
        Me.Controls.Add(Me.btnDisplay)
        Me.Controls.Add(Me.btnEnter)
        Me.Controls.Add(Me.lblFinal)
        Me.Controls.Add(Me.lblMidterm)
        Me.Controls.Add(Me.lblSSN)
        Me.Controls.Add(Me.lblName)
        Me.Name = "frmGrades"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Semester Grade"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mtxtSSN As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtMidterm As System.Windows.Forms.TextBox
    Friend WithEvents txtFinal As System.Windows.Forms.TextBox
    Friend WithEvents dgvGrades As System.Windows.Forms.DataGridView

End Class
