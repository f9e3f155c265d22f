<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormHelp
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
        Me.TextBoxHelp = New System.Windows.Forms.TextBox()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TextBoxHelp
        '
        Me.TextBoxHelp.Location = New System.Drawing.Point(12, 12)
        Me.TextBoxHelp.Multiline = True
        Me.TextBoxHelp.Name = "TextBoxHelp"
        Me.TextBoxHelp.ReadOnly = True
        Me.TextBoxHelp.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxHelp.Size = New System.Drawing.Size(560, 380)
        Me.TextBoxHelp.TabIndex = 1
        Me.TextBoxHelp.TabStop = False
        Me.TextBoxHelp.Text = "Signing in" & vbCrLf & _
            "Type your user name and password at the top and click Sign In. The inventory screen opens." & vbCrLf & _
            "The first time, no account exists yet: click Create Account, type a user name and a password in the lower boxes and click Save." & vbCrLf & _
            "To add another account, sign in first, then click Create Account and type your own password when asked." & vbCrLf & _
            "End closes the program." & vbCrLf & _
            "" & vbCrLf & _
            "Inventory" & vbCrLf & _
            "First, Previous, Next and Last move through the items; the boxes show the current item and the list below shows them all." & vbCrLf & _
            "Add new item starts an empty item. Double-click the ID box to fill it with an ID made from the time, and the Date in box to fill it with today. Then click Save. An item needs an ID and an Item name." & vbCrLf & _
            "To change an item, edit its boxes and click Save. Delete removes the current item; it is gone from the database at the next Save." & vbCrLf & _
            "Click the Category label to see the categories already in use." & vbCrLf & _
            "The company name at the top: click ""Click to input your company name."", type the name and click Confirm. It can be entered only once." & vbCrLf & _
            "" & vbCrLf & _
            "Search" & vbCrLf & _
            "Type in the Item, ID, Keyword or Category search box: the list shows the items whose column contains the text. Clicking one search box empties the others; double-clicking a box empties it." & vbCrLf & _
            "Print selected record prints the search screen with the current record. Return to inventory goes back." & vbCrLf & _
            "" & vbCrLf & _
            "Report and backup" & vbCrLf & _
            "Print Report shows every item of the inventory as a report." & vbCrLf & _
            "Backup Data copies the database to your desktop as LorriVik followed by the date."
        '
        'ButtonClose
        '
        Me.ButtonClose.BackColor = System.Drawing.Color.Yellow
        Me.ButtonClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClose.Location = New System.Drawing.Point(422, 402)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(150, 30)
        Me.ButtonClose.TabIndex = 0
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = False
        '
        'FormHelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGreen
        Me.ClientSize = New System.Drawing.Size(584, 442)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.TextBoxHelp)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "FormHelp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WelriDex Inventory Help"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxHelp As System.Windows.Forms.TextBox
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
End Class
