<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form.
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Dim IDLabel As System.Windows.Forms.Label
        Dim NominativoLabel As System.Windows.Forms.Label
        Dim DataFatturaLabel As System.Windows.Forms.Label
        Dim NumeroXABLabel As System.Windows.Forms.Label
        Me.CaldaFen = New WindowsApplication1.CaldaFen
        Me.FattureBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FattureTableAdapter = New WindowsApplication1.CaldaFenTableAdapters.FattureTableAdapter
        Me.TableAdapterManager = New WindowsApplication1.CaldaFenTableAdapters.TableAdapterManager
        Me.FatturaDettaglioTableAdapter = New WindowsApplication1.CaldaFenTableAdapters.FatturaDettaglioTableAdapter
        Me.FattureBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.FattureBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.IDTextBox = New System.Windows.Forms.TextBox
        Me.NominativoTextBox = New System.Windows.Forms.TextBox
        Me.DataFatturaTextBox = New System.Windows.Forms.TextBox
        Me.NumeroXABTextBox = New System.Windows.Forms.TextBox
        Me.FatturaDettaglioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FatturaDettaglioDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn5 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Button1 = New System.Windows.Forms.Button
        IDLabel = New System.Windows.Forms.Label
        NominativoLabel = New System.Windows.Forms.Label
        DataFatturaLabel = New System.Windows.Forms.Label
        NumeroXABLabel = New System.Windows.Forms.Label
        CType(Me.CaldaFen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FattureBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FattureBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FattureBindingNavigator.SuspendLayout()
        CType(Me.FatturaDettaglioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FatturaDettaglioDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(79, 52)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(21, 13)
        IDLabel.TabIndex = 1
        IDLabel.Text = "ID:"
        '
        'NominativoLabel
        '
        NominativoLabel.AutoSize = True
        NominativoLabel.Location = New System.Drawing.Point(387, 52)
        NominativoLabel.Name = "NominativoLabel"
        NominativoLabel.Size = New System.Drawing.Size(63, 13)
        NominativoLabel.TabIndex = 3
        NominativoLabel.Text = "Nominativo:"
        '
        'DataFatturaLabel
        '
        DataFatturaLabel.AutoSize = True
        DataFatturaLabel.Location = New System.Drawing.Point(74, 93)
        DataFatturaLabel.Name = "DataFatturaLabel"
        DataFatturaLabel.Size = New System.Drawing.Size(67, 13)
        DataFatturaLabel.TabIndex = 5
        DataFatturaLabel.Text = "data Fattura:"
        '
        'NumeroXABLabel
        '
        NumeroXABLabel.AutoSize = True
        NumeroXABLabel.Location = New System.Drawing.Point(379, 93)
        NumeroXABLabel.Name = "NumeroXABLabel"
        NumeroXABLabel.Size = New System.Drawing.Size(71, 13)
        NumeroXABLabel.TabIndex = 7
        NumeroXABLabel.Text = "Numero XAB:"
        '
        'CaldaFen
        '
        Me.CaldaFen.DataSetName = "CaldaFen"
        Me.CaldaFen.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FattureBindingSource
        '
        Me.FattureBindingSource.DataMember = "Fatture"
        Me.FattureBindingSource.DataSource = Me.CaldaFen
        '
        'FattureTableAdapter
        '
        Me.FattureTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.FatturaDettaglioTableAdapter = Me.FatturaDettaglioTableAdapter
        Me.TableAdapterManager.FattureTableAdapter = Me.FattureTableAdapter
        Me.TableAdapterManager.UpdateOrder = WindowsApplication1.CaldaFenTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'FatturaDettaglioTableAdapter
        '
        Me.FatturaDettaglioTableAdapter.ClearBeforeFill = True
        '
        'FattureBindingNavigator
        '
        Me.FattureBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.FattureBindingNavigator.BindingSource = Me.FattureBindingSource
        Me.FattureBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.FattureBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.FattureBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.FattureBindingNavigatorSaveItem})
        Me.FattureBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.FattureBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.FattureBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.FattureBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.FattureBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.FattureBindingNavigator.Name = "FattureBindingNavigator"
        Me.FattureBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.FattureBindingNavigator.Size = New System.Drawing.Size(932, 25)
        Me.FattureBindingNavigator.TabIndex = 0
        Me.FattureBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Aggiungi nuovo"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(44, 22)
        Me.BindingNavigatorCountItem.Text = "di {0}"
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 22)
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
        'FattureBindingNavigatorSaveItem
        '
        Me.FattureBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FattureBindingNavigatorSaveItem.Image = CType(resources.GetObject("FattureBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.FattureBindingNavigatorSaveItem.Name = "FattureBindingNavigatorSaveItem"
        Me.FattureBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.FattureBindingNavigatorSaveItem.Text = "Salva dati"
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FattureBindingSource, "ID", True))
        Me.IDTextBox.Location = New System.Drawing.Point(188, 48)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IDTextBox.TabIndex = 2
        '
        'NominativoTextBox
        '
        Me.NominativoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FattureBindingSource, "Nominativo", True))
        Me.NominativoTextBox.Location = New System.Drawing.Point(456, 48)
        Me.NominativoTextBox.Name = "NominativoTextBox"
        Me.NominativoTextBox.Size = New System.Drawing.Size(371, 20)
        Me.NominativoTextBox.TabIndex = 4
        '
        'DataFatturaTextBox
        '
        Me.DataFatturaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FattureBindingSource, "dataFattura", True))
        Me.DataFatturaTextBox.Location = New System.Drawing.Point(188, 89)
        Me.DataFatturaTextBox.Name = "DataFatturaTextBox"
        Me.DataFatturaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DataFatturaTextBox.TabIndex = 6
        '
        'NumeroXABTextBox
        '
        Me.NumeroXABTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FattureBindingSource, "NumeroXAB", True))
        Me.NumeroXABTextBox.Location = New System.Drawing.Point(456, 89)
        Me.NumeroXABTextBox.Name = "NumeroXABTextBox"
        Me.NumeroXABTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NumeroXABTextBox.TabIndex = 8
        '
        'FatturaDettaglioBindingSource
        '
        Me.FatturaDettaglioBindingSource.DataMember = "FatturaDettaglio"
        Me.FatturaDettaglioBindingSource.DataSource = Me.CaldaFen
        '
        'FatturaDettaglioDataGridView
        '
        Me.FatturaDettaglioDataGridView.AutoGenerateColumns = False
        Me.FatturaDettaglioDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FatturaDettaglioDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewCheckBoxColumn4, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewCheckBoxColumn5})
        Me.FatturaDettaglioDataGridView.DataSource = Me.FatturaDettaglioBindingSource
        Me.FatturaDettaglioDataGridView.Location = New System.Drawing.Point(42, 142)
        Me.FatturaDettaglioDataGridView.Name = "FatturaDettaglioDataGridView"
        Me.FatturaDettaglioDataGridView.Size = New System.Drawing.Size(785, 343)
        Me.FatturaDettaglioDataGridView.TabIndex = 9
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "id"
        Me.DataGridViewTextBoxColumn1.HeaderText = "id"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "IdFattura"
        Me.DataGridViewTextBoxColumn2.HeaderText = "IdFattura"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "IdArticolo"
        Me.DataGridViewTextBoxColumn3.HeaderText = "IdArticolo"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "Monoprezzo"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Monoprezzo"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Articolo"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Articolo"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Bollini"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Bollini"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Pezzi"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Pezzi"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Capi"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Capi"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ImportoUnitario"
        Me.DataGridViewTextBoxColumn8.HeaderText = "ImportoUnitario"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Imponibile"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Imponibile"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "IVA"
        Me.DataGridViewTextBoxColumn10.HeaderText = "IVA"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "ImportoIVA"
        Me.DataGridViewTextBoxColumn11.HeaderText = "ImportoIVA"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "TOTALE"
        Me.DataGridViewTextBoxColumn12.HeaderText = "TOTALE"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "Consegnato"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Consegnato"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "DataConsegna"
        Me.DataGridViewTextBoxColumn13.HeaderText = "DataConsegna"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Nota"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Nota"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "NonRitirato"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "NonRitirato"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "DataInserimento"
        Me.DataGridViewTextBoxColumn15.HeaderText = "DataInserimento"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "OraInserimento"
        Me.DataGridViewTextBoxColumn16.HeaderText = "OraInserimento"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "Scontato"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "Scontato"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Sconto"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Sconto"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "NewI"
        Me.DataGridViewTextBoxColumn19.HeaderText = "NewI"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "NONF"
        Me.DataGridViewTextBoxColumn20.HeaderText = "NONF"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Gancio"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Gancio"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewCheckBoxColumn5
        '
        Me.DataGridViewCheckBoxColumn5.DataPropertyName = "Evidenza"
        Me.DataGridViewCheckBoxColumn5.HeaderText = "Evidenza"
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(846, 175)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(60, 43)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Form1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(932, 562)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.FatturaDettaglioDataGridView)
        Me.Controls.Add(NumeroXABLabel)
        Me.Controls.Add(Me.NumeroXABTextBox)
        Me.Controls.Add(DataFatturaLabel)
        Me.Controls.Add(Me.DataFatturaTextBox)
        Me.Controls.Add(NominativoLabel)
        Me.Controls.Add(Me.NominativoTextBox)
        Me.Controls.Add(IDLabel)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(Me.FattureBindingNavigator)
        Me.Name = "Form2"
        Me.Text = "Form2"
        CType(Me.CaldaFen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FattureBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FattureBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FattureBindingNavigator.ResumeLayout(False)
        Me.FattureBindingNavigator.PerformLayout()
        CType(Me.FatturaDettaglioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FatturaDettaglioDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CaldaFen As WindowsApplication1.CaldaFen
    Friend WithEvents FattureBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FattureTableAdapter As WindowsApplication1.CaldaFenTableAdapters.FattureTableAdapter
    Friend WithEvents TableAdapterManager As WindowsApplication1.CaldaFenTableAdapters.TableAdapterManager
    Friend WithEvents FattureBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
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
    Friend WithEvents FattureBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents FatturaDettaglioTableAdapter As WindowsApplication1.CaldaFenTableAdapters.FatturaDettaglioTableAdapter
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NominativoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataFatturaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NumeroXABTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FatturaDettaglioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FatturaDettaglioDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn4 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn5 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
