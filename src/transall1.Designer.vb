<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class transall1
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(transall1))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Tbalances11BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New calnevel.DataSet1()
        Me.Category1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tr1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tr1TableAdapter = New calnevel.DataSet1TableAdapters.tr1TableAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Tbalances11TableAdapter = New calnevel.DataSet1TableAdapters.tbalances11TableAdapter()
        Me.Category1TableAdapter = New calnevel.DataSet1TableAdapters.category1TableAdapter()
        Me.TaxBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TaxTableAdapter = New calnevel.DataSet1TableAdapters.taxTableAdapter()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayeeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Accounts1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.CategoryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.LinksDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Credit1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Essentials1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Date1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FitidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbalances11BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Category1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tr1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.PayeeDataGridViewTextBoxColumn, Me.Accounts1DataGridViewTextBoxColumn, Me.CategoryDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn, Me.LinksDataGridViewTextBoxColumn, Me.DateDataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn, Me.Credit1DataGridViewTextBoxColumn, Me.Essentials1DataGridViewTextBoxColumn, Me.Date1DataGridViewTextBoxColumn, Me.FitidDataGridViewTextBoxColumn, Me.Column1})
        Me.DataGridView1.DataSource = Me.Tr1BindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(25, 12)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(743, 260)
        Me.DataGridView1.TabIndex = 0
        '
        'Tbalances11BindingSource
        '
        Me.Tbalances11BindingSource.DataMember = "tbalances11"
        Me.Tbalances11BindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Category1BindingSource
        '
        Me.Category1BindingSource.DataMember = "category1"
        Me.Category1BindingSource.DataSource = Me.DataSet1
        '
        'Tr1BindingSource
        '
        Me.Tr1BindingSource.DataMember = "tr1"
        Me.Tr1BindingSource.DataSource = Me.DataSet1
        '
        'Tr1TableAdapter
        '
        Me.Tr1TableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(667, 288)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(101, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Update"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(556, 288)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(101, 23)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Add"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(22, 292)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(520, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Click account, category or tax description to change values. Double click for att" & _
            "achment links."
        '
        'Tbalances11TableAdapter
        '
        Me.Tbalances11TableAdapter.ClearBeforeFill = True
        '
        'Category1TableAdapter
        '
        Me.Category1TableAdapter.ClearBeforeFill = True
        '
        'TaxBindingSource
        '
        Me.TaxBindingSource.DataMember = "tax"
        Me.TaxBindingSource.DataSource = Me.DataSet1
        '
        'TaxTableAdapter
        '
        Me.TaxTableAdapter.ClearBeforeFill = True
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'PayeeDataGridViewTextBoxColumn
        '
        Me.PayeeDataGridViewTextBoxColumn.DataPropertyName = "payee"
        Me.PayeeDataGridViewTextBoxColumn.HeaderText = "Vendor"
        Me.PayeeDataGridViewTextBoxColumn.Name = "PayeeDataGridViewTextBoxColumn"
        '
        'Accounts1DataGridViewTextBoxColumn
        '
        Me.Accounts1DataGridViewTextBoxColumn.DataPropertyName = "accounts1"
        Me.Accounts1DataGridViewTextBoxColumn.DataSource = Me.Tbalances11BindingSource
        Me.Accounts1DataGridViewTextBoxColumn.DisplayMember = "name1"
        Me.Accounts1DataGridViewTextBoxColumn.DisplayStyleForCurrentCellOnly = True
        Me.Accounts1DataGridViewTextBoxColumn.HeaderText = "Accounts"
        Me.Accounts1DataGridViewTextBoxColumn.Name = "Accounts1DataGridViewTextBoxColumn"
        Me.Accounts1DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Accounts1DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Accounts1DataGridViewTextBoxColumn.ValueMember = "name1"
        '
        'CategoryDataGridViewTextBoxColumn
        '
        Me.CategoryDataGridViewTextBoxColumn.DataPropertyName = "category"
        Me.CategoryDataGridViewTextBoxColumn.DataSource = Me.Category1BindingSource
        Me.CategoryDataGridViewTextBoxColumn.DisplayMember = "category"
        Me.CategoryDataGridViewTextBoxColumn.DisplayStyleForCurrentCellOnly = True
        Me.CategoryDataGridViewTextBoxColumn.HeaderText = "Category"
        Me.CategoryDataGridViewTextBoxColumn.Name = "CategoryDataGridViewTextBoxColumn"
        Me.CategoryDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CategoryDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.CategoryDataGridViewTextBoxColumn.ValueMember = "category"
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "description"
        Me.DescriptionDataGridViewTextBoxColumn.DataSource = Me.TaxBindingSource
        Me.DescriptionDataGridViewTextBoxColumn.DisplayMember = "taxp1"
        Me.DescriptionDataGridViewTextBoxColumn.DisplayStyleForCurrentCellOnly = True
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Tax description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DescriptionDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DescriptionDataGridViewTextBoxColumn.ValueMember = "taxp1"
        '
        'LinksDataGridViewTextBoxColumn
        '
        Me.LinksDataGridViewTextBoxColumn.DataPropertyName = "links"
        Me.LinksDataGridViewTextBoxColumn.HeaderText = "Attachments"
        Me.LinksDataGridViewTextBoxColumn.Name = "LinksDataGridViewTextBoxColumn"
        '
        'DateDataGridViewTextBoxColumn
        '
        Me.DateDataGridViewTextBoxColumn.DataPropertyName = "date"
        Me.DateDataGridViewTextBoxColumn.HeaderText = "Date (mm/dd/yy)"
        Me.DateDataGridViewTextBoxColumn.Name = "DateDataGridViewTextBoxColumn"
        '
        'AmountDataGridViewTextBoxColumn
        '
        Me.AmountDataGridViewTextBoxColumn.DataPropertyName = "amount"
        Me.AmountDataGridViewTextBoxColumn.HeaderText = "Expense amount"
        Me.AmountDataGridViewTextBoxColumn.Name = "AmountDataGridViewTextBoxColumn"
        '
        'Credit1DataGridViewTextBoxColumn
        '
        Me.Credit1DataGridViewTextBoxColumn.DataPropertyName = "credit1"
        Me.Credit1DataGridViewTextBoxColumn.HeaderText = "Credit Amount"
        Me.Credit1DataGridViewTextBoxColumn.Name = "Credit1DataGridViewTextBoxColumn"
        '
        'Essentials1DataGridViewTextBoxColumn
        '
        Me.Essentials1DataGridViewTextBoxColumn.DataPropertyName = "essentials1"
        Me.Essentials1DataGridViewTextBoxColumn.HeaderText = "Essential Category"
        Me.Essentials1DataGridViewTextBoxColumn.Name = "Essentials1DataGridViewTextBoxColumn"
        Me.Essentials1DataGridViewTextBoxColumn.Visible = False
        '
        'Date1DataGridViewTextBoxColumn
        '
        Me.Date1DataGridViewTextBoxColumn.DataPropertyName = "date1"
        Me.Date1DataGridViewTextBoxColumn.HeaderText = "date1"
        Me.Date1DataGridViewTextBoxColumn.Name = "Date1DataGridViewTextBoxColumn"
        Me.Date1DataGridViewTextBoxColumn.Visible = False
        '
        'FitidDataGridViewTextBoxColumn
        '
        Me.FitidDataGridViewTextBoxColumn.DataPropertyName = "fitid"
        Me.FitidDataGridViewTextBoxColumn.HeaderText = "fitid"
        Me.FitidDataGridViewTextBoxColumn.Name = "FitidDataGridViewTextBoxColumn"
        Me.FitidDataGridViewTextBoxColumn.Visible = False
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column1.DataPropertyName = "id"
        Me.Column1.HeaderText = "Action"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Text = "Delete"
        Me.Column1.UseColumnTextForButtonValue = True
        Me.Column1.Width = 62
        '
        'transall1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(780, 323)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "transall1"
        Me.Text = "View and Edit Transactions"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbalances11BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Category1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tr1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet1 As calnevel.DataSet1
    Friend WithEvents Tr1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tr1TableAdapter As calnevel.DataSet1TableAdapters.tr1TableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Tbalances11BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tbalances11TableAdapter As calnevel.DataSet1TableAdapters.tbalances11TableAdapter
    Friend WithEvents Category1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Category1TableAdapter As calnevel.DataSet1TableAdapters.category1TableAdapter
    Friend WithEvents TaxBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TaxTableAdapter As calnevel.DataSet1TableAdapters.taxTableAdapter
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayeeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Accounts1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents CategoryDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents LinksDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Credit1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Essentials1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Date1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FitidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewButtonColumn
End Class
