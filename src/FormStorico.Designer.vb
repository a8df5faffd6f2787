<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormStorico
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormStorico))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DatabaseDataSet = New Ricevute.DatabaseDataSet()
        Me.StoricoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StoricoTableAdapter = New Ricevute.DatabaseDataSetTableAdapters.StoricoTableAdapter()
        Me.TableAdapterManager = New Ricevute.DatabaseDataSetTableAdapters.TableAdapterManager()
        Me.TimbroTableAdapter = New Ricevute.DatabaseDataSetTableAdapters.TimbroTableAdapter()
        Me.StoricoBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.StoricoBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.MedicoTextBox = New System.Windows.Forms.TextBox()
        Me.NTextBox = New System.Windows.Forms.TextBox()
        Me.DataTextBox = New System.Windows.Forms.TextBox()
        Me.TipoTextBox = New System.Windows.Forms.TextBox()
        Me.CognomeTextBox = New System.Windows.Forms.TextBox()
        Me.NomeTextBox = New System.Windows.Forms.TextBox()
        Me.CodFiscTextBox = New System.Windows.Forms.TextBox()
        Me.ViaTextBox = New System.Windows.Forms.TextBox()
        Me.NumTextBox = New System.Windows.Forms.TextBox()
        Me.LocalitaTextBox = New System.Windows.Forms.TextBox()
        Me.ProvTextBox = New System.Windows.Forms.TextBox()
        Me.CostoTextBox = New System.Windows.Forms.TextBox()
        Me.TotaleTextBox = New System.Windows.Forms.TextBox()
        Me.IvaTextBox = New System.Windows.Forms.TextBox()
        Me.RitenTextBox = New System.Windows.Forms.TextBox()
        Me.PagatoTextBox = New System.Windows.Forms.TextBox()
        Me.TimbroBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CoTextBox = New System.Windows.Forms.TextBox()
        Me.ChirTextBox = New System.Windows.Forms.TextBox()
        Me.SpecTextBox = New System.Windows.Forms.TextBox()
        Me.IndirTextBox = New System.Windows.Forms.TextBox()
        Me.CfTextBox = New System.Windows.Forms.TextBox()
        Me.FirmaTextBox = New System.Windows.Forms.TextBox()
        Me.StoricoDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        CType(Me.DatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoricoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoricoBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StoricoBindingNavigator.SuspendLayout()
        CType(Me.TimbroBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoricoDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DatabaseDataSet
        '
        Me.DatabaseDataSet.DataSetName = "DatabaseDataSet"
        Me.DatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StoricoBindingSource
        '
        Me.StoricoBindingSource.DataMember = "Storico"
        Me.StoricoBindingSource.DataSource = Me.DatabaseDataSet
        '
        'StoricoTableAdapter
        '
        Me.StoricoTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CostoTableAdapter = Nothing
        Me.TableAdapterManager.SegretariaTableAdapter = Nothing
        Me.TableAdapterManager.StoricoTableAdapter = Me.StoricoTableAdapter
        Me.TableAdapterManager.TimbroTableAdapter = Me.TimbroTableAdapter
        Me.TableAdapterManager.UpdateOrder = Ricevute.DatabaseDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TimbroTableAdapter
        '
        Me.TimbroTableAdapter.ClearBeforeFill = True
        '
        'StoricoBindingNavigator
        '
        Me.StoricoBindingNavigator.AddNewItem = Nothing
        Me.StoricoBindingNavigator.BindingSource = Me.StoricoBindingSource
        Me.StoricoBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.StoricoBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.StoricoBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorDeleteItem, Me.StoricoBindingNavigatorSaveItem})
        Me.StoricoBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.StoricoBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.StoricoBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.StoricoBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.StoricoBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.StoricoBindingNavigator.Name = "StoricoBindingNavigator"
        Me.StoricoBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.StoricoBindingNavigator.Size = New System.Drawing.Size(992, 25)
        Me.StoricoBindingNavigator.TabIndex = 0
        Me.StoricoBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Numero totale di elementi"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Elimina"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Sposta in prima posizione"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Sposta indietro"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Posizione"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Posizione corrente"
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
        Me.BindingNavigatorMoveNextItem.Text = "Sposta avanti"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Sposta in ultima posizione"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'StoricoBindingNavigatorSaveItem
        '
        Me.StoricoBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.StoricoBindingNavigatorSaveItem.Image = CType(resources.GetObject("StoricoBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.StoricoBindingNavigatorSaveItem.Name = "StoricoBindingNavigatorSaveItem"
        Me.StoricoBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.StoricoBindingNavigatorSaveItem.Text = "Salva dati"
        '
        'MedicoTextBox
        '
        Me.MedicoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StoricoBindingSource, "Medico", True))
        Me.MedicoTextBox.Location = New System.Drawing.Point(12, 38)
        Me.MedicoTextBox.Name = "MedicoTextBox"
        Me.MedicoTextBox.ReadOnly = True
        Me.MedicoTextBox.Size = New System.Drawing.Size(20, 20)
        Me.MedicoTextBox.TabIndex = 2
        Me.MedicoTextBox.TabStop = False
        '
        'NTextBox
        '
        Me.NTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StoricoBindingSource, "N", True))
        Me.NTextBox.Location = New System.Drawing.Point(38, 38)
        Me.NTextBox.Name = "NTextBox"
        Me.NTextBox.ReadOnly = True
        Me.NTextBox.Size = New System.Drawing.Size(21, 20)
        Me.NTextBox.TabIndex = 4
        Me.NTextBox.TabStop = False
        '
        'DataTextBox
        '
        Me.DataTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StoricoBindingSource, "Data", True))
        Me.DataTextBox.Location = New System.Drawing.Point(65, 38)
        Me.DataTextBox.Name = "DataTextBox"
        Me.DataTextBox.ReadOnly = True
        Me.DataTextBox.Size = New System.Drawing.Size(19, 20)
        Me.DataTextBox.TabIndex = 6
        Me.DataTextBox.TabStop = False
        '
        'TipoTextBox
        '
        Me.TipoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StoricoBindingSource, "Tipo", True))
        Me.TipoTextBox.Location = New System.Drawing.Point(90, 38)
        Me.TipoTextBox.Name = "TipoTextBox"
        Me.TipoTextBox.ReadOnly = True
        Me.TipoTextBox.Size = New System.Drawing.Size(23, 20)
        Me.TipoTextBox.TabIndex = 8
        Me.TipoTextBox.TabStop = False
        '
        'CognomeTextBox
        '
        Me.CognomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StoricoBindingSource, "Cognome", True))
        Me.CognomeTextBox.Location = New System.Drawing.Point(119, 38)
        Me.CognomeTextBox.Name = "CognomeTextBox"
        Me.CognomeTextBox.ReadOnly = True
        Me.CognomeTextBox.Size = New System.Drawing.Size(21, 20)
        Me.CognomeTextBox.TabIndex = 10
        Me.CognomeTextBox.TabStop = False
        '
        'NomeTextBox
        '
        Me.NomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StoricoBindingSource, "Nome", True))
        Me.NomeTextBox.Location = New System.Drawing.Point(146, 38)
        Me.NomeTextBox.Name = "NomeTextBox"
        Me.NomeTextBox.ReadOnly = True
        Me.NomeTextBox.Size = New System.Drawing.Size(25, 20)
        Me.NomeTextBox.TabIndex = 12
        Me.NomeTextBox.TabStop = False
        '
        'CodFiscTextBox
        '
        Me.CodFiscTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StoricoBindingSource, "CodFisc", True))
        Me.CodFiscTextBox.Location = New System.Drawing.Point(177, 38)
        Me.CodFiscTextBox.Name = "CodFiscTextBox"
        Me.CodFiscTextBox.ReadOnly = True
        Me.CodFiscTextBox.Size = New System.Drawing.Size(22, 20)
        Me.CodFiscTextBox.TabIndex = 14
        Me.CodFiscTextBox.TabStop = False
        '
        'ViaTextBox
        '
        Me.ViaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StoricoBindingSource, "Via", True))
        Me.ViaTextBox.Location = New System.Drawing.Point(205, 38)
        Me.ViaTextBox.Name = "ViaTextBox"
        Me.ViaTextBox.ReadOnly = True
        Me.ViaTextBox.Size = New System.Drawing.Size(22, 20)
        Me.ViaTextBox.TabIndex = 16
        Me.ViaTextBox.TabStop = False
        '
        'NumTextBox
        '
        Me.NumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StoricoBindingSource, "Num", True))
        Me.NumTextBox.Location = New System.Drawing.Point(233, 38)
        Me.NumTextBox.Name = "NumTextBox"
        Me.NumTextBox.ReadOnly = True
        Me.NumTextBox.Size = New System.Drawing.Size(23, 20)
        Me.NumTextBox.TabIndex = 18
        Me.NumTextBox.TabStop = False
        '
        'LocalitaTextBox
        '
        Me.LocalitaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StoricoBindingSource, "Localita", True))
        Me.LocalitaTextBox.Location = New System.Drawing.Point(262, 38)
        Me.LocalitaTextBox.Name = "LocalitaTextBox"
        Me.LocalitaTextBox.ReadOnly = True
        Me.LocalitaTextBox.Size = New System.Drawing.Size(22, 20)
        Me.LocalitaTextBox.TabIndex = 20
        Me.LocalitaTextBox.TabStop = False
        '
        'ProvTextBox
        '
        Me.ProvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StoricoBindingSource, "Prov", True))
        Me.ProvTextBox.Location = New System.Drawing.Point(290, 38)
        Me.ProvTextBox.Name = "ProvTextBox"
        Me.ProvTextBox.ReadOnly = True
        Me.ProvTextBox.Size = New System.Drawing.Size(22, 20)
        Me.ProvTextBox.TabIndex = 22
        Me.ProvTextBox.TabStop = False
        '
        'CostoTextBox
        '
        Me.CostoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StoricoBindingSource, "Costo", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.CostoTextBox.Location = New System.Drawing.Point(12, 64)
        Me.CostoTextBox.Name = "CostoTextBox"
        Me.CostoTextBox.ReadOnly = True
        Me.CostoTextBox.Size = New System.Drawing.Size(20, 20)
        Me.CostoTextBox.TabIndex = 24
        Me.CostoTextBox.TabStop = False
        '
        'TotaleTextBox
        '
        Me.TotaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StoricoBindingSource, "Totale", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.TotaleTextBox.Location = New System.Drawing.Point(38, 64)
        Me.TotaleTextBox.Name = "TotaleTextBox"
        Me.TotaleTextBox.ReadOnly = True
        Me.TotaleTextBox.Size = New System.Drawing.Size(21, 20)
        Me.TotaleTextBox.TabIndex = 26
        Me.TotaleTextBox.TabStop = False
        '
        'IvaTextBox
        '
        Me.IvaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StoricoBindingSource, "Iva", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.IvaTextBox.Location = New System.Drawing.Point(90, 64)
        Me.IvaTextBox.Name = "IvaTextBox"
        Me.IvaTextBox.ReadOnly = True
        Me.IvaTextBox.Size = New System.Drawing.Size(23, 20)
        Me.IvaTextBox.TabIndex = 28
        Me.IvaTextBox.TabStop = False
        '
        'RitenTextBox
        '
        Me.RitenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StoricoBindingSource, "Riten", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.RitenTextBox.Location = New System.Drawing.Point(65, 64)
        Me.RitenTextBox.Name = "RitenTextBox"
        Me.RitenTextBox.ReadOnly = True
        Me.RitenTextBox.Size = New System.Drawing.Size(19, 20)
        Me.RitenTextBox.TabIndex = 30
        Me.RitenTextBox.TabStop = False
        '
        'PagatoTextBox
        '
        Me.PagatoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StoricoBindingSource, "Pagato", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.PagatoTextBox.Location = New System.Drawing.Point(119, 64)
        Me.PagatoTextBox.Name = "PagatoTextBox"
        Me.PagatoTextBox.ReadOnly = True
        Me.PagatoTextBox.Size = New System.Drawing.Size(21, 20)
        Me.PagatoTextBox.TabIndex = 32
        Me.PagatoTextBox.TabStop = False
        '
        'TimbroBindingSource
        '
        Me.TimbroBindingSource.DataMember = "Timbro"
        Me.TimbroBindingSource.DataSource = Me.DatabaseDataSet
        '
        'CoTextBox
        '
        Me.CoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TimbroBindingSource, "Co", True))
        Me.CoTextBox.Location = New System.Drawing.Point(12, 90)
        Me.CoTextBox.Name = "CoTextBox"
        Me.CoTextBox.ReadOnly = True
        Me.CoTextBox.Size = New System.Drawing.Size(20, 20)
        Me.CoTextBox.TabIndex = 33
        Me.CoTextBox.TabStop = False
        '
        'ChirTextBox
        '
        Me.ChirTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TimbroBindingSource, "Chir", True))
        Me.ChirTextBox.Location = New System.Drawing.Point(40, 90)
        Me.ChirTextBox.Name = "ChirTextBox"
        Me.ChirTextBox.ReadOnly = True
        Me.ChirTextBox.Size = New System.Drawing.Size(19, 20)
        Me.ChirTextBox.TabIndex = 34
        Me.ChirTextBox.TabStop = False
        '
        'SpecTextBox
        '
        Me.SpecTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TimbroBindingSource, "Spec", True))
        Me.SpecTextBox.Location = New System.Drawing.Point(65, 90)
        Me.SpecTextBox.Name = "SpecTextBox"
        Me.SpecTextBox.ReadOnly = True
        Me.SpecTextBox.Size = New System.Drawing.Size(19, 20)
        Me.SpecTextBox.TabIndex = 35
        Me.SpecTextBox.TabStop = False
        '
        'IndirTextBox
        '
        Me.IndirTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TimbroBindingSource, "Indir", True))
        Me.IndirTextBox.Location = New System.Drawing.Point(90, 90)
        Me.IndirTextBox.Name = "IndirTextBox"
        Me.IndirTextBox.ReadOnly = True
        Me.IndirTextBox.Size = New System.Drawing.Size(23, 20)
        Me.IndirTextBox.TabIndex = 36
        Me.IndirTextBox.TabStop = False
        '
        'CfTextBox
        '
        Me.CfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TimbroBindingSource, "Cf", True))
        Me.CfTextBox.Location = New System.Drawing.Point(119, 90)
        Me.CfTextBox.Name = "CfTextBox"
        Me.CfTextBox.ReadOnly = True
        Me.CfTextBox.Size = New System.Drawing.Size(21, 20)
        Me.CfTextBox.TabIndex = 37
        Me.CfTextBox.TabStop = False
        '
        'FirmaTextBox
        '
        Me.FirmaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TimbroBindingSource, "Firma", True))
        Me.FirmaTextBox.Location = New System.Drawing.Point(146, 90)
        Me.FirmaTextBox.Name = "FirmaTextBox"
        Me.FirmaTextBox.ReadOnly = True
        Me.FirmaTextBox.Size = New System.Drawing.Size(25, 20)
        Me.FirmaTextBox.TabIndex = 38
        Me.FirmaTextBox.TabStop = False
        '
        'StoricoDataGridView
        '
        Me.StoricoDataGridView.AllowUserToAddRows = False
        Me.StoricoDataGridView.AutoGenerateColumns = False
        Me.StoricoDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.StoricoDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16})
        Me.StoricoDataGridView.DataSource = Me.StoricoBindingSource
        Me.StoricoDataGridView.Dock = System.Windows.Forms.DockStyle.Top
        Me.StoricoDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.StoricoDataGridView.Name = "StoricoDataGridView"
        Me.StoricoDataGridView.Size = New System.Drawing.Size(992, 598)
        Me.StoricoDataGridView.TabIndex = 38
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Medico"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Medico"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 67
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "N"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn2.HeaderText = "N"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 40
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Data"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn3.HeaderText = "Data"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 60
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Tipo"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Tipo"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 53
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Cognome"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Cognome"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 77
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Nome"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Nome"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 60
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "CodFisc"
        Me.DataGridViewTextBoxColumn7.HeaderText = "CodFisc"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 120
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Via"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Via"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 47
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Num"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Num"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 40
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Localita"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Localita"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 69
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Prov"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Prov"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 40
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Costo"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn12.HeaderText = "Costo"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 45
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Totale"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn13.HeaderText = "Totale"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 45
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Iva"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn14.HeaderText = "Iva"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 45
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Riten"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn15.HeaderText = "Riten"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 45
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Pagato"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn16.HeaderText = "Pagato"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 45
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(895, 629)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 39
        Me.Button1.Text = "Chiudi"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(21, 629)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 40
        Me.Button2.Text = "Aggiorna"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(286, 629)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(151, 23)
        Me.Button4.TabIndex = 42
        Me.Button4.Text = "Stampa copia di ricevuta"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(563, 629)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 43
        Me.Button5.Text = "Rapporto"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'FormStorico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 657)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.StoricoDataGridView)
        Me.Controls.Add(Me.FirmaTextBox)
        Me.Controls.Add(Me.CfTextBox)
        Me.Controls.Add(Me.IndirTextBox)
        Me.Controls.Add(Me.SpecTextBox)
        Me.Controls.Add(Me.ChirTextBox)
        Me.Controls.Add(Me.CoTextBox)
        Me.Controls.Add(Me.PagatoTextBox)
        Me.Controls.Add(Me.RitenTextBox)
        Me.Controls.Add(Me.IvaTextBox)
        Me.Controls.Add(Me.TotaleTextBox)
        Me.Controls.Add(Me.CostoTextBox)
        Me.Controls.Add(Me.ProvTextBox)
        Me.Controls.Add(Me.LocalitaTextBox)
        Me.Controls.Add(Me.NumTextBox)
        Me.Controls.Add(Me.ViaTextBox)
        Me.Controls.Add(Me.CodFiscTextBox)
        Me.Controls.Add(Me.NomeTextBox)
        Me.Controls.Add(Me.CognomeTextBox)
        Me.Controls.Add(Me.TipoTextBox)
        Me.Controls.Add(Me.DataTextBox)
        Me.Controls.Add(Me.NTextBox)
        Me.Controls.Add(Me.MedicoTextBox)
        Me.Controls.Add(Me.StoricoBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormStorico"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Storico"
        CType(Me.DatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoricoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoricoBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StoricoBindingNavigator.ResumeLayout(False)
        Me.StoricoBindingNavigator.PerformLayout()
        CType(Me.TimbroBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoricoDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DatabaseDataSet As Ricevute.DatabaseDataSet
    Friend WithEvents StoricoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StoricoTableAdapter As Ricevute.DatabaseDataSetTableAdapters.StoricoTableAdapter
    Friend WithEvents TableAdapterManager As Ricevute.DatabaseDataSetTableAdapters.TableAdapterManager
    Friend WithEvents StoricoBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StoricoBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TimbroTableAdapter As Ricevute.DatabaseDataSetTableAdapters.TimbroTableAdapter
    Friend WithEvents MedicoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TipoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CognomeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NomeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CodFiscTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ViaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LocalitaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProvTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CostoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TotaleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IvaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RitenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PagatoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TimbroBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ChirTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SpecTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IndirTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CfTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirmaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StoricoDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
