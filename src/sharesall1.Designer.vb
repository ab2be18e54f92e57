<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sharesall1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(sharesall1))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.DataSet1 = New calnevel.DataSet1
        Me.Securities11BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Securities11TableAdapter = New calnevel.DataSet1TableAdapters.securities11TableAdapter
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Sec1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Buy1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Bcom1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Sale1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Scom1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Buydate1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Saledate1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QtyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CommentsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CapitalGainDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalCommissionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Securities11BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.DarkGray
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.Sec1DataGridViewTextBoxColumn, Me.Buy1DataGridViewTextBoxColumn, Me.Bcom1DataGridViewTextBoxColumn, Me.Sale1DataGridViewTextBoxColumn, Me.Scom1DataGridViewTextBoxColumn, Me.Buydate1DataGridViewTextBoxColumn, Me.Saledate1DataGridViewTextBoxColumn, Me.QtyDataGridViewTextBoxColumn, Me.CommentsDataGridViewTextBoxColumn, Me.CapitalGainDataGridViewTextBoxColumn, Me.TotalCommissionDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.Securities11BindingSource
        Me.DataGridView1.GridColor = System.Drawing.SystemColors.ControlLight
        Me.DataGridView1.Location = New System.Drawing.Point(20, 21)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(615, 291)
        Me.DataGridView1.TabIndex = 0
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Securities11BindingSource
        '
        Me.Securities11BindingSource.DataMember = "securities11"
        Me.Securities11BindingSource.DataSource = Me.DataSet1
        '
        'Securities11TableAdapter
        '
        Me.Securities11TableAdapter.ClearBeforeFill = True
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
        Me.Sec1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Buy1DataGridViewTextBoxColumn
        '
        Me.Buy1DataGridViewTextBoxColumn.DataPropertyName = "buy1"
        Me.Buy1DataGridViewTextBoxColumn.HeaderText = "buy1"
        Me.Buy1DataGridViewTextBoxColumn.Name = "Buy1DataGridViewTextBoxColumn"
        Me.Buy1DataGridViewTextBoxColumn.ReadOnly = True
        Me.Buy1DataGridViewTextBoxColumn.Visible = False
        '
        'Bcom1DataGridViewTextBoxColumn
        '
        Me.Bcom1DataGridViewTextBoxColumn.DataPropertyName = "bcom1"
        Me.Bcom1DataGridViewTextBoxColumn.HeaderText = "bcom1"
        Me.Bcom1DataGridViewTextBoxColumn.Name = "Bcom1DataGridViewTextBoxColumn"
        Me.Bcom1DataGridViewTextBoxColumn.ReadOnly = True
        Me.Bcom1DataGridViewTextBoxColumn.Visible = False
        '
        'Sale1DataGridViewTextBoxColumn
        '
        Me.Sale1DataGridViewTextBoxColumn.DataPropertyName = "sale1"
        Me.Sale1DataGridViewTextBoxColumn.HeaderText = "sale1"
        Me.Sale1DataGridViewTextBoxColumn.Name = "Sale1DataGridViewTextBoxColumn"
        Me.Sale1DataGridViewTextBoxColumn.ReadOnly = True
        Me.Sale1DataGridViewTextBoxColumn.Visible = False
        '
        'Scom1DataGridViewTextBoxColumn
        '
        Me.Scom1DataGridViewTextBoxColumn.DataPropertyName = "scom1"
        Me.Scom1DataGridViewTextBoxColumn.HeaderText = "scom1"
        Me.Scom1DataGridViewTextBoxColumn.Name = "Scom1DataGridViewTextBoxColumn"
        Me.Scom1DataGridViewTextBoxColumn.ReadOnly = True
        Me.Scom1DataGridViewTextBoxColumn.Visible = False
        '
        'Buydate1DataGridViewTextBoxColumn
        '
        Me.Buydate1DataGridViewTextBoxColumn.DataPropertyName = "buydate1"
        Me.Buydate1DataGridViewTextBoxColumn.HeaderText = "Purchase Date (mm/dd/yyyy)"
        Me.Buydate1DataGridViewTextBoxColumn.Name = "Buydate1DataGridViewTextBoxColumn"
        Me.Buydate1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Saledate1DataGridViewTextBoxColumn
        '
        Me.Saledate1DataGridViewTextBoxColumn.DataPropertyName = "saledate1"
        Me.Saledate1DataGridViewTextBoxColumn.HeaderText = "Sale Date (mm/dd/yyyy)"
        Me.Saledate1DataGridViewTextBoxColumn.Name = "Saledate1DataGridViewTextBoxColumn"
        Me.Saledate1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'QtyDataGridViewTextBoxColumn
        '
        Me.QtyDataGridViewTextBoxColumn.DataPropertyName = "qty"
        Me.QtyDataGridViewTextBoxColumn.HeaderText = "Quantity"
        Me.QtyDataGridViewTextBoxColumn.Name = "QtyDataGridViewTextBoxColumn"
        Me.QtyDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CommentsDataGridViewTextBoxColumn
        '
        Me.CommentsDataGridViewTextBoxColumn.DataPropertyName = "comments"
        Me.CommentsDataGridViewTextBoxColumn.HeaderText = "comments"
        Me.CommentsDataGridViewTextBoxColumn.Name = "CommentsDataGridViewTextBoxColumn"
        Me.CommentsDataGridViewTextBoxColumn.ReadOnly = True
        Me.CommentsDataGridViewTextBoxColumn.Visible = False
        '
        'CapitalGainDataGridViewTextBoxColumn
        '
        Me.CapitalGainDataGridViewTextBoxColumn.DataPropertyName = "capital gain"
        Me.CapitalGainDataGridViewTextBoxColumn.HeaderText = "Capital Gain"
        Me.CapitalGainDataGridViewTextBoxColumn.Name = "CapitalGainDataGridViewTextBoxColumn"
        Me.CapitalGainDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TotalCommissionDataGridViewTextBoxColumn
        '
        Me.TotalCommissionDataGridViewTextBoxColumn.DataPropertyName = "Total commission"
        Me.TotalCommissionDataGridViewTextBoxColumn.HeaderText = "Total Commission"
        Me.TotalCommissionDataGridViewTextBoxColumn.Name = "TotalCommissionDataGridViewTextBoxColumn"
        Me.TotalCommissionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'sharesall1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(661, 339)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "sharesall1"
        Me.Text = "View Capital Gain"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Securities11BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet1 As calnevel.DataSet1
    Friend WithEvents Securities11BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Securities11TableAdapter As calnevel.DataSet1TableAdapters.securities11TableAdapter
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sec1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Buy1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bcom1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sale1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Scom1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Buydate1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Saledate1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QtyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CommentsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CapitalGainDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalCommissionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
