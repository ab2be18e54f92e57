<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class shares1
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(shares1))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Button1 = New System.Windows.Forms.Button
        Me.Securities1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New calnevel.DataSet1
        Me.Securities1TableAdapter = New calnevel.DataSet1TableAdapters.securities1TableAdapter
        Me.Exchange1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Exchange1TableAdapter = New calnevel.DataSet1TableAdapters.exchange1TableAdapter
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Sec1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Buy1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Bcom1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Sale1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Scom1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Buydate1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Saledate1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QtyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CommentsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Securities1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Exchange1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.Sec1DataGridViewTextBoxColumn, Me.Buy1DataGridViewTextBoxColumn, Me.Bcom1DataGridViewTextBoxColumn, Me.Sale1DataGridViewTextBoxColumn, Me.Scom1DataGridViewTextBoxColumn, Me.Buydate1DataGridViewTextBoxColumn, Me.Saledate1DataGridViewTextBoxColumn, Me.QtyDataGridViewTextBoxColumn, Me.CommentsDataGridViewTextBoxColumn, Me.Column1})
        Me.DataGridView1.DataSource = Me.Securities1BindingSource
        Me.DataGridView1.GridColor = System.Drawing.SystemColors.ControlLight
        Me.DataGridView1.Location = New System.Drawing.Point(20, 18)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(864, 319)
        Me.DataGridView1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(774, 343)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(109, 24)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Update"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Securities1BindingSource
        '
        Me.Securities1BindingSource.DataMember = "securities1"
        Me.Securities1BindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Securities1TableAdapter
        '
        Me.Securities1TableAdapter.ClearBeforeFill = True
        '
        'Exchange1BindingSource
        '
        Me.Exchange1BindingSource.DataMember = "exchange1"
        Me.Exchange1BindingSource.DataSource = Me.DataSet1
        '
        'Exchange1TableAdapter
        '
        Me.Exchange1TableAdapter.ClearBeforeFill = True
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'Sec1DataGridViewTextBoxColumn
        '
        Me.Sec1DataGridViewTextBoxColumn.DataPropertyName = "sec1"
        Me.Sec1DataGridViewTextBoxColumn.HeaderText = "Security"
        Me.Sec1DataGridViewTextBoxColumn.Name = "Sec1DataGridViewTextBoxColumn"
        '
        'Buy1DataGridViewTextBoxColumn
        '
        Me.Buy1DataGridViewTextBoxColumn.DataPropertyName = "buy1"
        Me.Buy1DataGridViewTextBoxColumn.HeaderText = "Buy Price"
        Me.Buy1DataGridViewTextBoxColumn.Name = "Buy1DataGridViewTextBoxColumn"
        '
        'Bcom1DataGridViewTextBoxColumn
        '
        Me.Bcom1DataGridViewTextBoxColumn.DataPropertyName = "bcom1"
        Me.Bcom1DataGridViewTextBoxColumn.HeaderText = "Buy Commission"
        Me.Bcom1DataGridViewTextBoxColumn.Name = "Bcom1DataGridViewTextBoxColumn"
        '
        'Sale1DataGridViewTextBoxColumn
        '
        Me.Sale1DataGridViewTextBoxColumn.DataPropertyName = "sale1"
        Me.Sale1DataGridViewTextBoxColumn.HeaderText = "Sale Price"
        Me.Sale1DataGridViewTextBoxColumn.Name = "Sale1DataGridViewTextBoxColumn"
        '
        'Scom1DataGridViewTextBoxColumn
        '
        Me.Scom1DataGridViewTextBoxColumn.DataPropertyName = "scom1"
        Me.Scom1DataGridViewTextBoxColumn.HeaderText = "Sale Commission"
        Me.Scom1DataGridViewTextBoxColumn.Name = "Scom1DataGridViewTextBoxColumn"
        '
        'Buydate1DataGridViewTextBoxColumn
        '
        Me.Buydate1DataGridViewTextBoxColumn.DataPropertyName = "buydate1"
        Me.Buydate1DataGridViewTextBoxColumn.HeaderText = "Buy Date (mm/dd/yyyy)"
        Me.Buydate1DataGridViewTextBoxColumn.Name = "Buydate1DataGridViewTextBoxColumn"
        '
        'Saledate1DataGridViewTextBoxColumn
        '
        Me.Saledate1DataGridViewTextBoxColumn.DataPropertyName = "saledate1"
        Me.Saledate1DataGridViewTextBoxColumn.HeaderText = "Sale Date (mm/dd/yyyy)"
        Me.Saledate1DataGridViewTextBoxColumn.Name = "Saledate1DataGridViewTextBoxColumn"
        '
        'QtyDataGridViewTextBoxColumn
        '
        Me.QtyDataGridViewTextBoxColumn.DataPropertyName = "qty"
        Me.QtyDataGridViewTextBoxColumn.HeaderText = "Quantity"
        Me.QtyDataGridViewTextBoxColumn.Name = "QtyDataGridViewTextBoxColumn"
        '
        'CommentsDataGridViewTextBoxColumn
        '
        Me.CommentsDataGridViewTextBoxColumn.DataPropertyName = "comments"
        Me.CommentsDataGridViewTextBoxColumn.DataSource = Me.Exchange1BindingSource
        Me.CommentsDataGridViewTextBoxColumn.DisplayMember = "name1"
        Me.CommentsDataGridViewTextBoxColumn.HeaderText = "Exchange"
        Me.CommentsDataGridViewTextBoxColumn.Name = "CommentsDataGridViewTextBoxColumn"
        Me.CommentsDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CommentsDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.CommentsDataGridViewTextBoxColumn.ValueMember = "name1"
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column1.HeaderText = "Action"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Text = "Delete"
        Me.Column1.UseColumnTextForButtonValue = True
        Me.Column1.Width = 48
        '
        'shares1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(896, 374)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "shares1"
        Me.Text = "My Stocks"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Securities1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Exchange1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet1 As calnevel.DataSet1
    Friend WithEvents Securities1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Securities1TableAdapter As calnevel.DataSet1TableAdapters.securities1TableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Exchange1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Exchange1TableAdapter As calnevel.DataSet1TableAdapters.exchange1TableAdapter
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sec1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Buy1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bcom1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sale1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Scom1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Buydate1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Saledate1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QtyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CommentsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewButtonColumn
End Class
