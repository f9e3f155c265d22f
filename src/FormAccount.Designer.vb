<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAccount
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormAccount))
        Me.LorriVikDataSet = New LorriVik.LorriVikDataSet()
        Me.DataGridViewAccount = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UsernameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PasswordDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccountTableAdapter = New LorriVik.LorriVikDataSetTableAdapters.AccountTableAdapter()
        Me.ButtonCreateAccount = New System.Windows.Forms.Button()
        Me.TextBoxUser_name = New System.Windows.Forms.TextBox()
        Me.TextBoxPassword = New System.Windows.Forms.TextBox()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonSignIn = New System.Windows.Forms.Button()
        Me.TextBoxSignInUser_name = New System.Windows.Forms.TextBox()
        Me.TextBoxSignInPassword = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButtonEnd = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LabelAbout = New System.Windows.Forms.Label()
        Me.LabelHelp = New System.Windows.Forms.Label()
        CType(Me.LorriVikDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LorriVikDataSet
        '
        Me.LorriVikDataSet.DataSetName = "LorriVikDataSet"
        Me.LorriVikDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewAccount
        '
        Me.DataGridViewAccount.AllowUserToAddRows = False
        Me.DataGridViewAccount.AutoGenerateColumns = False
        Me.DataGridViewAccount.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewAccount.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.UsernameDataGridViewTextBoxColumn, Me.PasswordDataGridViewTextBoxColumn})
        Me.DataGridViewAccount.DataSource = Me.AccountBindingSource
        Me.DataGridViewAccount.Location = New System.Drawing.Point(32, 290)
        Me.DataGridViewAccount.Margin = New System.Windows.Forms.Padding(5)
        Me.DataGridViewAccount.Name = "DataGridViewAccount"
        Me.DataGridViewAccount.Size = New System.Drawing.Size(341, 63)
        Me.DataGridViewAccount.TabIndex = 0
        Me.DataGridViewAccount.Visible = False
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        '
        'UsernameDataGridViewTextBoxColumn
        '
        Me.UsernameDataGridViewTextBoxColumn.DataPropertyName = "User_name"
        Me.UsernameDataGridViewTextBoxColumn.HeaderText = "User_name"
        Me.UsernameDataGridViewTextBoxColumn.Name = "UsernameDataGridViewTextBoxColumn"
        '
        'PasswordDataGridViewTextBoxColumn
        '
        Me.PasswordDataGridViewTextBoxColumn.DataPropertyName = "Password"
        Me.PasswordDataGridViewTextBoxColumn.HeaderText = "Password"
        Me.PasswordDataGridViewTextBoxColumn.Name = "PasswordDataGridViewTextBoxColumn"
        '
        'AccountBindingSource
        '
        Me.AccountBindingSource.DataMember = "Account"
        Me.AccountBindingSource.DataSource = Me.LorriVikDataSet
        '
        'AccountTableAdapter
        '
        Me.AccountTableAdapter.ClearBeforeFill = True
        '
        'ButtonCreateAccount
        '
        Me.ButtonCreateAccount.BackColor = System.Drawing.Color.Yellow
        Me.ButtonCreateAccount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCreateAccount.Location = New System.Drawing.Point(32, 126)
        Me.ButtonCreateAccount.Margin = New System.Windows.Forms.Padding(5)
        Me.ButtonCreateAccount.Name = "ButtonCreateAccount"
        Me.ButtonCreateAccount.Size = New System.Drawing.Size(150, 30)
        Me.ButtonCreateAccount.TabIndex = 2
        Me.ButtonCreateAccount.Text = "Create Account "
        Me.ButtonCreateAccount.UseVisualStyleBackColor = False
        '
        'TextBoxUser_name
        '
        Me.TextBoxUser_name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "User_name", True))
        Me.TextBoxUser_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxUser_name.Location = New System.Drawing.Point(31, 195)
        Me.TextBoxUser_name.Margin = New System.Windows.Forms.Padding(5)
        Me.TextBoxUser_name.Name = "TextBoxUser_name"
        Me.TextBoxUser_name.Size = New System.Drawing.Size(181, 26)
        Me.TextBoxUser_name.TabIndex = 3
        '
        'TextBoxPassword
        '
        Me.TextBoxPassword.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountBindingSource, "Password", True))
        Me.TextBoxPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPassword.Location = New System.Drawing.Point(222, 195)
        Me.TextBoxPassword.Margin = New System.Windows.Forms.Padding(5)
        Me.TextBoxPassword.Name = "TextBoxPassword"
        Me.TextBoxPassword.Size = New System.Drawing.Size(150, 26)
        Me.TextBoxPassword.TabIndex = 4
        '
        'ButtonSave
        '
        Me.ButtonSave.BackColor = System.Drawing.Color.Yellow
        Me.ButtonSave.Location = New System.Drawing.Point(127, 231)
        Me.ButtonSave.Margin = New System.Windows.Forms.Padding(5)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(150, 30)
        Me.ButtonSave.TabIndex = 5
        Me.ButtonSave.Text = "Save"
        Me.ButtonSave.UseVisualStyleBackColor = False
        '
        'ButtonSignIn
        '
        Me.ButtonSignIn.BackColor = System.Drawing.Color.Yellow
        Me.ButtonSignIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSignIn.Location = New System.Drawing.Point(136, 70)
        Me.ButtonSignIn.Margin = New System.Windows.Forms.Padding(5)
        Me.ButtonSignIn.Name = "ButtonSignIn"
        Me.ButtonSignIn.Size = New System.Drawing.Size(150, 33)
        Me.ButtonSignIn.TabIndex = 7
        Me.ButtonSignIn.Text = "Sign In"
        Me.ButtonSignIn.UseVisualStyleBackColor = False
        '
        'TextBoxSignInUser_name
        '
        Me.TextBoxSignInUser_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSignInUser_name.Location = New System.Drawing.Point(32, 34)
        Me.TextBoxSignInUser_name.Margin = New System.Windows.Forms.Padding(5)
        Me.TextBoxSignInUser_name.Name = "TextBoxSignInUser_name"
        Me.TextBoxSignInUser_name.Size = New System.Drawing.Size(180, 26)
        Me.TextBoxSignInUser_name.TabIndex = 8
        '
        'TextBoxSignInPassword
        '
        Me.TextBoxSignInPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSignInPassword.Location = New System.Drawing.Point(222, 34)
        Me.TextBoxSignInPassword.Margin = New System.Windows.Forms.Padding(5)
        Me.TextBoxSignInPassword.Name = "TextBoxSignInPassword"
        Me.TextBoxSignInPassword.Size = New System.Drawing.Size(150, 26)
        Me.TextBoxSignInPassword.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(65, 9)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 20)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "User Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(248, 9)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 20)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Password"
        '
        'ButtonEnd
        '
        Me.ButtonEnd.BackColor = System.Drawing.Color.Yellow
        Me.ButtonEnd.Location = New System.Drawing.Point(222, 126)
        Me.ButtonEnd.Name = "ButtonEnd"
        Me.ButtonEnd.Size = New System.Drawing.Size(150, 30)
        Me.ButtonEnd.TabIndex = 15
        Me.ButtonEnd.Text = "End"
        Me.ButtonEnd.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(50, 170)
        Me.Label3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 20)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "User Name"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(248, 170)
        Me.Label4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(86, 20)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Password"
        '
        'LabelAbout
        '
        Me.LabelAbout.AutoSize = True
        Me.LabelAbout.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAbout.ForeColor = System.Drawing.Color.OrangeRed
        Me.LabelAbout.Location = New System.Drawing.Point(386, 6)
        Me.LabelAbout.Name = "LabelAbout"
        Me.LabelAbout.Size = New System.Drawing.Size(19, 25)
        Me.LabelAbout.TabIndex = 18
        Me.LabelAbout.Text = "!"
        '
        'LabelHelp
        '
        Me.LabelHelp.AutoSize = True
        Me.LabelHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHelp.ForeColor = System.Drawing.Color.OrangeRed
        Me.LabelHelp.Location = New System.Drawing.Point(352, 6)
        Me.LabelHelp.Name = "LabelHelp"
        Me.LabelHelp.Size = New System.Drawing.Size(25, 25)
        Me.LabelHelp.TabIndex = 19
        Me.LabelHelp.Text = "?"
        '
        'FormAccount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGreen
        Me.ClientSize = New System.Drawing.Size(402, 166)
        Me.Controls.Add(Me.LabelHelp)
        Me.Controls.Add(Me.LabelAbout)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ButtonEnd)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxSignInPassword)
        Me.Controls.Add(Me.TextBoxSignInUser_name)
        Me.Controls.Add(Me.ButtonSignIn)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.TextBoxPassword)
        Me.Controls.Add(Me.TextBoxUser_name)
        Me.Controls.Add(Me.ButtonCreateAccount)
        Me.Controls.Add(Me.DataGridViewAccount)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.Name = "FormAccount"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "WelriDex Inventory "
        CType(Me.LorriVikDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LorriVikDataSet As LorriVik.LorriVikDataSet
    Friend WithEvents DataGridViewAccount As System.Windows.Forms.DataGridView
    Friend WithEvents AccountBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccountTableAdapter As LorriVik.LorriVikDataSetTableAdapters.AccountTableAdapter
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UsernameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PasswordDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonCreateAccount As System.Windows.Forms.Button
    Friend WithEvents TextBoxUser_name As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPassword As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents ButtonSignIn As System.Windows.Forms.Button
    Friend WithEvents TextBoxSignInUser_name As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSignInPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonEnd As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LabelAbout As System.Windows.Forms.Label
    Friend WithEvents LabelHelp As System.Windows.Forms.Label
End Class
