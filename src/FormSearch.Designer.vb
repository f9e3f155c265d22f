<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSearch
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSearch))
        Me.LorriVikDataSet = New LorriVik.LorriVikDataSet()
        Me.DataGridViewInventory = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemsDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CategoryDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KeywordDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GradeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateinDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StorageDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ManufacturerDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WebsiteDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoteDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryTableAdapter = New LorriVik.LorriVikDataSetTableAdapters.InventoryTableAdapter()
        Me.TextBoxSearchID = New System.Windows.Forms.TextBox()
        Me.LabelID = New System.Windows.Forms.Label()
        Me.TextBoxNote = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBoxWebsite = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBoxManufacturer = New System.Windows.Forms.TextBox()
        Me.TextBoxPrice = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBoxStatus = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBoxStorage = New System.Windows.Forms.TextBox()
        Me.LabelStorage = New System.Windows.Forms.Label()
        Me.TextBoxDate_in = New System.Windows.Forms.TextBox()
        Me.TextBoxGrade = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxAmount = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBoxSearchKeyword = New System.Windows.Forms.TextBox()
        Me.TextBoxSearchCategory = New System.Windows.Forms.TextBox()
        Me.LabelKeyword = New System.Windows.Forms.Label()
        Me.LabelCategory = New System.Windows.Forms.Label()
        Me.TextBoxSearchItems = New System.Windows.Forms.TextBox()
        Me.LabelItem = New System.Windows.Forms.Label()
        Me.BindingNavigatorSearch = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonPrintForm = New System.Windows.Forms.Button()
        Me.PrintFormSearch = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.ButtonReturn = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.TextBoxID = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxKeyword = New System.Windows.Forms.TextBox()
        Me.TextBoxCategory = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBoxItems = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LabelHelp = New System.Windows.Forms.Label()
        Me.LabelAbout = New System.Windows.Forms.Label()
        CType(Me.LorriVikDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigatorSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigatorSearch.SuspendLayout()
        Me.SuspendLayout()
        '
        'LorriVikDataSet
        '
        Me.LorriVikDataSet.DataSetName = "LorriVikDataSet"
        Me.LorriVikDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewInventory
        '
        Me.DataGridViewInventory.AllowUserToAddRows = False
        Me.DataGridViewInventory.AutoGenerateColumns = False
        Me.DataGridViewInventory.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewInventory.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn1, Me.ItemsDataGridViewTextBoxColumn1, Me.CategoryDataGridViewTextBoxColumn1, Me.KeywordDataGridViewTextBoxColumn1, Me.AmountDataGridViewTextBoxColumn1, Me.GradeDataGridViewTextBoxColumn1, Me.DateinDataGridViewTextBoxColumn1, Me.StorageDataGridViewTextBoxColumn1, Me.StatusDataGridViewTextBoxColumn1, Me.PriceDataGridViewTextBoxColumn1, Me.ManufacturerDataGridViewTextBoxColumn1, Me.WebsiteDataGridViewTextBoxColumn1, Me.NoteDataGridViewTextBoxColumn1})
        Me.DataGridViewInventory.DataSource = Me.InventoryBindingSource
        Me.DataGridViewInventory.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DataGridViewInventory.Location = New System.Drawing.Point(0, 289)
        Me.DataGridViewInventory.Name = "DataGridViewInventory"
        Me.DataGridViewInventory.Size = New System.Drawing.Size(534, 307)
        Me.DataGridViewInventory.TabIndex = 1
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        '
        'ItemsDataGridViewTextBoxColumn1
        '
        Me.ItemsDataGridViewTextBoxColumn1.DataPropertyName = "Items"
        Me.ItemsDataGridViewTextBoxColumn1.HeaderText = "Items"
        Me.ItemsDataGridViewTextBoxColumn1.Name = "ItemsDataGridViewTextBoxColumn1"
        '
        'CategoryDataGridViewTextBoxColumn1
        '
        Me.CategoryDataGridViewTextBoxColumn1.DataPropertyName = "Category"
        Me.CategoryDataGridViewTextBoxColumn1.HeaderText = "Category"
        Me.CategoryDataGridViewTextBoxColumn1.Name = "CategoryDataGridViewTextBoxColumn1"
        '
        'KeywordDataGridViewTextBoxColumn1
        '
        Me.KeywordDataGridViewTextBoxColumn1.DataPropertyName = "Keyword"
        Me.KeywordDataGridViewTextBoxColumn1.HeaderText = "Keyword"
        Me.KeywordDataGridViewTextBoxColumn1.Name = "KeywordDataGridViewTextBoxColumn1"
        '
        'AmountDataGridViewTextBoxColumn1
        '
        Me.AmountDataGridViewTextBoxColumn1.DataPropertyName = "Amount"
        Me.AmountDataGridViewTextBoxColumn1.HeaderText = "Amount"
        Me.AmountDataGridViewTextBoxColumn1.Name = "AmountDataGridViewTextBoxColumn1"
        '
        'GradeDataGridViewTextBoxColumn1
        '
        Me.GradeDataGridViewTextBoxColumn1.DataPropertyName = "Grade"
        Me.GradeDataGridViewTextBoxColumn1.HeaderText = "Grade"
        Me.GradeDataGridViewTextBoxColumn1.Name = "GradeDataGridViewTextBoxColumn1"
        '
        'DateinDataGridViewTextBoxColumn1
        '
        Me.DateinDataGridViewTextBoxColumn1.DataPropertyName = "Date_in"
        Me.DateinDataGridViewTextBoxColumn1.HeaderText = "Date_in"
        Me.DateinDataGridViewTextBoxColumn1.Name = "DateinDataGridViewTextBoxColumn1"
        '
        'StorageDataGridViewTextBoxColumn1
        '
        Me.StorageDataGridViewTextBoxColumn1.DataPropertyName = "Storage"
        Me.StorageDataGridViewTextBoxColumn1.HeaderText = "Storage"
        Me.StorageDataGridViewTextBoxColumn1.Name = "StorageDataGridViewTextBoxColumn1"
        '
        'StatusDataGridViewTextBoxColumn1
        '
        Me.StatusDataGridViewTextBoxColumn1.DataPropertyName = "Status"
        Me.StatusDataGridViewTextBoxColumn1.HeaderText = "Status"
        Me.StatusDataGridViewTextBoxColumn1.Name = "StatusDataGridViewTextBoxColumn1"
        '
        'PriceDataGridViewTextBoxColumn1
        '
        Me.PriceDataGridViewTextBoxColumn1.DataPropertyName = "Price"
        Me.PriceDataGridViewTextBoxColumn1.HeaderText = "Price"
        Me.PriceDataGridViewTextBoxColumn1.Name = "PriceDataGridViewTextBoxColumn1"
        '
        'ManufacturerDataGridViewTextBoxColumn1
        '
        Me.ManufacturerDataGridViewTextBoxColumn1.DataPropertyName = "Manufacturer"
        Me.ManufacturerDataGridViewTextBoxColumn1.HeaderText = "Manufacturer"
        Me.ManufacturerDataGridViewTextBoxColumn1.Name = "ManufacturerDataGridViewTextBoxColumn1"
        '
        'WebsiteDataGridViewTextBoxColumn1
        '
        Me.WebsiteDataGridViewTextBoxColumn1.DataPropertyName = "Website"
        Me.WebsiteDataGridViewTextBoxColumn1.HeaderText = "Website"
        Me.WebsiteDataGridViewTextBoxColumn1.Name = "WebsiteDataGridViewTextBoxColumn1"
        '
        'NoteDataGridViewTextBoxColumn1
        '
        Me.NoteDataGridViewTextBoxColumn1.DataPropertyName = "Note"
        Me.NoteDataGridViewTextBoxColumn1.HeaderText = "Note"
        Me.NoteDataGridViewTextBoxColumn1.Name = "NoteDataGridViewTextBoxColumn1"
        '
        'InventoryBindingSource
        '
        Me.InventoryBindingSource.DataMember = "Inventory"
        Me.InventoryBindingSource.DataSource = Me.LorriVikDataSet
        '
        'InventoryTableAdapter
        '
        Me.InventoryTableAdapter.ClearBeforeFill = True
        '
        'TextBoxSearchID
        '
        Me.TextBoxSearchID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSearchID.Location = New System.Drawing.Point(384, 8)
        Me.TextBoxSearchID.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxSearchID.Name = "TextBoxSearchID"
        Me.TextBoxSearchID.Size = New System.Drawing.Size(111, 22)
        Me.TextBoxSearchID.TabIndex = 63
        '
        'LabelID
        '
        Me.LabelID.AutoSize = True
        Me.LabelID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelID.Location = New System.Drawing.Point(360, 14)
        Me.LabelID.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelID.Name = "LabelID"
        Me.LabelID.Size = New System.Drawing.Size(21, 16)
        Me.LabelID.TabIndex = 62
        Me.LabelID.Text = "ID"
        '
        'TextBoxNote
        '
        Me.TextBoxNote.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Note", True))
        Me.TextBoxNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxNote.Location = New System.Drawing.Point(76, 232)
        Me.TextBoxNote.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxNote.Multiline = True
        Me.TextBoxNote.Name = "TextBoxNote"
        Me.TextBoxNote.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxNote.Size = New System.Drawing.Size(452, 24)
        Me.TextBoxNote.TabIndex = 61
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(35, 234)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(37, 16)
        Me.Label12.TabIndex = 60
        Me.Label12.Text = "Note"
        '
        'TextBoxWebsite
        '
        Me.TextBoxWebsite.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Website", True))
        Me.TextBoxWebsite.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWebsite.Location = New System.Drawing.Point(76, 206)
        Me.TextBoxWebsite.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxWebsite.Name = "TextBoxWebsite"
        Me.TextBoxWebsite.Size = New System.Drawing.Size(451, 22)
        Me.TextBoxWebsite.TabIndex = 59
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(15, 206)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(58, 16)
        Me.Label8.TabIndex = 58
        Me.Label8.Text = "Website"
        '
        'TextBoxManufacturer
        '
        Me.TextBoxManufacturer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Manufacturer", True))
        Me.TextBoxManufacturer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxManufacturer.Location = New System.Drawing.Point(280, 180)
        Me.TextBoxManufacturer.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxManufacturer.Name = "TextBoxManufacturer"
        Me.TextBoxManufacturer.Size = New System.Drawing.Size(247, 22)
        Me.TextBoxManufacturer.TabIndex = 57
        '
        'TextBoxPrice
        '
        Me.TextBoxPrice.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Price", True))
        Me.TextBoxPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPrice.Location = New System.Drawing.Point(434, 128)
        Me.TextBoxPrice.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxPrice.Name = "TextBoxPrice"
        Me.TextBoxPrice.Size = New System.Drawing.Size(93, 22)
        Me.TextBoxPrice.TabIndex = 56
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(204, 181)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 16)
        Me.Label9.TabIndex = 55
        Me.Label9.Text = "Manufacturer"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(399, 134)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(39, 16)
        Me.Label10.TabIndex = 54
        Me.Label10.Text = "Price"
        '
        'TextBoxStatus
        '
        Me.TextBoxStatus.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Status", True))
        Me.TextBoxStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxStatus.Location = New System.Drawing.Point(77, 180)
        Me.TextBoxStatus.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxStatus.Name = "TextBoxStatus"
        Me.TextBoxStatus.Size = New System.Drawing.Size(128, 22)
        Me.TextBoxStatus.TabIndex = 53
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(28, 183)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 16)
        Me.Label11.TabIndex = 52
        Me.Label11.Text = "Status"
        '
        'TextBoxStorage
        '
        Me.TextBoxStorage.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Storage", True))
        Me.TextBoxStorage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxStorage.Location = New System.Drawing.Point(280, 155)
        Me.TextBoxStorage.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxStorage.Name = "TextBoxStorage"
        Me.TextBoxStorage.Size = New System.Drawing.Size(247, 22)
        Me.TextBoxStorage.TabIndex = 51
        '
        'LabelStorage
        '
        Me.LabelStorage.AutoSize = True
        Me.LabelStorage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStorage.Location = New System.Drawing.Point(226, 155)
        Me.LabelStorage.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelStorage.Name = "LabelStorage"
        Me.LabelStorage.Size = New System.Drawing.Size(56, 16)
        Me.LabelStorage.TabIndex = 50
        Me.LabelStorage.Text = "Storage"
        '
        'TextBoxDate_in
        '
        Me.TextBoxDate_in.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Date_in", True))
        Me.TextBoxDate_in.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDate_in.Location = New System.Drawing.Point(77, 154)
        Me.TextBoxDate_in.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxDate_in.Name = "TextBoxDate_in"
        Me.TextBoxDate_in.Size = New System.Drawing.Size(128, 22)
        Me.TextBoxDate_in.TabIndex = 49
        '
        'TextBoxGrade
        '
        Me.TextBoxGrade.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Grade", True))
        Me.TextBoxGrade.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGrade.Location = New System.Drawing.Point(280, 128)
        Me.TextBoxGrade.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxGrade.Name = "TextBoxGrade"
        Me.TextBoxGrade.Size = New System.Drawing.Size(104, 22)
        Me.TextBoxGrade.TabIndex = 48
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(23, 158)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 16)
        Me.Label4.TabIndex = 47
        Me.Label4.Text = "Date in"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(236, 129)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 16)
        Me.Label5.TabIndex = 46
        Me.Label5.Text = "Grade"
        '
        'TextBoxAmount
        '
        Me.TextBoxAmount.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Amount", True))
        Me.TextBoxAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAmount.Location = New System.Drawing.Point(77, 128)
        Me.TextBoxAmount.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxAmount.Name = "TextBoxAmount"
        Me.TextBoxAmount.Size = New System.Drawing.Size(128, 22)
        Me.TextBoxAmount.TabIndex = 45
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(19, 131)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 16)
        Me.Label6.TabIndex = 44
        Me.Label6.Text = "Amount"
        '
        'TextBoxSearchKeyword
        '
        Me.TextBoxSearchKeyword.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSearchKeyword.Location = New System.Drawing.Point(141, 35)
        Me.TextBoxSearchKeyword.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxSearchKeyword.Name = "TextBoxSearchKeyword"
        Me.TextBoxSearchKeyword.Size = New System.Drawing.Size(177, 22)
        Me.TextBoxSearchKeyword.TabIndex = 43
        '
        'TextBoxSearchCategory
        '
        Me.TextBoxSearchCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSearchCategory.Location = New System.Drawing.Point(384, 34)
        Me.TextBoxSearchCategory.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxSearchCategory.Name = "TextBoxSearchCategory"
        Me.TextBoxSearchCategory.Size = New System.Drawing.Size(111, 22)
        Me.TextBoxSearchCategory.TabIndex = 42
        '
        'LabelKeyword
        '
        Me.LabelKeyword.AutoSize = True
        Me.LabelKeyword.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKeyword.Location = New System.Drawing.Point(79, 38)
        Me.LabelKeyword.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelKeyword.Name = "LabelKeyword"
        Me.LabelKeyword.Size = New System.Drawing.Size(60, 16)
        Me.LabelKeyword.TabIndex = 41
        Me.LabelKeyword.Text = "Keyword"
        '
        'LabelCategory
        '
        Me.LabelCategory.AutoSize = True
        Me.LabelCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCategory.Location = New System.Drawing.Point(322, 37)
        Me.LabelCategory.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelCategory.Name = "LabelCategory"
        Me.LabelCategory.Size = New System.Drawing.Size(63, 16)
        Me.LabelCategory.TabIndex = 40
        Me.LabelCategory.Text = "Category"
        '
        'TextBoxSearchItems
        '
        Me.TextBoxSearchItems.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSearchItems.Location = New System.Drawing.Point(141, 8)
        Me.TextBoxSearchItems.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxSearchItems.Name = "TextBoxSearchItems"
        Me.TextBoxSearchItems.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TextBoxSearchItems.Size = New System.Drawing.Size(177, 22)
        Me.TextBoxSearchItems.TabIndex = 39
        '
        'LabelItem
        '
        Me.LabelItem.AutoSize = True
        Me.LabelItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelItem.Location = New System.Drawing.Point(106, 11)
        Me.LabelItem.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelItem.Name = "LabelItem"
        Me.LabelItem.Size = New System.Drawing.Size(33, 16)
        Me.LabelItem.TabIndex = 38
        Me.LabelItem.Text = "Item"
        '
        'BindingNavigatorSearch
        '
        Me.BindingNavigatorSearch.AddNewItem = Nothing
        Me.BindingNavigatorSearch.BackColor = System.Drawing.Color.Yellow
        Me.BindingNavigatorSearch.BindingSource = Me.InventoryBindingSource
        Me.BindingNavigatorSearch.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigatorSearch.DeleteItem = Nothing
        Me.BindingNavigatorSearch.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigatorSearch.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.BindingNavigatorSearch.Location = New System.Drawing.Point(2, 261)
        Me.BindingNavigatorSearch.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigatorSearch.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigatorSearch.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigatorSearch.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigatorSearch.Name = "BindingNavigatorSearch"
        Me.BindingNavigatorSearch.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigatorSearch.Size = New System.Drawing.Size(203, 25)
        Me.BindingNavigatorSearch.TabIndex = 64
        Me.BindingNavigatorSearch.Text = "BindingNavigatorSearch"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(29, 22)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "总项数"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "移到第一条记录"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "移到上一条记录"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "当前位置"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "移到下一条记录"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "移到最后一条记录"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ButtonPrintForm
        '
        Me.ButtonPrintForm.BackColor = System.Drawing.Color.Yellow
        Me.ButtonPrintForm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPrintForm.Location = New System.Drawing.Point(209, 261)
        Me.ButtonPrintForm.Name = "ButtonPrintForm"
        Me.ButtonPrintForm.Size = New System.Drawing.Size(175, 27)
        Me.ButtonPrintForm.TabIndex = 69
        Me.ButtonPrintForm.Text = "Print selected record"
        Me.ButtonPrintForm.UseVisualStyleBackColor = False
        '
        'PrintFormSearch
        '
        Me.PrintFormSearch.DocumentName = "document"
        Me.PrintFormSearch.Form = Me
        Me.PrintFormSearch.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintFormSearch.PrinterSettings = CType(resources.GetObject("PrintFormSearch.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintFormSearch.PrintFileName = Nothing
        '
        'ButtonReturn
        '
        Me.ButtonReturn.BackColor = System.Drawing.Color.Yellow
        Me.ButtonReturn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonReturn.Location = New System.Drawing.Point(388, 261)
        Me.ButtonReturn.Name = "ButtonReturn"
        Me.ButtonReturn.Size = New System.Drawing.Size(146, 27)
        Me.ButtonReturn.TabIndex = 70
        Me.ButtonReturn.Text = "Return to inventory"
        Me.ButtonReturn.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(14, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 25)
        Me.Label1.TabIndex = 71
        Me.Label1.Text = "Search"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(28, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 25)
        Me.Label2.TabIndex = 72
        Me.Label2.Text = "by"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(10, 67)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(515, 4)
        Me.FlowLayoutPanel1.TabIndex = 73
        '
        'TextBoxID
        '
        Me.TextBoxID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "ID", True))
        Me.TextBoxID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxID.Location = New System.Drawing.Point(384, 78)
        Me.TextBoxID.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxID.Name = "TextBoxID"
        Me.TextBoxID.Size = New System.Drawing.Size(144, 22)
        Me.TextBoxID.TabIndex = 81
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(361, 86)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(21, 16)
        Me.Label3.TabIndex = 80
        Me.Label3.Text = "ID"
        '
        'TextBoxKeyword
        '
        Me.TextBoxKeyword.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Keyword", True))
        Me.TextBoxKeyword.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxKeyword.Location = New System.Drawing.Point(76, 103)
        Me.TextBoxKeyword.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxKeyword.Name = "TextBoxKeyword"
        Me.TextBoxKeyword.Size = New System.Drawing.Size(242, 22)
        Me.TextBoxKeyword.TabIndex = 79
        '
        'TextBoxCategory
        '
        Me.TextBoxCategory.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Category", True))
        Me.TextBoxCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCategory.Location = New System.Drawing.Point(384, 103)
        Me.TextBoxCategory.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxCategory.Name = "TextBoxCategory"
        Me.TextBoxCategory.Size = New System.Drawing.Size(143, 22)
        Me.TextBoxCategory.TabIndex = 78
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 108)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 16)
        Me.Label7.TabIndex = 77
        Me.Label7.Text = "Keyword"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(319, 106)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 16)
        Me.Label13.TabIndex = 76
        Me.Label13.Text = "Category"
        '
        'TextBoxItems
        '
        Me.TextBoxItems.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "Items", True))
        Me.TextBoxItems.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxItems.Location = New System.Drawing.Point(76, 78)
        Me.TextBoxItems.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxItems.Name = "TextBoxItems"
        Me.TextBoxItems.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TextBoxItems.Size = New System.Drawing.Size(242, 22)
        Me.TextBoxItems.TabIndex = 75
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(39, 86)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(33, 16)
        Me.Label14.TabIndex = 74
        Me.Label14.Text = "Item"
        '
        'LabelHelp
        '
        Me.LabelHelp.AutoSize = True
        Me.LabelHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHelp.ForeColor = System.Drawing.Color.OrangeRed
        Me.LabelHelp.Location = New System.Drawing.Point(500, 34)
        Me.LabelHelp.Name = "LabelHelp"
        Me.LabelHelp.Size = New System.Drawing.Size(25, 25)
        Me.LabelHelp.TabIndex = 83
        Me.LabelHelp.Text = "?"
        '
        'LabelAbout
        '
        Me.LabelAbout.AutoSize = True
        Me.LabelAbout.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAbout.ForeColor = System.Drawing.Color.OrangeRed
        Me.LabelAbout.Location = New System.Drawing.Point(504, 7)
        Me.LabelAbout.Name = "LabelAbout"
        Me.LabelAbout.Size = New System.Drawing.Size(19, 25)
        Me.LabelAbout.TabIndex = 82
        Me.LabelAbout.Text = "!"
        '
        'FormSearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGreen
        Me.ClientSize = New System.Drawing.Size(534, 596)
        Me.Controls.Add(Me.LabelHelp)
        Me.Controls.Add(Me.LabelAbout)
        Me.Controls.Add(Me.TextBoxID)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBoxKeyword)
        Me.Controls.Add(Me.TextBoxCategory)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TextBoxItems)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonReturn)
        Me.Controls.Add(Me.ButtonPrintForm)
        Me.Controls.Add(Me.BindingNavigatorSearch)
        Me.Controls.Add(Me.TextBoxSearchID)
        Me.Controls.Add(Me.LabelID)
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
        Me.Controls.Add(Me.TextBoxSearchKeyword)
        Me.Controls.Add(Me.TextBoxSearchCategory)
        Me.Controls.Add(Me.LabelKeyword)
        Me.Controls.Add(Me.LabelCategory)
        Me.Controls.Add(Me.TextBoxSearchItems)
        Me.Controls.Add(Me.LabelItem)
        Me.Controls.Add(Me.DataGridViewInventory)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormSearch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WelriDex Inventory Search"
        CType(Me.LorriVikDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigatorSearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigatorSearch.ResumeLayout(False)
        Me.BindingNavigatorSearch.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LorriVikDataSet As LorriVikDataSet
    Friend WithEvents DataGridViewInventory As System.Windows.Forms.DataGridView
    Friend WithEvents IDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemsDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CategoryDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KeywordDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GradeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateinDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StorageDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ManufacturerDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WebsiteDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoteDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InventoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventoryTableAdapter As LorriVik.LorriVikDataSetTableAdapters.InventoryTableAdapter
    Friend WithEvents TextBoxSearchID As System.Windows.Forms.TextBox
    Friend WithEvents LabelID As System.Windows.Forms.Label
    Friend WithEvents TextBoxNote As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBoxWebsite As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBoxManufacturer As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBoxStatus As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBoxStorage As System.Windows.Forms.TextBox
    Friend WithEvents LabelStorage As System.Windows.Forms.Label
    Friend WithEvents TextBoxDate_in As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxGrade As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSearchKeyword As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSearchCategory As System.Windows.Forms.TextBox
    Friend WithEvents LabelKeyword As System.Windows.Forms.Label
    Friend WithEvents LabelCategory As System.Windows.Forms.Label
    Friend WithEvents TextBoxSearchItems As System.Windows.Forms.TextBox
    Friend WithEvents LabelItem As System.Windows.Forms.Label
    Friend WithEvents BindingNavigatorSearch As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonPrintForm As System.Windows.Forms.Button
    Friend WithEvents PrintFormSearch As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents ButtonReturn As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxID As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxKeyword As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCategory As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBoxItems As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LabelHelp As System.Windows.Forms.Label
    Friend WithEvents LabelAbout As System.Windows.Forms.Label
End Class
