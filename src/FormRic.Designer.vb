<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRic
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRic))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DatabaseDataSet = New Ricevute.DatabaseDataSet()
        Me.CostoTableAdapter = New Ricevute.DatabaseDataSetTableAdapters.CostoTableAdapter()
        Me.TableAdapterManager = New Ricevute.DatabaseDataSetTableAdapters.TableAdapterManager()
        Me.CostoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RicevutaTextBox = New System.Windows.Forms.TextBox()
        Me.TariffaTextBox = New System.Windows.Forms.TextBox()
        Me.IvaTextBox = New System.Windows.Forms.TextBox()
        Me.CostoDataGridView = New Ricevute.RowHeaderGrid()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CostoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CostoDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(445, 393)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Esci"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DatabaseDataSet
        '
        Me.DatabaseDataSet.DataSetName = "DatabaseDataSet"
        Me.DatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CostoTableAdapter
        '
        Me.CostoTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CostoTableAdapter = Me.CostoTableAdapter
        Me.TableAdapterManager.SegretariaTableAdapter = Nothing
        Me.TableAdapterManager.StoricoTableAdapter = Nothing
        Me.TableAdapterManager.TimbroTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Ricevute.DatabaseDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CostoBindingSource
        '
        Me.CostoBindingSource.DataMember = "Costo"
        Me.CostoBindingSource.DataSource = Me.DatabaseDataSet
        '
        'RicevutaTextBox
        '
        Me.RicevutaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CostoBindingSource, "Ricevuta", True))
        Me.RicevutaTextBox.Enabled = False
        Me.RicevutaTextBox.Location = New System.Drawing.Point(103, 41)
        Me.RicevutaTextBox.Name = "RicevutaTextBox"
        Me.RicevutaTextBox.ReadOnly = True
        Me.RicevutaTextBox.Size = New System.Drawing.Size(28, 20)
        Me.RicevutaTextBox.TabIndex = 12
        Me.RicevutaTextBox.TabStop = False
        '
        'TariffaTextBox
        '
        Me.TariffaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CostoBindingSource, "Tariffa", True))
        Me.TariffaTextBox.Enabled = False
        Me.TariffaTextBox.Location = New System.Drawing.Point(137, 41)
        Me.TariffaTextBox.Name = "TariffaTextBox"
        Me.TariffaTextBox.ReadOnly = True
        Me.TariffaTextBox.Size = New System.Drawing.Size(27, 20)
        Me.TariffaTextBox.TabIndex = 13
        Me.TariffaTextBox.TabStop = False
        '
        'IvaTextBox
        '
        Me.IvaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CostoBindingSource, "Iva", True))
        Me.IvaTextBox.Enabled = False
        Me.IvaTextBox.Location = New System.Drawing.Point(170, 41)
        Me.IvaTextBox.Name = "IvaTextBox"
        Me.IvaTextBox.ReadOnly = True
        Me.IvaTextBox.Size = New System.Drawing.Size(27, 20)
        Me.IvaTextBox.TabIndex = 14
        Me.IvaTextBox.TabStop = False
        '
        'CostoDataGridView
        '
        Me.CostoDataGridView.AllowUserToAddRows = False
        Me.CostoDataGridView.AllowUserToDeleteRows = False
        Me.CostoDataGridView.AutoGenerateColumns = False
        Me.CostoDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CostoDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.CostoDataGridView.DataSource = Me.CostoBindingSource
        Me.CostoDataGridView.Dock = System.Windows.Forms.DockStyle.Top
        Me.CostoDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.CostoDataGridView.Name = "CostoDataGridView"
        Me.CostoDataGridView.ReadOnly = True
        Me.CostoDataGridView.Size = New System.Drawing.Size(532, 375)
        Me.CostoDataGridView.TabIndex = 14
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Ricevuta"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Ricevuta"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 75
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Tariffa"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn2.HeaderText = "Tariffa"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 62
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Iva"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn3.HeaderText = "Iva"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 47
        '
        'FormRic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(532, 428)
        Me.Controls.Add(Me.CostoDataGridView)
        Me.Controls.Add(Me.IvaTextBox)
        Me.Controls.Add(Me.TariffaTextBox)
        Me.Controls.Add(Me.RicevutaTextBox)
        Me.Controls.Add(Me.Button1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormRic"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ricevuta"
        CType(Me.DatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CostoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CostoDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DatabaseDataSet As DatabaseDataSet
    Friend WithEvents CostoTableAdapter As DatabaseDataSetTableAdapters.CostoTableAdapter
    Friend WithEvents TableAdapterManager As DatabaseDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CostoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RicevutaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TariffaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IvaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CostoDataGridView As Ricevute.RowHeaderGrid
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
