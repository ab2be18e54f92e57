<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NetPresentValueForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NetPresentValueForm))
        Me.Sec11BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New calnevel.DataSet1
        Me.Sec1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sec1TableAdapter = New calnevel.DataSet1TableAdapters.sec1TableAdapter
        Me.Sec11TableAdapter = New calnevel.DataSet1TableAdapters.sec11TableAdapter
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Sec11BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Sec1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QtyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PresentValueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NetPresentValueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.Sec11BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sec1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sec11BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Sec11BindingSource
        '
        Me.Sec11BindingSource.DataMember = "sec11"
        Me.Sec11BindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Sec1BindingSource
        '
        Me.Sec1BindingSource.DataMember = "sec1"
        Me.Sec1BindingSource.DataSource = Me.DataSet1
        '
        'Sec1TableAdapter
        '
        Me.Sec1TableAdapter.ClearBeforeFill = True
        '
        'Sec11TableAdapter
        '
        Me.Sec11TableAdapter.ClearBeforeFill = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Silver
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.Sec1DataGridViewTextBoxColumn, Me.QtyDataGridViewTextBoxColumn, Me.PresentValueDataGridViewTextBoxColumn, Me.NetPresentValueDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.Sec11BindingSource1
        Me.DataGridView1.GridColor = System.Drawing.SystemColors.ControlLight
        Me.DataGridView1.Location = New System.Drawing.Point(15, 15)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(453, 265)
        Me.DataGridView1.TabIndex = 0
        '
        'Sec11BindingSource1
        '
        Me.Sec11BindingSource1.DataMember = "sec11"
        Me.Sec11BindingSource1.DataSource = Me.DataSet1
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
        'QtyDataGridViewTextBoxColumn
        '
        Me.QtyDataGridViewTextBoxColumn.DataPropertyName = "qty"
        Me.QtyDataGridViewTextBoxColumn.HeaderText = "Quantity"
        Me.QtyDataGridViewTextBoxColumn.Name = "QtyDataGridViewTextBoxColumn"
        Me.QtyDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PresentValueDataGridViewTextBoxColumn
        '
        Me.PresentValueDataGridViewTextBoxColumn.DataPropertyName = "Present Value"
        Me.PresentValueDataGridViewTextBoxColumn.HeaderText = "Present Value"
        Me.PresentValueDataGridViewTextBoxColumn.Name = "PresentValueDataGridViewTextBoxColumn"
        Me.PresentValueDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NetPresentValueDataGridViewTextBoxColumn
        '
        Me.NetPresentValueDataGridViewTextBoxColumn.DataPropertyName = "Net Present Value"
        Me.NetPresentValueDataGridViewTextBoxColumn.HeaderText = "Net Present Value"
        Me.NetPresentValueDataGridViewTextBoxColumn.Name = "NetPresentValueDataGridViewTextBoxColumn"
        Me.NetPresentValueDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NetPresentValueForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(480, 303)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "NetPresentValueForm"
        Me.Text = "Net Present Values"
        CType(Me.Sec11BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sec1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sec11BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataSet1 As calnevel.DataSet1
    Friend WithEvents Sec1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sec1TableAdapter As calnevel.DataSet1TableAdapters.sec1TableAdapter
    Friend WithEvents Sec11BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sec11TableAdapter As calnevel.DataSet1TableAdapters.sec11TableAdapter
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sec1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QtyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PresentValueDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NetPresentValueDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sec11BindingSource1 As System.Windows.Forms.BindingSource
End Class
