<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCategory2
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
        Me.LorriVikDataSet = New LorriVik.LorriVikDataSet()
        Me.InventoryTableAdapter = New LorriVik.LorriVikDataSetTableAdapters.InventoryTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ListBoxCategory = New System.Windows.Forms.ListBox()
        CType(Me.LorriVikDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LorriVikDataSet
        '
        Me.LorriVikDataSet.DataSetName = "LorriVikDataSet"
        Me.LorriVikDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InventoryTableAdapter
        '
        Me.InventoryTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Categories in use"
        '
        'ListBoxCategory
        '
        Me.ListBoxCategory.FormattingEnabled = True
        Me.ListBoxCategory.ItemHeight = 18
        Me.ListBoxCategory.Location = New System.Drawing.Point(16, 38)
        Me.ListBoxCategory.Name = "ListBoxCategory"
        Me.ListBoxCategory.Size = New System.Drawing.Size(250, 292)
        Me.ListBoxCategory.TabIndex = 1
        '
        'FormCategory2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGreen
        Me.ClientSize = New System.Drawing.Size(282, 342)
        Me.Controls.Add(Me.ListBoxCategory)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "FormCategory2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WelriDex Inventory Categories"
        CType(Me.LorriVikDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LorriVikDataSet As LorriVik.LorriVikDataSet
    Friend WithEvents InventoryTableAdapter As LorriVik.LorriVikDataSetTableAdapters.InventoryTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListBoxCategory As System.Windows.Forms.ListBox
End Class
