<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCombine
    Inherits System.Windows.Forms.Form

    'Clean up any resources being used.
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

    'Required designer variable.
    Private components As System.ComponentModel.IContainer

    'Required method for Designer support - do not modify
    'the contents of this method with the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnBoth = New System.Windows.Forms.Button()
        Me.btnNoAppointments = New System.Windows.Forms.Button()
        Me.btnOr = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnBoth
        '
        Me.btnBoth.Location = New System.Drawing.Point(41, 8)
        Me.btnBoth.Name = "btnBoth"
        Me.btnBoth.Size = New System.Drawing.Size(174, 29)
        Me.btnBoth.TabIndex = 0
        Me.btnBoth.Text = "Both Justices And Presidents"
        Me.btnBoth.UseVisualStyleBackColor = True
        '
        'btnNoAppointments
        '
        Me.btnNoAppointments.Location = New System.Drawing.Point(41, 45)
        Me.btnNoAppointments.Name = "btnNoAppointments"
        Me.btnNoAppointments.Size = New System.Drawing.Size(174, 29)
        Me.btnNoAppointments.TabIndex = 1
        Me.btnNoAppointments.Text = "Presidents with No Appointments"
        Me.btnNoAppointments.UseVisualStyleBackColor = True
        '
        'btnOr
        '
        Me.btnOr.Location = New System.Drawing.Point(41, 82)
        Me.btnOr.Name = "btnOr"
        Me.btnOr.Size = New System.Drawing.Size(174, 29)
        Me.btnOr.TabIndex = 2
        Me.btnOr.Text = "Presidents Or Justices"
        Me.btnOr.UseVisualStyleBackColor = True
        '
        'frmCombine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(257, 121)
        Me.Controls.Add(Me.btnOr)
        Me.Controls.Add(Me.btnNoAppointments)
        Me.Controls.Add(Me.btnBoth)
        Me.Name = "frmCombine"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Presidents & Justices"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnBoth As System.Windows.Forms.Button
    Friend WithEvents btnNoAppointments As System.Windows.Forms.Button
    Friend WithEvents btnOr As System.Windows.Forms.Button
End Class
