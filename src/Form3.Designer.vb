<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.DatabaseDataSet = New Ricevute.DatabaseDataSet()
        Me.SegretariaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SegretariaTableAdapter = New Ricevute.DatabaseDataSetTableAdapters.SegretariaTableAdapter()
        Me.TableAdapterManager = New Ricevute.DatabaseDataSetTableAdapters.TableAdapterManager()
        Me.SegretariaDataGridView = New Ricevute.RowHeaderGrid()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CognomeTextBox = New System.Windows.Forms.TextBox()
        Me.NomeTextBox = New System.Windows.Forms.TextBox()
        Me.ViaTextBox = New System.Windows.Forms.TextBox()
        Me.NumTextBox = New System.Windows.Forms.TextBox()
        Me.LocalitaTextBox = New System.Windows.Forms.TextBox()
        Me.ProvTextBox = New System.Windows.Forms.TextBox()
        Me.CodFiscTextBox = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        CType(Me.DatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SegretariaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SegretariaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DatabaseDataSet
        '
        Me.DatabaseDataSet.DataSetName = "DatabaseDataSet"
        Me.DatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SegretariaBindingSource
        '
        Me.SegretariaBindingSource.DataMember = "Segretaria"
        Me.SegretariaBindingSource.DataSource = Me.DatabaseDataSet
        '
        'SegretariaTableAdapter
        '
        Me.SegretariaTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CostoTableAdapter = Nothing
        Me.TableAdapterManager.SegretariaTableAdapter = Me.SegretariaTableAdapter
        Me.TableAdapterManager.StoricoTableAdapter = Nothing
        Me.TableAdapterManager.TimbroTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Ricevute.DatabaseDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SegretariaDataGridView
        '
        Me.SegretariaDataGridView.AllowUserToAddRows = False
        Me.SegretariaDataGridView.AllowUserToDeleteRows = False
        Me.SegretariaDataGridView.AutoGenerateColumns = False
        Me.SegretariaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SegretariaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.SegretariaDataGridView.DataSource = Me.SegretariaBindingSource
        Me.SegretariaDataGridView.Enabled = False
        Me.SegretariaDataGridView.Location = New System.Drawing.Point(254, 107)
        Me.SegretariaDataGridView.Name = "SegretariaDataGridView"
        Me.SegretariaDataGridView.ReadOnly = True
        Me.SegretariaDataGridView.Size = New System.Drawing.Size(143, 112)
        Me.SegretariaDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Cognome"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Cognome"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'CognomeTextBox
        '
        Me.CognomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegretariaBindingSource, "Cognome", True))
        Me.CognomeTextBox.Location = New System.Drawing.Point(262, 159)
        Me.CognomeTextBox.Name = "CognomeTextBox"
        Me.CognomeTextBox.ReadOnly = True
        Me.CognomeTextBox.Size = New System.Drawing.Size(23, 20)
        Me.CognomeTextBox.TabIndex = 2
        Me.CognomeTextBox.TabStop = False
        '
        'NomeTextBox
        '
        Me.NomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegretariaBindingSource, "Nome", True))
        Me.NomeTextBox.Location = New System.Drawing.Point(291, 159)
        Me.NomeTextBox.Name = "NomeTextBox"
        Me.NomeTextBox.ReadOnly = True
        Me.NomeTextBox.Size = New System.Drawing.Size(25, 20)
        Me.NomeTextBox.TabIndex = 3
        Me.NomeTextBox.TabStop = False
        '
        'ViaTextBox
        '
        Me.ViaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegretariaBindingSource, "Via", True))
        Me.ViaTextBox.Location = New System.Drawing.Point(262, 185)
        Me.ViaTextBox.Name = "ViaTextBox"
        Me.ViaTextBox.ReadOnly = True
        Me.ViaTextBox.Size = New System.Drawing.Size(23, 20)
        Me.ViaTextBox.TabIndex = 4
        Me.ViaTextBox.TabStop = False
        '
        'NumTextBox
        '
        Me.NumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegretariaBindingSource, "Num", True))
        Me.NumTextBox.Location = New System.Drawing.Point(291, 185)
        Me.NumTextBox.Name = "NumTextBox"
        Me.NumTextBox.ReadOnly = True
        Me.NumTextBox.Size = New System.Drawing.Size(25, 20)
        Me.NumTextBox.TabIndex = 5
        Me.NumTextBox.TabStop = False
        '
        'LocalitaTextBox
        '
        Me.LocalitaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegretariaBindingSource, "Localita", True))
        Me.LocalitaTextBox.Location = New System.Drawing.Point(322, 185)
        Me.LocalitaTextBox.Name = "LocalitaTextBox"
        Me.LocalitaTextBox.ReadOnly = True
        Me.LocalitaTextBox.Size = New System.Drawing.Size(24, 20)
        Me.LocalitaTextBox.TabIndex = 6
        Me.LocalitaTextBox.TabStop = False
        '
        'ProvTextBox
        '
        Me.ProvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegretariaBindingSource, "Prov", True))
        Me.ProvTextBox.Location = New System.Drawing.Point(352, 185)
        Me.ProvTextBox.Name = "ProvTextBox"
        Me.ProvTextBox.ReadOnly = True
        Me.ProvTextBox.Size = New System.Drawing.Size(25, 20)
        Me.ProvTextBox.TabIndex = 7
        Me.ProvTextBox.TabStop = False
        '
        'CodFiscTextBox
        '
        Me.CodFiscTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SegretariaBindingSource, "CodFisc", True))
        Me.CodFiscTextBox.Location = New System.Drawing.Point(352, 159)
        Me.CodFiscTextBox.Name = "CodFiscTextBox"
        Me.CodFiscTextBox.ReadOnly = True
        Me.CodFiscTextBox.Size = New System.Drawing.Size(25, 20)
        Me.CodFiscTextBox.TabIndex = 8
        Me.CodFiscTextBox.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(12, 49)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(385, 20)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = "QUOTA INDIVIDUALE RIPARTIZIONE SPESE "
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(76, 107)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 1
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Descrizione"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(28, 110)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Importo"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 222)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Chiudi"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(202, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(25, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = ">>>"
        Me.Label3.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(46, 136)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 13)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "IVA"
        Me.Label5.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(76, 133)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 20)
        Me.TextBox4.TabIndex = 16
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox4.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(13, 162)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 13)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Da pagare"
        Me.Label6.Visible = False
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(76, 159)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(100, 20)
        Me.TextBox5.TabIndex = 18
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox5.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(254, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 13)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Destinatario"
        Me.Label4.Visible = False
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(414, 257)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.SegretariaDataGridView)
        Me.Controls.Add(Me.CodFiscTextBox)
        Me.Controls.Add(Me.ProvTextBox)
        Me.Controls.Add(Me.LocalitaTextBox)
        Me.Controls.Add(Me.NumTextBox)
        Me.Controls.Add(Me.ViaTextBox)
        Me.Controls.Add(Me.NomeTextBox)
        Me.Controls.Add(Me.CognomeTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form3"
        Me.Text = "Gruppo"
        CType(Me.DatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SegretariaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SegretariaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DatabaseDataSet As Ricevute.DatabaseDataSet
    Friend WithEvents SegretariaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SegretariaTableAdapter As Ricevute.DatabaseDataSetTableAdapters.SegretariaTableAdapter
    Friend WithEvents TableAdapterManager As Ricevute.DatabaseDataSetTableAdapters.TableAdapterManager
    Friend WithEvents SegretariaDataGridView As Ricevute.RowHeaderGrid
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CognomeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NomeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ViaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LocalitaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProvTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CodFiscTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
