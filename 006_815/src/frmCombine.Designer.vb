<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCombine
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
        Me.btnConcat = New System.Windows.Forms.Button()
        Me.btnIntersect = New System.Windows.Forms.Button()
        Me.btnExcept = New System.Windows.Forms.Button()
        Me.btnUnion = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnConcat
        '
        Me.btnConcat.Location = New System.Drawing.Point(12, 9)
        Me.btnConcat.Name = "btnConcat"
        Me.btnConcat.Size = New System.Drawing.Size(266, 29)
        Me.btnConcat.TabIndex = 0
        Me.btnConcat.Text = "Concatenate the Two Files (with Repetitions)"
        Me.btnConcat.UseVisualStyleBackColor = True
        '
        'btnIntersect
        '
        Me.btnIntersect.Location = New System.Drawing.Point(12, 83)
        Me.btnIntersect.Name = "btnIntersect"
        Me.btnIntersect.Size = New System.Drawing.Size(266, 29)
        Me.btnIntersect.TabIndex = 1
        Me.btnIntersect.Text = "Find the Intersection of the Two Files"
        Me.btnIntersect.UseVisualStyleBackColor = True
        '
        'btnExcept
        '
        Me.btnExcept.Location = New System.Drawing.Point(12, 120)
        Me.btnExcept.Name = "btnExcept"
        Me.btnExcept.Size = New System.Drawing.Size(266, 29)
        Me.btnExcept.TabIndex = 2
        Me.btnExcept.Text = "Delete the Items in the Second File from the First File"
        Me.btnExcept.UseVisualStyleBackColor = True
        '
        'btnUnion
        '
        Me.btnUnion.Location = New System.Drawing.Point(12, 46)
        Me.btnUnion.Name = "btnUnion"
        Me.btnUnion.Size = New System.Drawing.Size(266, 29)
        Me.btnUnion.TabIndex = 4
        Me.btnUnion.Text = "Concatenate the Two Files (without Repetitions)"
        Me.btnUnion.UseVisualStyleBackColor = True
        '
        'frmCombine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 155)
        Me.Controls.Add(Me.btnUnion)
        Me.Controls.Add(Me.btnExcept)
        Me.Controls.Add(Me.btnIntersect)
        Me.Controls.Add(Me.btnConcat)
        Me.Name = "frmCombine"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Combine Files"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnConcat As System.Windows.Forms.Button
    Friend WithEvents btnIntersect As System.Windows.Forms.Button
    Friend WithEvents btnExcept As System.Windows.Forms.Button
    Friend WithEvents btnUnion As System.Windows.Forms.Button

End Class
