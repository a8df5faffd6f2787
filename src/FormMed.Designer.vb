<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMed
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMed))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TableAdapterManager = New Ricevute.DatabaseDataSetTableAdapters.TableAdapterManager()
        Me.TimbroTableAdapter = New Ricevute.DatabaseDataSetTableAdapters.TimbroTableAdapter()
        Me.TimbroDataGridView = New Ricevute.RowHeaderGrid()
        Me.CoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TimbroBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatabaseDataSet = New Ricevute.DatabaseDataSet()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CoTextBox = New System.Windows.Forms.TextBox()
        Me.ChirTextBox = New System.Windows.Forms.TextBox()
        Me.SpecTextBox = New System.Windows.Forms.TextBox()
        Me.IndirTextBox = New System.Windows.Forms.TextBox()
        Me.CfTextBox = New System.Windows.Forms.TextBox()
        Me.NumeroTextBox = New System.Windows.Forms.TextBox()
        Me.FirmaTextBox = New System.Windows.Forms.TextBox()
        Me.FirmatTextBox = New System.Windows.Forms.TextBox()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.TimbroDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimbroBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 195)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(343, 22)
        Me.StatusStrip1.TabIndex = 48
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.Gray
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(121, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CostoTableAdapter = Nothing
        Me.TableAdapterManager.SegretariaTableAdapter = Nothing
        Me.TableAdapterManager.StoricoTableAdapter = Nothing
        Me.TableAdapterManager.TimbroTableAdapter = Me.TimbroTableAdapter
        Me.TableAdapterManager.UpdateOrder = Ricevute.DatabaseDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TimbroTableAdapter
        '
        Me.TimbroTableAdapter.ClearBeforeFill = True
        '
        'TimbroDataGridView
        '
        Me.TimbroDataGridView.AllowUserToAddRows = False
        Me.TimbroDataGridView.AllowUserToDeleteRows = False
        Me.TimbroDataGridView.AutoGenerateColumns = False
        Me.TimbroDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TimbroDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CoDataGridViewTextBoxColumn})
        Me.TimbroDataGridView.DataSource = Me.TimbroBindingSource
        Me.TimbroDataGridView.Dock = System.Windows.Forms.DockStyle.Top
        Me.TimbroDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.TimbroDataGridView.Name = "TimbroDataGridView"
        Me.TimbroDataGridView.ReadOnly = True
        Me.TimbroDataGridView.Size = New System.Drawing.Size(343, 133)
        Me.TimbroDataGridView.TabIndex = 39
        '
        'CoDataGridViewTextBoxColumn
        '
        Me.CoDataGridViewTextBoxColumn.DataPropertyName = "Co"
        Me.CoDataGridViewTextBoxColumn.HeaderText = "Medico"
        Me.CoDataGridViewTextBoxColumn.Name = "CoDataGridViewTextBoxColumn"
        Me.CoDataGridViewTextBoxColumn.ReadOnly = True
        Me.CoDataGridViewTextBoxColumn.Width = 300
        '
        'TimbroBindingSource
        '
        Me.TimbroBindingSource.DataMember = "Timbro"
        Me.TimbroBindingSource.DataSource = Me.DatabaseDataSet
        '
        'DatabaseDataSet
        '
        Me.DatabaseDataSet.DataSetName = "DatabaseDataSet"
        Me.DatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(228, 153)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 38
        Me.Button1.Text = "Esci"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CoTextBox
        '
        Me.CoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TimbroBindingSource, "Co", True))
        Me.CoTextBox.Location = New System.Drawing.Point(-6, 3)
        Me.CoTextBox.Name = "CoTextBox"
        Me.CoTextBox.ReadOnly = True
        Me.CoTextBox.Size = New System.Drawing.Size(20, 20)
        Me.CoTextBox.TabIndex = 40
        Me.CoTextBox.TabStop = False
        '
        'ChirTextBox
        '
        Me.ChirTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TimbroBindingSource, "Chir", True))
        Me.ChirTextBox.Location = New System.Drawing.Point(20, 3)
        Me.ChirTextBox.Name = "ChirTextBox"
        Me.ChirTextBox.ReadOnly = True
        Me.ChirTextBox.Size = New System.Drawing.Size(22, 20)
        Me.ChirTextBox.TabIndex = 41
        Me.ChirTextBox.TabStop = False
        '
        'SpecTextBox
        '
        Me.SpecTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TimbroBindingSource, "Spec", True))
        Me.SpecTextBox.Location = New System.Drawing.Point(48, 3)
        Me.SpecTextBox.Name = "SpecTextBox"
        Me.SpecTextBox.ReadOnly = True
        Me.SpecTextBox.Size = New System.Drawing.Size(19, 20)
        Me.SpecTextBox.TabIndex = 42
        Me.SpecTextBox.TabStop = False
        '
        'IndirTextBox
        '
        Me.IndirTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TimbroBindingSource, "Indir", True))
        Me.IndirTextBox.Location = New System.Drawing.Point(73, 3)
        Me.IndirTextBox.Name = "IndirTextBox"
        Me.IndirTextBox.ReadOnly = True
        Me.IndirTextBox.Size = New System.Drawing.Size(21, 20)
        Me.IndirTextBox.TabIndex = 43
        Me.IndirTextBox.TabStop = False
        '
        'CfTextBox
        '
        Me.CfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TimbroBindingSource, "Cf", True))
        Me.CfTextBox.Location = New System.Drawing.Point(100, 3)
        Me.CfTextBox.Name = "CfTextBox"
        Me.CfTextBox.ReadOnly = True
        Me.CfTextBox.Size = New System.Drawing.Size(21, 20)
        Me.CfTextBox.TabIndex = 44
        Me.CfTextBox.TabStop = False
        '
        'NumeroTextBox
        '
        Me.NumeroTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TimbroBindingSource, "Numero", True))
        Me.NumeroTextBox.Location = New System.Drawing.Point(127, 3)
        Me.NumeroTextBox.Name = "NumeroTextBox"
        Me.NumeroTextBox.ReadOnly = True
        Me.NumeroTextBox.Size = New System.Drawing.Size(20, 20)
        Me.NumeroTextBox.TabIndex = 45
        Me.NumeroTextBox.TabStop = False
        '
        'FirmaTextBox
        '
        Me.FirmaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TimbroBindingSource, "Firma", True))
        Me.FirmaTextBox.Location = New System.Drawing.Point(153, 3)
        Me.FirmaTextBox.Name = "FirmaTextBox"
        Me.FirmaTextBox.ReadOnly = True
        Me.FirmaTextBox.Size = New System.Drawing.Size(23, 20)
        Me.FirmaTextBox.TabIndex = 46
        Me.FirmaTextBox.TabStop = False
        '
        'FirmatTextBox
        '
        Me.FirmatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TimbroBindingSource, "Firmat", True))
        Me.FirmatTextBox.Location = New System.Drawing.Point(182, 3)
        Me.FirmatTextBox.Name = "FirmatTextBox"
        Me.FirmatTextBox.ReadOnly = True
        Me.FirmatTextBox.Size = New System.Drawing.Size(23, 20)
        Me.FirmatTextBox.TabIndex = 47
        Me.FirmatTextBox.TabStop = False
        '
        'FormMed
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(343, 217)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TimbroDataGridView)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CoTextBox)
        Me.Controls.Add(Me.ChirTextBox)
        Me.Controls.Add(Me.SpecTextBox)
        Me.Controls.Add(Me.IndirTextBox)
        Me.Controls.Add(Me.CfTextBox)
        Me.Controls.Add(Me.NumeroTextBox)
        Me.Controls.Add(Me.FirmaTextBox)
        Me.Controls.Add(Me.FirmatTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormMed"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Seleziona il medico"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.TimbroDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimbroBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TableAdapterManager As Ricevute.DatabaseDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TimbroTableAdapter As Ricevute.DatabaseDataSetTableAdapters.TimbroTableAdapter
    Friend WithEvents TimbroDataGridView As Ricevute.RowHeaderGrid
    Friend WithEvents CoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TimbroBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DatabaseDataSet As Ricevute.DatabaseDataSet
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ChirTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SpecTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IndirTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CfTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NumeroTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirmaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirmatTextBox As System.Windows.Forms.TextBox
End Class
