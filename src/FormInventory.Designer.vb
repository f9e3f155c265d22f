<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormInventory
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormInventory))
        Me.DataGridViewInventory = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CategoryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KeywordDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GradeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateinDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StorageDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ManufacturerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WebsiteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InventoryBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LorriVikDataSet = New LorriVik.LorriVikDataSet()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxItems = New System.Windows.Forms.TextBox()
        Me.LabelCategory = New System.Windows.Forms.Label()
        Me.LabelKeyword = New System.Windows.Forms.Label()
        Me.TextBoxCategory = New System.Windows.Forms.TextBox()
        Me.TextBoxKeyword = New System.Windows.Forms.TextBox()
        Me.TextBoxDate_in = New System.Windows.Forms.TextBox()
        Me.TextBoxGrade = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxAmount = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBoxStorage = New System.Windows.Forms.TextBox()
        Me.LabelStorage = New System.Windows.Forms.Label()
        Me.TextBoxWebsite = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBoxManufacturer = New System.Windows.Forms.TextBox()
        Me.TextBoxPrice = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBoxStatus = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBoxNote = New System.Windows.Forms.TextBox()
        Me.ButtonMoveFirst = New System.Windows.Forms.Button()
        Me.ButtonMovePrevious = New System.Windows.Forms.Button()
        Me.ButtonMoveNext = New System.Windows.Forms.Button()
        Me.ButtonMoveLast = New System.Windows.Forms.Button()
        Me.ButtonAddNewItem = New System.Windows.Forms.Button()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonSearch = New System.Windows.Forms.Button()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.TextBoxID = New System.Windows.Forms.TextBox()
        Me.LabelID = New System.Windows.Forms.Label()
        Me.ButtonDelete = New System.Windows.Forms.Button()
        Me.InventoryTableAdapter = New LorriVik.LorriVikDataSetTableAdapters.InventoryTableAdapter()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompanyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelCompany = New System.Windows.Forms.Label()
        Me.CompanyTableAdapter = New LorriVik.LorriVikDataSetTableAdapters.CompanyTableAdapter()
        Me.TextBoxCompanyName = New System.Windows.Forms.TextBox()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ButtonPrintReport = New System.Windows.Forms.Button()
        Me.LabelHelp = New System.Windows.Forms.Label()
        Me.LabelAbout = New System.Windows.Forms.Label()
        Me.ButtonBackupData = New System.Windows.Forms.Button()
        CType(Me.DataGridViewInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LorriVikDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridViewInventory
        '
        Me.DataGridViewInventory.AllowUserToAddRows = False
        Me.DataGridViewInventory.AutoGenerateColumns = False
        Me.DataGridViewInventory.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewInventory.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.ItemsDataGridViewTextBoxColumn, Me.CategoryDataGridViewTextBoxColumn, Me.KeywordDataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn, Me.GradeDataGridViewTextBoxColumn, Me.DateinDataGridViewTextBoxColumn, Me.StorageDataGridViewTextBoxColumn, Me.StatusDataGridViewTextBoxColumn, Me.PriceDataGridViewTextBoxColumn, Me.ManufacturerDataGridViewTextBoxColumn, Me.WebsiteDataGridViewTextBoxColumn, Me.NoteDataGridViewTextBoxColumn})
        Me.DataGridViewInventory.DataSource = Me.InventoryBindingSource1
        Me.DataGridViewInventory.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DataGridViewInventory.Location = New System.Drawing.Point(0, 230)
        Me.DataGridViewInventory.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridViewInventory.Name = "DataGridViewInventory"
        Me.DataGridViewInventory.Size = New System.Drawing.Size(1025, 373)
        Me.DataGridViewInventory.TabIndex = 0
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        '
        'ItemsDataGridViewTextBoxColumn
        '
        Me.ItemsDataGridViewTextBoxColumn.DataPropertyName = "Items"
        Me.ItemsDataGridViewTextBoxColumn.HeaderText = "Items"
        Me.ItemsDataGridViewTextBoxColumn.Name = "ItemsDataGridViewTextBoxColumn"
        '
        'CategoryDataGridViewTextBoxColumn
        '
        Me.CategoryDataGridViewTextBoxColumn.DataPropertyName = "Category"
        Me.CategoryDataGridViewTextBoxColumn.HeaderText = "Category"
        Me.CategoryDataGridViewTextBoxColumn.Name = "CategoryDataGridViewTextBoxColumn"
        '
        'KeywordDataGridViewTextBoxColumn
        '
        Me.KeywordDataGridViewTextBoxColumn.DataPropertyName = "Keyword"
        Me.KeywordDataGridViewTextBoxColumn.HeaderText = "Keyword"
        Me.KeywordDataGridViewTextBoxColumn.Name = "KeywordDataGridViewTextBoxColumn"
        '
        'AmountDataGridViewTextBoxColumn
        '
        Me.AmountDataGridViewTextBoxColumn.DataPropertyName = "Amount"
        Me.AmountDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.AmountDataGridViewTextBoxColumn.Name = "AmountDataGridViewTextBoxColumn"
        '
        'GradeDataGridViewTextBoxColumn
        '
        Me.GradeDataGridViewTextBoxColumn.DataPropertyName = "Grade"
        Me.GradeDataGridViewTextBoxColumn.HeaderText = "Grade"
        Me.GradeDataGridViewTextBoxColumn.Name = "GradeDataGridViewTextBoxColumn"
        '
        'DateinDataGridViewTextBoxColumn
        '
        Me.DateinDataGridViewTextBoxColumn.DataPropertyName = "Date_in"
        Me.DateinDataGridViewTextBoxColumn.HeaderText = "Date_in"
        Me.DateinDataGridViewTextBoxColumn.Name = "DateinDataGridViewTextBoxColumn"
        '
        'StorageDataGridViewTextBoxColumn
        '
        Me.StorageDataGridViewTextBoxColumn.DataPropertyName = "Storage"
        Me.StorageDataGridViewTextBoxColumn.HeaderText = "Storage"
        Me.StorageDataGridViewTextBoxColumn.Name = "StorageDataGridViewTextBoxColumn"
        '
        'StatusDataGridViewTextBoxColumn
        '
        Me.StatusDataGridViewTextBoxColumn.DataPropertyName = "Status"
        Me.StatusDataGridViewTextBoxColumn.HeaderText = "Status"
        Me.StatusDataGridViewTextBoxColumn.Name = "StatusDataGridViewTextBoxColumn"
        '
        'PriceDataGridViewTextBoxColumn
        '
        Me.PriceDataGridViewTextBoxColumn.DataPropertyName = "Price"
        Me.PriceDataGridViewTextBoxColumn.HeaderText = "Price"
        Me.PriceDataGridViewTextBoxColumn.Name = "PriceDataGridViewTextBoxColumn"
        '
        'ManufacturerDataGridViewTextBoxColumn
        '
        Me.ManufacturerDataGridViewTextBoxColumn.DataPropertyName = "Manufacturer"
        Me.ManufacturerDataGridViewTextBoxColumn.HeaderText = "Manufacturer"
        Me.ManufacturerDataGridViewTextBoxColumn.Name = "ManufacturerDataGridViewTextBoxColumn"
        '
        'WebsiteDataGridViewTextBoxColumn
        '
        Me.WebsiteDataGridViewTextBoxColumn.DataPropertyName = "Website"
        Me.WebsiteDataGridViewTextBoxColumn.HeaderText = "Website"
        Me.WebsiteDataGridViewTextBoxColumn.Name = "WebsiteDataGridViewTextBoxColumn"
        '
        'NoteDataGridViewTextBoxColumn
        '
        Me.NoteDataGridViewTextBoxColumn.DataPropertyName = "Note"
        Me.NoteDataGridViewTextBoxColumn.HeaderText = "Note"
        Me.NoteDataGridViewTextBoxColumn.Name = "NoteDataGridViewTextBoxColumn"
        '
        'InventoryBindingSource1
        '
        Me.InventoryBindingSource1.DataMember = "Inventory"
        Me.InventoryBindingSource1.DataSource = Me.LorriVikDataSet
        '
        'InventoryBindingSource
        '
        Me.InventoryBindingSource.DataSource = Me.LorriVikDataSet
        Me.InventoryBindingSource.Position = 0
        '
        'LorriVikDataSet
        '
        Me.LorriVikDataSet.DataSetName = "LorriVikDataSet"
        Me.LorriVikDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 64)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 18)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Item"
        '
        'TextBoxItems
        '
        Me.TextBoxItems.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource1, "Items", True))
        Me.TextBoxItems.Location = New System.Drawing.Point(80, 55)
        Me.TextBoxItems.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxItems.Name = "TextBoxItems"
        Me.TextBoxItems.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TextBoxItems.Size = New System.Drawing.Size(277, 24)
        Me.TextBoxItems.TabIndex = 2
        '
        'LabelCategory
        '
        Me.LabelCategory.AutoSize = True
        Me.LabelCategory.Location = New System.Drawing.Point(365, 58)
        Me.LabelCategory.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelCategory.Name = "LabelCategory"
        Me.LabelCategory.Size = New System.Drawing.Size(68, 18)
        Me.LabelCategory.TabIndex = 3
        Me.LabelCategory.Text = "Category"
        '
        'LabelKeyword
        '
        Me.LabelKeyword.AutoSize = True
        Me.LabelKeyword.Location = New System.Drawing.Point(590, 58)
        Me.LabelKeyword.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelKeyword.Name = "LabelKeyword"
        Me.LabelKeyword.Size = New System.Drawing.Size(66, 18)
        Me.LabelKeyword.TabIndex = 4
        Me.LabelKeyword.Text = "Keyword"
        '
        'TextBoxCategory
        '
        Me.TextBoxCategory.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource1, "Category", True))
        Me.TextBoxCategory.Location = New System.Drawing.Point(441, 55)
        Me.TextBoxCategory.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxCategory.Name = "TextBoxCategory"
        Me.TextBoxCategory.Size = New System.Drawing.Size(112, 24)
        Me.TextBoxCategory.TabIndex = 5
        '
        'TextBoxKeyword
        '
        Me.TextBoxKeyword.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource1, "Keyword", True))
        Me.TextBoxKeyword.Location = New System.Drawing.Point(664, 55)
        Me.TextBoxKeyword.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxKeyword.Name = "TextBoxKeyword"
        Me.TextBoxKeyword.Size = New System.Drawing.Size(114, 24)
        Me.TextBoxKeyword.TabIndex = 6
        '
        'TextBoxDate_in
        '
        Me.TextBoxDate_in.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource1, "Date_in", True))
        Me.TextBoxDate_in.Location = New System.Drawing.Point(664, 90)
        Me.TextBoxDate_in.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxDate_in.Name = "TextBoxDate_in"
        Me.TextBoxDate_in.Size = New System.Drawing.Size(112, 24)
        Me.TextBoxDate_in.TabIndex = 12
        '
        'TextBoxGrade
        '
        Me.TextBoxGrade.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource1, "Grade", True))
        Me.TextBoxGrade.Location = New System.Drawing.Point(441, 90)
        Me.TextBoxGrade.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxGrade.Name = "TextBoxGrade"
        Me.TextBoxGrade.Size = New System.Drawing.Size(112, 24)
        Me.TextBoxGrade.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(602, 93)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 18)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Date in"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(384, 93)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 18)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Grade"
        '
        'TextBoxAmount
        '
        Me.TextBoxAmount.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource1, "Amount", True))
        Me.TextBoxAmount.Location = New System.Drawing.Point(80, 90)
        Me.TextBoxAmount.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxAmount.Name = "TextBoxAmount"
        Me.TextBoxAmount.Size = New System.Drawing.Size(277, 24)
        Me.TextBoxAmount.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(13, 96)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 18)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Amount"
        '
        'TextBoxStorage
        '
        Me.TextBoxStorage.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource1, "Storage", True))
        Me.TextBoxStorage.Location = New System.Drawing.Point(835, 90)
        Me.TextBoxStorage.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxStorage.Name = "TextBoxStorage"
        Me.TextBoxStorage.Size = New System.Drawing.Size(177, 24)
        Me.TextBoxStorage.TabIndex = 14
        '
        'LabelStorage
        '
        Me.LabelStorage.AutoSize = True
        Me.LabelStorage.Location = New System.Drawing.Point(779, 93)
        Me.LabelStorage.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelStorage.Name = "LabelStorage"
        Me.LabelStorage.Size = New System.Drawing.Size(60, 18)
        Me.LabelStorage.TabIndex = 13
        Me.LabelStorage.Text = "Storage"
        '
        'TextBoxWebsite
        '
        Me.TextBoxWebsite.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource1, "Website", True))
        Me.TextBoxWebsite.Location = New System.Drawing.Point(664, 155)
        Me.TextBoxWebsite.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxWebsite.Name = "TextBoxWebsite"
        Me.TextBoxWebsite.Size = New System.Drawing.Size(348, 24)
        Me.TextBoxWebsite.TabIndex = 22
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(594, 158)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(62, 18)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Website"
        '
        'TextBoxManufacturer
        '
        Me.TextBoxManufacturer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource1, "Manufacturer", True))
        Me.TextBoxManufacturer.Location = New System.Drawing.Point(664, 122)
        Me.TextBoxManufacturer.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxManufacturer.Name = "TextBoxManufacturer"
        Me.TextBoxManufacturer.Size = New System.Drawing.Size(348, 24)
        Me.TextBoxManufacturer.TabIndex = 20
        '
        'TextBoxPrice
        '
        Me.TextBoxPrice.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource1, "Price", True))
        Me.TextBoxPrice.Location = New System.Drawing.Point(441, 122)
        Me.TextBoxPrice.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxPrice.Name = "TextBoxPrice"
        Me.TextBoxPrice.Size = New System.Drawing.Size(112, 24)
        Me.TextBoxPrice.TabIndex = 19
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(561, 128)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(95, 18)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Manufacturer"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(391, 125)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(42, 18)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "Price"
        '
        'TextBoxStatus
        '
        Me.TextBoxStatus.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource1, "Status", True))
        Me.TextBoxStatus.Location = New System.Drawing.Point(80, 122)
        Me.TextBoxStatus.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxStatus.Name = "TextBoxStatus"
        Me.TextBoxStatus.Size = New System.Drawing.Size(277, 24)
        Me.TextBoxStatus.TabIndex = 16
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(13, 128)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(50, 18)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "Status"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(13, 158)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 18)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Note"
        '
        'TextBoxNote
        '
        Me.TextBoxNote.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource1, "Note", True))
        Me.TextBoxNote.Location = New System.Drawing.Point(80, 155)
        Me.TextBoxNote.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxNote.Multiline = True
        Me.TextBoxNote.Name = "TextBoxNote"
        Me.TextBoxNote.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxNote.Size = New System.Drawing.Size(473, 24)
        Me.TextBoxNote.TabIndex = 24
        '
        'ButtonMoveFirst
        '
        Me.ButtonMoveFirst.BackColor = System.Drawing.Color.Yellow
        Me.ButtonMoveFirst.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMoveFirst.Location = New System.Drawing.Point(13, 197)
        Me.ButtonMoveFirst.Name = "ButtonMoveFirst"
        Me.ButtonMoveFirst.Size = New System.Drawing.Size(59, 32)
        Me.ButtonMoveFirst.TabIndex = 25
        Me.ButtonMoveFirst.Text = "First"
        Me.ButtonMoveFirst.UseVisualStyleBackColor = False
        '
        'ButtonMovePrevious
        '
        Me.ButtonMovePrevious.BackColor = System.Drawing.Color.Yellow
        Me.ButtonMovePrevious.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMovePrevious.Location = New System.Drawing.Point(70, 197)
        Me.ButtonMovePrevious.Name = "ButtonMovePrevious"
        Me.ButtonMovePrevious.Size = New System.Drawing.Size(88, 32)
        Me.ButtonMovePrevious.TabIndex = 26
        Me.ButtonMovePrevious.Text = "Previous"
        Me.ButtonMovePrevious.UseVisualStyleBackColor = False
        '
        'ButtonMoveNext
        '
        Me.ButtonMoveNext.BackColor = System.Drawing.Color.Yellow
        Me.ButtonMoveNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMoveNext.Location = New System.Drawing.Point(156, 197)
        Me.ButtonMoveNext.Name = "ButtonMoveNext"
        Me.ButtonMoveNext.Size = New System.Drawing.Size(63, 32)
        Me.ButtonMoveNext.TabIndex = 27
        Me.ButtonMoveNext.Text = "Next"
        Me.ButtonMoveNext.UseVisualStyleBackColor = False
        '
        'ButtonMoveLast
        '
        Me.ButtonMoveLast.BackColor = System.Drawing.Color.Yellow
        Me.ButtonMoveLast.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMoveLast.Location = New System.Drawing.Point(216, 197)
        Me.ButtonMoveLast.Name = "ButtonMoveLast"
        Me.ButtonMoveLast.Size = New System.Drawing.Size(61, 32)
        Me.ButtonMoveLast.TabIndex = 28
        Me.ButtonMoveLast.Text = "Last"
        Me.ButtonMoveLast.UseVisualStyleBackColor = False
        '
        'ButtonAddNewItem
        '
        Me.ButtonAddNewItem.BackColor = System.Drawing.Color.Yellow
        Me.ButtonAddNewItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAddNewItem.Location = New System.Drawing.Point(357, 197)
        Me.ButtonAddNewItem.Name = "ButtonAddNewItem"
        Me.ButtonAddNewItem.Size = New System.Drawing.Size(136, 32)
        Me.ButtonAddNewItem.TabIndex = 29
        Me.ButtonAddNewItem.Text = "Add new item"
        Me.ButtonAddNewItem.UseVisualStyleBackColor = False
        '
        'ButtonSave
        '
        Me.ButtonSave.BackColor = System.Drawing.Color.Yellow
        Me.ButtonSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave.Location = New System.Drawing.Point(495, 197)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(70, 32)
        Me.ButtonSave.TabIndex = 30
        Me.ButtonSave.Text = "Save"
        Me.ButtonSave.UseVisualStyleBackColor = False
        '
        'ButtonSearch
        '
        Me.ButtonSearch.BackColor = System.Drawing.Color.Yellow
        Me.ButtonSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSearch.Location = New System.Drawing.Point(849, 197)
        Me.ButtonSearch.Name = "ButtonSearch"
        Me.ButtonSearch.Size = New System.Drawing.Size(98, 32)
        Me.ButtonSearch.TabIndex = 31
        Me.ButtonSearch.Text = "Search"
        Me.ButtonSearch.UseVisualStyleBackColor = False
        '
        'ButtonExit
        '
        Me.ButtonExit.BackColor = System.Drawing.Color.Yellow
        Me.ButtonExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonExit.Location = New System.Drawing.Point(949, 197)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(63, 32)
        Me.ButtonExit.TabIndex = 32
        Me.ButtonExit.Text = "Exit"
        Me.ButtonExit.UseVisualStyleBackColor = False
        '
        'TextBoxID
        '
        Me.TextBoxID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource1, "ID", True))
        Me.TextBoxID.Location = New System.Drawing.Point(835, 55)
        Me.TextBoxID.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxID.Name = "TextBoxID"
        Me.TextBoxID.Size = New System.Drawing.Size(177, 24)
        Me.TextBoxID.TabIndex = 34
        '
        'LabelID
        '
        Me.LabelID.AutoSize = True
        Me.LabelID.Location = New System.Drawing.Point(813, 61)
        Me.LabelID.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelID.Name = "LabelID"
        Me.LabelID.Size = New System.Drawing.Size(22, 18)
        Me.LabelID.TabIndex = 33
        Me.LabelID.Text = "ID"
        '
        'ButtonDelete
        '
        Me.ButtonDelete.BackColor = System.Drawing.Color.Yellow
        Me.ButtonDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDelete.Location = New System.Drawing.Point(275, 197)
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ButtonDelete.Size = New System.Drawing.Size(67, 32)
        Me.ButtonDelete.TabIndex = 35
        Me.ButtonDelete.Text = "Delete"
        Me.ButtonDelete.UseVisualStyleBackColor = False
        '
        'InventoryTableAdapter
        '
        Me.InventoryTableAdapter.ClearBeforeFill = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn1, Me.CompanyDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.CompanyBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(733, 424)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(251, 69)
        Me.DataGridView1.TabIndex = 36
        Me.DataGridView1.Visible = False
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        '
        'CompanyDataGridViewTextBoxColumn
        '
        Me.CompanyDataGridViewTextBoxColumn.DataPropertyName = "Company"
        Me.CompanyDataGridViewTextBoxColumn.HeaderText = "Company"
        Me.CompanyDataGridViewTextBoxColumn.Name = "CompanyDataGridViewTextBoxColumn"
        '
        'CompanyBindingSource
        '
        Me.CompanyBindingSource.DataMember = "Company"
        Me.CompanyBindingSource.DataSource = Me.LorriVikDataSet
        '
        'LabelCompany
        '
        Me.LabelCompany.AutoSize = True
        Me.LabelCompany.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Company", True))
        Me.LabelCompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCompany.Location = New System.Drawing.Point(189, 5)
        Me.LabelCompany.Name = "LabelCompany"
        Me.LabelCompany.Size = New System.Drawing.Size(255, 37)
        Me.LabelCompany.TabIndex = 37
        Me.LabelCompany.Text = "Company name"
        '
        'CompanyTableAdapter
        '
        Me.CompanyTableAdapter.ClearBeforeFill = True
        '
        'TextBoxCompanyName
        '
        Me.TextBoxCompanyName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompanyBindingSource, "Company", True))
        Me.TextBoxCompanyName.Location = New System.Drawing.Point(80, 9)
        Me.TextBoxCompanyName.Name = "TextBoxCompanyName"
        Me.TextBoxCompanyName.Size = New System.Drawing.Size(675, 24)
        Me.TextBoxCompanyName.TabIndex = 38
        Me.TextBoxCompanyName.Visible = False
        '
        'ButtonOK
        '
        Me.ButtonOK.BackColor = System.Drawing.Color.Yellow
        Me.ButtonOK.Location = New System.Drawing.Point(766, 5)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(99, 28)
        Me.ButtonOK.TabIndex = 39
        Me.ButtonOK.Text = "Confirm"
        Me.ButtonOK.UseVisualStyleBackColor = False
        Me.ButtonOK.Visible = False
        '
        'ButtonPrintReport
        '
        Me.ButtonPrintReport.BackColor = System.Drawing.Color.Yellow
        Me.ButtonPrintReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPrintReport.Location = New System.Drawing.Point(728, 197)
        Me.ButtonPrintReport.Name = "ButtonPrintReport"
        Me.ButtonPrintReport.Size = New System.Drawing.Size(119, 32)
        Me.ButtonPrintReport.TabIndex = 40
        Me.ButtonPrintReport.Text = "Print Report"
        Me.ButtonPrintReport.UseVisualStyleBackColor = False
        '
        'LabelHelp
        '
        Me.LabelHelp.AutoSize = True
        Me.LabelHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHelp.ForeColor = System.Drawing.Color.OrangeRed
        Me.LabelHelp.Location = New System.Drawing.Point(959, 7)
        Me.LabelHelp.Name = "LabelHelp"
        Me.LabelHelp.Size = New System.Drawing.Size(25, 25)
        Me.LabelHelp.TabIndex = 42
        Me.LabelHelp.Text = "?"
        '
        'LabelAbout
        '
        Me.LabelAbout.AutoSize = True
        Me.LabelAbout.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAbout.ForeColor = System.Drawing.Color.OrangeRed
        Me.LabelAbout.Location = New System.Drawing.Point(993, 7)
        Me.LabelAbout.Name = "LabelAbout"
        Me.LabelAbout.Size = New System.Drawing.Size(19, 25)
        Me.LabelAbout.TabIndex = 41
        Me.LabelAbout.Text = "!"
        '
        'ButtonBackupData
        '
        Me.ButtonBackupData.BackColor = System.Drawing.Color.Yellow
        Me.ButtonBackupData.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBackupData.Location = New System.Drawing.Point(600, 197)
        Me.ButtonBackupData.Name = "ButtonBackupData"
        Me.ButtonBackupData.Size = New System.Drawing.Size(126, 32)
        Me.ButtonBackupData.TabIndex = 43
        Me.ButtonBackupData.Text = "Backup Data"
        Me.ButtonBackupData.UseVisualStyleBackColor = False
        '
        'FormInventory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGreen
        Me.ClientSize = New System.Drawing.Size(1025, 603)
        Me.Controls.Add(Me.ButtonBackupData)
        Me.Controls.Add(Me.LabelHelp)
        Me.Controls.Add(Me.LabelAbout)
        Me.Controls.Add(Me.ButtonPrintReport)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.TextBoxCompanyName)
        Me.Controls.Add(Me.LabelCompany)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.ButtonDelete)
        Me.Controls.Add(Me.TextBoxID)
        Me.Controls.Add(Me.LabelID)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.ButtonSearch)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.ButtonAddNewItem)
        Me.Controls.Add(Me.ButtonMoveLast)
        Me.Controls.Add(Me.ButtonMoveNext)
        Me.Controls.Add(Me.ButtonMovePrevious)
        Me.Controls.Add(Me.ButtonMoveFirst)
        Me.Controls.Add(Me.TextBoxNote)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TextBoxWebsite)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBoxManufacturer)
        Me.Controls.Add(Me.TextBoxPrice)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBoxStatus)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBoxStorage)
        Me.Controls.Add(Me.LabelStorage)
        Me.Controls.Add(Me.TextBoxDate_in)
        Me.Controls.Add(Me.TextBoxGrade)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBoxAmount)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBoxKeyword)
        Me.Controls.Add(Me.TextBoxCategory)
        Me.Controls.Add(Me.LabelKeyword)
        Me.Controls.Add(Me.LabelCategory)
        Me.Controls.Add(Me.TextBoxItems)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridViewInventory)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FormInventory"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WelriDex Inventory"
        CType(Me.DataGridViewInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LorriVikDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridViewInventory As System.Windows.Forms.DataGridView
    Friend WithEvents InventoryTableAdapter As LorriVik.LorriVikDataSetTableAdapters.InventoryTableAdapter
    Friend WithEvents InventoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CategoryDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KeywordDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GradeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateinDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StorageDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ManufacturerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WebsiteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InventoryBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents LorriVikDataSet As LorriVik.LorriVikDataSet
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxItems As System.Windows.Forms.TextBox
    Friend WithEvents LabelCategory As System.Windows.Forms.Label
    Friend WithEvents LabelKeyword As System.Windows.Forms.Label
    Friend WithEvents TextBoxCategory As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxKeyword As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDate_in As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxGrade As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxStorage As System.Windows.Forms.TextBox
    Friend WithEvents LabelStorage As System.Windows.Forms.Label
    Friend WithEvents TextBoxWebsite As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBoxManufacturer As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBoxStatus As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNote As System.Windows.Forms.TextBox
    Friend WithEvents ButtonMoveFirst As System.Windows.Forms.Button
    Friend WithEvents ButtonMovePrevious As System.Windows.Forms.Button
    Friend WithEvents ButtonMoveNext As System.Windows.Forms.Button
    Friend WithEvents ButtonMoveLast As System.Windows.Forms.Button
    Friend WithEvents ButtonAddNewItem As System.Windows.Forms.Button
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents ButtonSearch As System.Windows.Forms.Button
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents TextBoxID As System.Windows.Forms.TextBox
    Friend WithEvents LabelID As System.Windows.Forms.Label
    Friend WithEvents ButtonDelete As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents IDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompanyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LabelCompany As System.Windows.Forms.Label
    Friend WithEvents CompanyTableAdapter As LorriVik.LorriVikDataSetTableAdapters.CompanyTableAdapter
    Friend WithEvents TextBoxCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonPrintReport As System.Windows.Forms.Button
    Friend WithEvents LabelHelp As System.Windows.Forms.Label
    Friend WithEvents LabelAbout As System.Windows.Forms.Label
    Friend WithEvents ButtonBackupData As System.Windows.Forms.Button

End Class
