<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJustices
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
        Me.btnReorganize = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnReorganize
        '
        Me.btnReorganize.Location = New System.Drawing.Point(83, 11)
        Me.btnReorganize.Name = "btnReorganize"
        Me.btnReorganize.Size = New System.Drawing.Size(104, 38)
        Me.btnReorganize.TabIndex = 0
        Me.btnReorganize.Text = "Sort Justices by Year Appointed"
        Me.btnReorganize.UseVisualStyleBackColor = True
        '
        'frmJustices
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(270, 61)
        Me.Controls.Add(Me.btnReorganize)
        Me.Name = "frmJustices"
        Me.Text = "SUPREME COURT JUSTICES"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnReorganize As System.Windows.Forms.Button

End Class
