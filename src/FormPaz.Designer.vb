<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPaz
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
        Me.PazientiDataTable = New System.Data.DataTable()
        Me.PazientiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PazientiDataGridView = New Ricevute.RowHeaderGrid()
        Me.CognomeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodiceFiscaleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NascitaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CognomeTextBox = New System.Windows.Forms.TextBox()
        Me.NomeTextBox = New System.Windows.Forms.TextBox()
        Me.Resid_indiTextBox = New System.Windows.Forms.TextBox()
        Me.Resid_civicoTextBox = New System.Windows.Forms.TextBox()
        Me.Comu_residTextBox = New System.Windows.Forms.TextBox()
        Me.Resid_proTextBox = New System.Windows.Forms.TextBox()
        Me.Codice_fiscaleTextBox = New System.Windows.Forms.TextBox()
        Me.Comune_di_nascitaTextBox = New System.Windows.Forms.TextBox()
        Me.Provincia_nascitaTextBox = New System.Windows.Forms.TextBox()
        Me.NascitaDateTimePicker = New System.Windows.Forms.DateTimePicker()
        CType(Me.PazientiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PazientiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PazientiDataTable
        '
        Me.PazientiDataTable.TableName = "pazienti"
        '
        'PazientiBindingSource
        '
        Me.PazientiBindingSource.DataSource = Me.PazientiDataTable
        '
        'PazientiDataGridView
        '
        Me.PazientiDataGridView.AllowUserToAddRows = False
        Me.PazientiDataGridView.AllowUserToDeleteRows = False
        Me.PazientiDataGridView.AutoGenerateColumns = False
        Me.PazientiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PazientiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CognomeDataGridViewTextBoxColumn, Me.NomeDataGridViewTextBoxColumn, Me.CodiceFiscaleDataGridViewTextBoxColumn, Me.NascitaDataGridViewTextBoxColumn})
        Me.PazientiDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PazientiDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.PazientiDataGridView.Name = "PazientiDataGridView"
        Me.PazientiDataGridView.ReadOnly = True
        Me.PazientiDataGridView.Size = New System.Drawing.Size(532, 375)
        Me.PazientiDataGridView.TabIndex = 0
        '
        'CognomeDataGridViewTextBoxColumn
        '
        Me.CognomeDataGridViewTextBoxColumn.DataPropertyName = "cognome"
        Me.CognomeDataGridViewTextBoxColumn.HeaderText = "Cognome"
        Me.CognomeDataGridViewTextBoxColumn.Name = "CognomeDataGridViewTextBoxColumn"
        Me.CognomeDataGridViewTextBoxColumn.ReadOnly = True
        Me.CognomeDataGridViewTextBoxColumn.Width = 120
        '
        'NomeDataGridViewTextBoxColumn
        '
        Me.NomeDataGridViewTextBoxColumn.DataPropertyName = "nome"
        Me.NomeDataGridViewTextBoxColumn.HeaderText = "Nome"
        Me.NomeDataGridViewTextBoxColumn.Name = "NomeDataGridViewTextBoxColumn"
        Me.NomeDataGridViewTextBoxColumn.ReadOnly = True
        Me.NomeDataGridViewTextBoxColumn.Width = 100
        '
        'CodiceFiscaleDataGridViewTextBoxColumn
        '
        Me.CodiceFiscaleDataGridViewTextBoxColumn.DataPropertyName = "codice_fiscale"
        Me.CodiceFiscaleDataGridViewTextBoxColumn.HeaderText = "Codice fiscale"
        Me.CodiceFiscaleDataGridViewTextBoxColumn.Name = "CodiceFiscaleDataGridViewTextBoxColumn"
        Me.CodiceFiscaleDataGridViewTextBoxColumn.ReadOnly = True
        Me.CodiceFiscaleDataGridViewTextBoxColumn.Width = 130
        '
        'NascitaDataGridViewTextBoxColumn
        '
        Me.NascitaDataGridViewTextBoxColumn.DataPropertyName = "nascita"
        Me.NascitaDataGridViewTextBoxColumn.HeaderText = "Nascita"
        Me.NascitaDataGridViewTextBoxColumn.Name = "NascitaDataGridViewTextBoxColumn"
        Me.NascitaDataGridViewTextBoxColumn.ReadOnly = True
        Me.NascitaDataGridViewTextBoxColumn.Width = 80
        '
        'CognomeTextBox
        '
        Me.CognomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PazientiBindingSource, "cognome", True))
        Me.CognomeTextBox.Location = New System.Drawing.Point(0, 0)
        Me.CognomeTextBox.Name = "CognomeTextBox"
        Me.CognomeTextBox.ReadOnly = True
        Me.CognomeTextBox.Size = New System.Drawing.Size(20, 20)
        Me.CognomeTextBox.TabIndex = 1
        Me.CognomeTextBox.TabStop = False
        '
        'NomeTextBox
        '
        Me.NomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PazientiBindingSource, "nome", True))
        Me.NomeTextBox.Location = New System.Drawing.Point(26, 0)
        Me.NomeTextBox.Name = "NomeTextBox"
        Me.NomeTextBox.ReadOnly = True
        Me.NomeTextBox.Size = New System.Drawing.Size(20, 20)
        Me.NomeTextBox.TabIndex = 2
        Me.NomeTextBox.TabStop = False
        '
        'Resid_indiTextBox
        '
        Me.Resid_indiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PazientiBindingSource, "resid_indi", True))
        Me.Resid_indiTextBox.Location = New System.Drawing.Point(52, 0)
        Me.Resid_indiTextBox.Name = "Resid_indiTextBox"
        Me.Resid_indiTextBox.ReadOnly = True
        Me.Resid_indiTextBox.Size = New System.Drawing.Size(20, 20)
        Me.Resid_indiTextBox.TabIndex = 3
        Me.Resid_indiTextBox.TabStop = False
        '
        'Resid_civicoTextBox
        '
        Me.Resid_civicoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PazientiBindingSource, "resid_civico", True))
        Me.Resid_civicoTextBox.Location = New System.Drawing.Point(78, 0)
        Me.Resid_civicoTextBox.Name = "Resid_civicoTextBox"
        Me.Resid_civicoTextBox.ReadOnly = True
        Me.Resid_civicoTextBox.Size = New System.Drawing.Size(20, 20)
        Me.Resid_civicoTextBox.TabIndex = 4
        Me.Resid_civicoTextBox.TabStop = False
        '
        'Comu_residTextBox
        '
        Me.Comu_residTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PazientiBindingSource, "comu_resid", True))
        Me.Comu_residTextBox.Location = New System.Drawing.Point(104, 0)
        Me.Comu_residTextBox.Name = "Comu_residTextBox"
        Me.Comu_residTextBox.ReadOnly = True
        Me.Comu_residTextBox.Size = New System.Drawing.Size(20, 20)
        Me.Comu_residTextBox.TabIndex = 5
        Me.Comu_residTextBox.TabStop = False
        '
        'Resid_proTextBox
        '
        Me.Resid_proTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PazientiBindingSource, "resid_pro", True))
        Me.Resid_proTextBox.Location = New System.Drawing.Point(130, 0)
        Me.Resid_proTextBox.Name = "Resid_proTextBox"
        Me.Resid_proTextBox.ReadOnly = True
        Me.Resid_proTextBox.Size = New System.Drawing.Size(20, 20)
        Me.Resid_proTextBox.TabIndex = 6
        Me.Resid_proTextBox.TabStop = False
        '
        'Codice_fiscaleTextBox
        '
        Me.Codice_fiscaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PazientiBindingSource, "codice_fiscale", True))
        Me.Codice_fiscaleTextBox.Location = New System.Drawing.Point(156, 0)
        Me.Codice_fiscaleTextBox.Name = "Codice_fiscaleTextBox"
        Me.Codice_fiscaleTextBox.ReadOnly = True
        Me.Codice_fiscaleTextBox.Size = New System.Drawing.Size(20, 20)
        Me.Codice_fiscaleTextBox.TabIndex = 7
        Me.Codice_fiscaleTextBox.TabStop = False
        '
        'Comune_di_nascitaTextBox
        '
        Me.Comune_di_nascitaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PazientiBindingSource, "comune_di_nascita", True))
        Me.Comune_di_nascitaTextBox.Location = New System.Drawing.Point(182, 0)
        Me.Comune_di_nascitaTextBox.Name = "Comune_di_nascitaTextBox"
        Me.Comune_di_nascitaTextBox.ReadOnly = True
        Me.Comune_di_nascitaTextBox.Size = New System.Drawing.Size(20, 20)
        Me.Comune_di_nascitaTextBox.TabIndex = 8
        Me.Comune_di_nascitaTextBox.TabStop = False
        '
        'Provincia_nascitaTextBox
        '
        Me.Provincia_nascitaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PazientiBindingSource, "provincia_nascita", True))
        Me.Provincia_nascitaTextBox.Location = New System.Drawing.Point(208, 0)
        Me.Provincia_nascitaTextBox.Name = "Provincia_nascitaTextBox"
        Me.Provincia_nascitaTextBox.ReadOnly = True
        Me.Provincia_nascitaTextBox.Size = New System.Drawing.Size(20, 20)
        Me.Provincia_nascitaTextBox.TabIndex = 9
        Me.Provincia_nascitaTextBox.TabStop = False
        '
        'NascitaDateTimePicker
        '
        Me.NascitaDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PazientiBindingSource, "nascita", True))
        Me.NascitaDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.NascitaDateTimePicker.Location = New System.Drawing.Point(234, 0)
        Me.NascitaDateTimePicker.Name = "NascitaDateTimePicker"
        Me.NascitaDateTimePicker.Size = New System.Drawing.Size(20, 20)
        Me.NascitaDateTimePicker.TabIndex = 10
        Me.NascitaDateTimePicker.TabStop = False
        '
        'FormPaz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(532, 375)
        Me.Controls.Add(Me.PazientiDataGridView)
        Me.Controls.Add(Me.CognomeTextBox)
        Me.Controls.Add(Me.NomeTextBox)
        Me.Controls.Add(Me.Resid_indiTextBox)
        Me.Controls.Add(Me.Resid_civicoTextBox)
        Me.Controls.Add(Me.Comu_residTextBox)
        Me.Controls.Add(Me.Resid_proTextBox)
        Me.Controls.Add(Me.Codice_fiscaleTextBox)
        Me.Controls.Add(Me.Comune_di_nascitaTextBox)
        Me.Controls.Add(Me.Provincia_nascitaTextBox)
        Me.Controls.Add(Me.NascitaDateTimePicker)
        Me.Name = "FormPaz"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Seleziona il paziente"
        CType(Me.PazientiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PazientiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PazientiDataTable As System.Data.DataTable
    Friend WithEvents PazientiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PazientiDataGridView As Ricevute.RowHeaderGrid
    Friend WithEvents CognomeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodiceFiscaleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NascitaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CognomeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NomeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Resid_indiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Resid_civicoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Comu_residTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Resid_proTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Codice_fiscaleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Comune_di_nascitaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Provincia_nascitaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NascitaDateTimePicker As System.Windows.Forms.DateTimePicker
End Class
