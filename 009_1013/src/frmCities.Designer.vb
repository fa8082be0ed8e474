<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCities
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
        Me.BindingSource1 = New System.Windows.Forms.BindingSource()
        Me.MegacitiesDataSet = New _10_1_3.MegacitiesDataSet()
        Me.CitiesTableAdapter = New _10_1_3.MegacitiesDataSetTableAdapters.CitiesTableAdapter()
        Me.dgvOutput = New System.Windows.Forms.DataGridView()
        Me.btnDisplay = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "Cities"
        Me.BindingSource1.DataSource = Me.MegacitiesDataSet
        '
        'MegacitiesDataSet
        '
        Me.MegacitiesDataSet.DataSetName = "MegacitiesDataSet"
        Me.MegacitiesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CitiesTableAdapter
        '
        Me.CitiesTableAdapter.ClearBeforeFill = True
        '
        'dgvOutput
        '
        Me.dgvOutput.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvOutput.Location = New System.Drawing.Point(13, 57)
        Me.dgvOutput.Name = "dgvOutput"
        Me.dgvOutput.RowHeadersVisible = False
        Me.dgvOutput.Size = New System.Drawing.Size(203, 146)
        Me.dgvOutput.TabIndex = 0
        '
        'btnDisplay
        '
        Me.btnDisplay.Location = New System.Drawing.Point(51, 12)
        Me.btnDisplay.Name = "btnDisplay"
        Me.btnDisplay.Size = New System.Drawing.Size(127, 29)
        Me.btnDisplay.TabIndex = 1
        Me.btnDisplay.Text = "Display Cities"
        Me.btnDisplay.UseVisualStyleBackColor = True
        '
        'frmCities
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(229, 219)
        Me.Controls.Add(Me.btnDisplay)
        Me.Controls.Add(Me.dgvOutput)
        Me.Name = "frmCities"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Megacities"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents MegacitiesDataSet As _10_1_3.MegacitiesDataSet
    Friend WithEvents CitiesTableAdapter As _10_1_3.MegacitiesDataSetTableAdapters.CitiesTableAdapter
    Friend WithEvents dgvOutput As System.Windows.Forms.DataGridView
    Friend WithEvents btnDisplay As System.Windows.Forms.Button

End Class
