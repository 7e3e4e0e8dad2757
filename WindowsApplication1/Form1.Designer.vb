<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdClienteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NominativoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataFatturaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RicevutaFiscaleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumeroXABDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FatturaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MeseConsegnaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataConsegnaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataRitiroDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumeroBollaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MonoprezzoDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ImponibileDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScontoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotaleScontatoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IVADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImportoIVADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOTALEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IncassatoDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataIncassoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FatturaEmessaDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.NoteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GestioneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ConsegnatoDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ConsParzialeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ConsegnaAlClienteDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DepositoDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.StagioneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataInserimentoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OraInserimentoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NewIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NONBDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ConsegnaDataDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RistampaDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.FattureBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CaldaFenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CaldaFen = New WindowsApplication1.CaldaFen()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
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
        Me.FattureTableAdapter = New WindowsApplication1.CaldaFenTableAdapters.FattureTableAdapter()
        Me.FatturaDettaglioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FatturaDettaglioTableAdapter = New WindowsApplication1.CaldaFenTableAdapters.FatturaDettaglioTableAdapter()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdFatturaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdArticoloDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MonoprezzoDataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ArticoloDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BolliniDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PezziDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CapiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImportoUnitarioDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImponibileDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IVADataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImportoIVADataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOTALEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ConsegnatoDataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataConsegnaDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NotaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NonRitiratoDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataInserimentoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OraInserimentoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScontatoDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ScontoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NewIDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NONFDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GancioDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EvidenzaDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FattureBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CaldaFenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CaldaFen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.FatturaDettaglioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.IdClienteDataGridViewTextBoxColumn, Me.NominativoDataGridViewTextBoxColumn, Me.DataFatturaDataGridViewTextBoxColumn, Me.RicevutaFiscaleDataGridViewTextBoxColumn, Me.NumeroXABDataGridViewTextBoxColumn, Me.FatturaDataGridViewTextBoxColumn, Me.MeseConsegnaDataGridViewTextBoxColumn, Me.DataConsegnaDataGridViewTextBoxColumn, Me.DataRitiroDataGridViewTextBoxColumn, Me.NumeroBollaDataGridViewTextBoxColumn, Me.MonoprezzoDataGridViewCheckBoxColumn, Me.ImponibileDataGridViewTextBoxColumn, Me.ScontoDataGridViewTextBoxColumn, Me.TotaleScontatoDataGridViewTextBoxColumn, Me.IVADataGridViewTextBoxColumn, Me.ImportoIVADataGridViewTextBoxColumn, Me.TOTALEDataGridViewTextBoxColumn, Me.IncassatoDataGridViewCheckBoxColumn, Me.DataIncassoDataGridViewTextBoxColumn, Me.FatturaEmessaDataGridViewCheckBoxColumn, Me.NoteDataGridViewTextBoxColumn, Me.GestioneDataGridViewTextBoxColumn, Me.ConsegnatoDataGridViewCheckBoxColumn, Me.ConsParzialeDataGridViewTextBoxColumn, Me.ConsegnaAlClienteDataGridViewCheckBoxColumn, Me.DepositoDataGridViewCheckBoxColumn, Me.StagioneDataGridViewTextBoxColumn, Me.DataInserimentoDataGridViewTextBoxColumn, Me.OraInserimentoDataGridViewTextBoxColumn, Me.StatusDataGridViewTextBoxColumn, Me.NewIDataGridViewTextBoxColumn, Me.NONBDataGridViewTextBoxColumn, Me.ConsegnaDataDataGridViewTextBoxColumn, Me.RistampaDataGridViewCheckBoxColumn})
        Me.DataGridView1.DataSource = Me.FattureBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 28)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(740, 254)
        Me.DataGridView1.TabIndex = 0
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        '
        'IdClienteDataGridViewTextBoxColumn
        '
        Me.IdClienteDataGridViewTextBoxColumn.DataPropertyName = "IdCliente"
        Me.IdClienteDataGridViewTextBoxColumn.HeaderText = "IdCliente"
        Me.IdClienteDataGridViewTextBoxColumn.Name = "IdClienteDataGridViewTextBoxColumn"
        '
        'NominativoDataGridViewTextBoxColumn
        '
        Me.NominativoDataGridViewTextBoxColumn.DataPropertyName = "Nominativo"
        Me.NominativoDataGridViewTextBoxColumn.HeaderText = "Nominativo"
        Me.NominativoDataGridViewTextBoxColumn.Name = "NominativoDataGridViewTextBoxColumn"
        '
        'DataFatturaDataGridViewTextBoxColumn
        '
        Me.DataFatturaDataGridViewTextBoxColumn.DataPropertyName = "dataFattura"
        Me.DataFatturaDataGridViewTextBoxColumn.HeaderText = "dataFattura"
        Me.DataFatturaDataGridViewTextBoxColumn.Name = "DataFatturaDataGridViewTextBoxColumn"
        '
        'RicevutaFiscaleDataGridViewTextBoxColumn
        '
        Me.RicevutaFiscaleDataGridViewTextBoxColumn.DataPropertyName = "RicevutaFiscale"
        Me.RicevutaFiscaleDataGridViewTextBoxColumn.HeaderText = "RicevutaFiscale"
        Me.RicevutaFiscaleDataGridViewTextBoxColumn.Name = "RicevutaFiscaleDataGridViewTextBoxColumn"
        '
        'NumeroXABDataGridViewTextBoxColumn
        '
        Me.NumeroXABDataGridViewTextBoxColumn.DataPropertyName = "NumeroXAB"
        Me.NumeroXABDataGridViewTextBoxColumn.HeaderText = "NumeroXAB"
        Me.NumeroXABDataGridViewTextBoxColumn.Name = "NumeroXABDataGridViewTextBoxColumn"
        '
        'FatturaDataGridViewTextBoxColumn
        '
        Me.FatturaDataGridViewTextBoxColumn.DataPropertyName = "Fattura"
        Me.FatturaDataGridViewTextBoxColumn.HeaderText = "Fattura"
        Me.FatturaDataGridViewTextBoxColumn.Name = "FatturaDataGridViewTextBoxColumn"
        '
        'MeseConsegnaDataGridViewTextBoxColumn
        '
        Me.MeseConsegnaDataGridViewTextBoxColumn.DataPropertyName = "MeseConsegna"
        Me.MeseConsegnaDataGridViewTextBoxColumn.HeaderText = "MeseConsegna"
        Me.MeseConsegnaDataGridViewTextBoxColumn.Name = "MeseConsegnaDataGridViewTextBoxColumn"
        '
        'DataConsegnaDataGridViewTextBoxColumn
        '
        Me.DataConsegnaDataGridViewTextBoxColumn.DataPropertyName = "DataConsegna"
        Me.DataConsegnaDataGridViewTextBoxColumn.HeaderText = "DataConsegna"
        Me.DataConsegnaDataGridViewTextBoxColumn.Name = "DataConsegnaDataGridViewTextBoxColumn"
        '
        'DataRitiroDataGridViewTextBoxColumn
        '
        Me.DataRitiroDataGridViewTextBoxColumn.DataPropertyName = "DataRitiro"
        Me.DataRitiroDataGridViewTextBoxColumn.HeaderText = "DataRitiro"
        Me.DataRitiroDataGridViewTextBoxColumn.Name = "DataRitiroDataGridViewTextBoxColumn"
        '
        'NumeroBollaDataGridViewTextBoxColumn
        '
        Me.NumeroBollaDataGridViewTextBoxColumn.DataPropertyName = "NumeroBolla"
        Me.NumeroBollaDataGridViewTextBoxColumn.HeaderText = "NumeroBolla"
        Me.NumeroBollaDataGridViewTextBoxColumn.Name = "NumeroBollaDataGridViewTextBoxColumn"
        '
        'MonoprezzoDataGridViewCheckBoxColumn
        '
        Me.MonoprezzoDataGridViewCheckBoxColumn.DataPropertyName = "Monoprezzo"
        Me.MonoprezzoDataGridViewCheckBoxColumn.HeaderText = "Monoprezzo"
        Me.MonoprezzoDataGridViewCheckBoxColumn.Name = "MonoprezzoDataGridViewCheckBoxColumn"
        '
        'ImponibileDataGridViewTextBoxColumn
        '
        Me.ImponibileDataGridViewTextBoxColumn.DataPropertyName = "Imponibile"
        Me.ImponibileDataGridViewTextBoxColumn.HeaderText = "Imponibile"
        Me.ImponibileDataGridViewTextBoxColumn.Name = "ImponibileDataGridViewTextBoxColumn"
        '
        'ScontoDataGridViewTextBoxColumn
        '
        Me.ScontoDataGridViewTextBoxColumn.DataPropertyName = "Sconto"
        Me.ScontoDataGridViewTextBoxColumn.HeaderText = "Sconto"
        Me.ScontoDataGridViewTextBoxColumn.Name = "ScontoDataGridViewTextBoxColumn"
        '
        'TotaleScontatoDataGridViewTextBoxColumn
        '
        Me.TotaleScontatoDataGridViewTextBoxColumn.DataPropertyName = "TotaleScontato"
        Me.TotaleScontatoDataGridViewTextBoxColumn.HeaderText = "TotaleScontato"
        Me.TotaleScontatoDataGridViewTextBoxColumn.Name = "TotaleScontatoDataGridViewTextBoxColumn"
        '
        'IVADataGridViewTextBoxColumn
        '
        Me.IVADataGridViewTextBoxColumn.DataPropertyName = "IVA"
        Me.IVADataGridViewTextBoxColumn.HeaderText = "IVA"
        Me.IVADataGridViewTextBoxColumn.Name = "IVADataGridViewTextBoxColumn"
        '
        'ImportoIVADataGridViewTextBoxColumn
        '
        Me.ImportoIVADataGridViewTextBoxColumn.DataPropertyName = "ImportoIVA"
        Me.ImportoIVADataGridViewTextBoxColumn.HeaderText = "ImportoIVA"
        Me.ImportoIVADataGridViewTextBoxColumn.Name = "ImportoIVADataGridViewTextBoxColumn"
        '
        'TOTALEDataGridViewTextBoxColumn
        '
        Me.TOTALEDataGridViewTextBoxColumn.DataPropertyName = "TOTALE"
        Me.TOTALEDataGridViewTextBoxColumn.HeaderText = "TOTALE"
        Me.TOTALEDataGridViewTextBoxColumn.Name = "TOTALEDataGridViewTextBoxColumn"
        '
        'IncassatoDataGridViewCheckBoxColumn
        '
        Me.IncassatoDataGridViewCheckBoxColumn.DataPropertyName = "Incassato"
        Me.IncassatoDataGridViewCheckBoxColumn.HeaderText = "Incassato"
        Me.IncassatoDataGridViewCheckBoxColumn.Name = "IncassatoDataGridViewCheckBoxColumn"
        '
        'DataIncassoDataGridViewTextBoxColumn
        '
        Me.DataIncassoDataGridViewTextBoxColumn.DataPropertyName = "DataIncasso"
        Me.DataIncassoDataGridViewTextBoxColumn.HeaderText = "DataIncasso"
        Me.DataIncassoDataGridViewTextBoxColumn.Name = "DataIncassoDataGridViewTextBoxColumn"
        '
        'FatturaEmessaDataGridViewCheckBoxColumn
        '
        Me.FatturaEmessaDataGridViewCheckBoxColumn.DataPropertyName = "FatturaEmessa"
        Me.FatturaEmessaDataGridViewCheckBoxColumn.HeaderText = "FatturaEmessa"
        Me.FatturaEmessaDataGridViewCheckBoxColumn.Name = "FatturaEmessaDataGridViewCheckBoxColumn"
        '
        'NoteDataGridViewTextBoxColumn
        '
        Me.NoteDataGridViewTextBoxColumn.DataPropertyName = "Note"
        Me.NoteDataGridViewTextBoxColumn.HeaderText = "Note"
        Me.NoteDataGridViewTextBoxColumn.Name = "NoteDataGridViewTextBoxColumn"
        '
        'GestioneDataGridViewTextBoxColumn
        '
        Me.GestioneDataGridViewTextBoxColumn.DataPropertyName = "Gestione"
        Me.GestioneDataGridViewTextBoxColumn.HeaderText = "Gestione"
        Me.GestioneDataGridViewTextBoxColumn.Name = "GestioneDataGridViewTextBoxColumn"
        '
        'ConsegnatoDataGridViewCheckBoxColumn
        '
        Me.ConsegnatoDataGridViewCheckBoxColumn.DataPropertyName = "Consegnato"
        Me.ConsegnatoDataGridViewCheckBoxColumn.HeaderText = "Consegnato"
        Me.ConsegnatoDataGridViewCheckBoxColumn.Name = "ConsegnatoDataGridViewCheckBoxColumn"
        '
        'ConsParzialeDataGridViewTextBoxColumn
        '
        Me.ConsParzialeDataGridViewTextBoxColumn.DataPropertyName = "ConsParziale"
        Me.ConsParzialeDataGridViewTextBoxColumn.HeaderText = "ConsParziale"
        Me.ConsParzialeDataGridViewTextBoxColumn.Name = "ConsParzialeDataGridViewTextBoxColumn"
        '
        'ConsegnaAlClienteDataGridViewCheckBoxColumn
        '
        Me.ConsegnaAlClienteDataGridViewCheckBoxColumn.DataPropertyName = "ConsegnaAlCliente"
        Me.ConsegnaAlClienteDataGridViewCheckBoxColumn.HeaderText = "ConsegnaAlCliente"
        Me.ConsegnaAlClienteDataGridViewCheckBoxColumn.Name = "ConsegnaAlClienteDataGridViewCheckBoxColumn"
        '
        'DepositoDataGridViewCheckBoxColumn
        '
        Me.DepositoDataGridViewCheckBoxColumn.DataPropertyName = "Deposito"
        Me.DepositoDataGridViewCheckBoxColumn.HeaderText = "Deposito"
        Me.DepositoDataGridViewCheckBoxColumn.Name = "DepositoDataGridViewCheckBoxColumn"
        '
        'StagioneDataGridViewTextBoxColumn
        '
        Me.StagioneDataGridViewTextBoxColumn.DataPropertyName = "Stagione"
        Me.StagioneDataGridViewTextBoxColumn.HeaderText = "Stagione"
        Me.StagioneDataGridViewTextBoxColumn.Name = "StagioneDataGridViewTextBoxColumn"
        '
        'DataInserimentoDataGridViewTextBoxColumn
        '
        Me.DataInserimentoDataGridViewTextBoxColumn.DataPropertyName = "DataInserimento"
        Me.DataInserimentoDataGridViewTextBoxColumn.HeaderText = "DataInserimento"
        Me.DataInserimentoDataGridViewTextBoxColumn.Name = "DataInserimentoDataGridViewTextBoxColumn"
        '
        'OraInserimentoDataGridViewTextBoxColumn
        '
        Me.OraInserimentoDataGridViewTextBoxColumn.DataPropertyName = "OraInserimento"
        Me.OraInserimentoDataGridViewTextBoxColumn.HeaderText = "OraInserimento"
        Me.OraInserimentoDataGridViewTextBoxColumn.Name = "OraInserimentoDataGridViewTextBoxColumn"
        '
        'StatusDataGridViewTextBoxColumn
        '
        Me.StatusDataGridViewTextBoxColumn.DataPropertyName = "Status"
        Me.StatusDataGridViewTextBoxColumn.HeaderText = "Status"
        Me.StatusDataGridViewTextBoxColumn.Name = "StatusDataGridViewTextBoxColumn"
        '
        'NewIDataGridViewTextBoxColumn
        '
        Me.NewIDataGridViewTextBoxColumn.DataPropertyName = "NewI"
        Me.NewIDataGridViewTextBoxColumn.HeaderText = "NewI"
        Me.NewIDataGridViewTextBoxColumn.Name = "NewIDataGridViewTextBoxColumn"
        '
        'NONBDataGridViewTextBoxColumn
        '
        Me.NONBDataGridViewTextBoxColumn.DataPropertyName = "NONB"
        Me.NONBDataGridViewTextBoxColumn.HeaderText = "NONB"
        Me.NONBDataGridViewTextBoxColumn.Name = "NONBDataGridViewTextBoxColumn"
        '
        'ConsegnaDataDataGridViewTextBoxColumn
        '
        Me.ConsegnaDataDataGridViewTextBoxColumn.DataPropertyName = "ConsegnaData"
        Me.ConsegnaDataDataGridViewTextBoxColumn.HeaderText = "ConsegnaData"
        Me.ConsegnaDataDataGridViewTextBoxColumn.Name = "ConsegnaDataDataGridViewTextBoxColumn"
        '
        'RistampaDataGridViewCheckBoxColumn
        '
        Me.RistampaDataGridViewCheckBoxColumn.DataPropertyName = "Ristampa"
        Me.RistampaDataGridViewCheckBoxColumn.HeaderText = "Ristampa"
        Me.RistampaDataGridViewCheckBoxColumn.Name = "RistampaDataGridViewCheckBoxColumn"
        '
        'FattureBindingSource
        '
        Me.FattureBindingSource.DataMember = "Fatture"
        Me.FattureBindingSource.DataSource = Me.CaldaFen
        '
        'CaldaFenBindingSource
        '
        Me.CaldaFenBindingSource.DataSource = Me.CaldaFen
        Me.CaldaFenBindingSource.Position = 0
        '
        'CaldaFen
        '
        Me.CaldaFen.DataSetName = "CaldaFen"
        Me.CaldaFen.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BindingNavigator1.BindingSource = Me.FattureBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(798, 25)
        Me.BindingNavigator1.TabIndex = 1
        Me.BindingNavigator1.Text = "BindingNavigator1"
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
        'FattureTableAdapter
        '
        Me.FattureTableAdapter.ClearBeforeFill = True
        '
        'FatturaDettaglioBindingSource
        '
        Me.FatturaDettaglioBindingSource.DataMember = "FatturaDettaglio"
        Me.FatturaDettaglioBindingSource.DataSource = Me.CaldaFen
        '
        'FatturaDettaglioTableAdapter
        '
        Me.FatturaDettaglioTableAdapter.ClearBeforeFill = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn1, Me.IdFatturaDataGridViewTextBoxColumn, Me.IdArticoloDataGridViewTextBoxColumn, Me.MonoprezzoDataGridViewCheckBoxColumn1, Me.ArticoloDataGridViewTextBoxColumn, Me.BolliniDataGridViewTextBoxColumn, Me.PezziDataGridViewTextBoxColumn, Me.CapiDataGridViewTextBoxColumn, Me.ImportoUnitarioDataGridViewTextBoxColumn, Me.ImponibileDataGridViewTextBoxColumn1, Me.IVADataGridViewTextBoxColumn1, Me.ImportoIVADataGridViewTextBoxColumn1, Me.TOTALEDataGridViewTextBoxColumn1, Me.ConsegnatoDataGridViewCheckBoxColumn1, Me.DataConsegnaDataGridViewTextBoxColumn1, Me.NotaDataGridViewTextBoxColumn, Me.NonRitiratoDataGridViewCheckBoxColumn, Me.DataInserimentoDataGridViewTextBoxColumn1, Me.OraInserimentoDataGridViewTextBoxColumn1, Me.StatusDataGridViewTextBoxColumn1, Me.ScontatoDataGridViewCheckBoxColumn, Me.ScontoDataGridViewTextBoxColumn1, Me.NewIDataGridViewTextBoxColumn1, Me.NONFDataGridViewTextBoxColumn, Me.GancioDataGridViewTextBoxColumn, Me.EvidenzaDataGridViewCheckBoxColumn})
        Me.DataGridView2.DataSource = Me.FatturaDettaglioBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(19, 294)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(732, 184)
        Me.DataGridView2.TabIndex = 2
        '
        'IdDataGridViewTextBoxColumn1
        '
        Me.IdDataGridViewTextBoxColumn1.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn1.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn1.Name = "IdDataGridViewTextBoxColumn1"
        '
        'IdFatturaDataGridViewTextBoxColumn
        '
        Me.IdFatturaDataGridViewTextBoxColumn.DataPropertyName = "IdFattura"
        Me.IdFatturaDataGridViewTextBoxColumn.HeaderText = "IdFattura"
        Me.IdFatturaDataGridViewTextBoxColumn.Name = "IdFatturaDataGridViewTextBoxColumn"
        '
        'IdArticoloDataGridViewTextBoxColumn
        '
        Me.IdArticoloDataGridViewTextBoxColumn.DataPropertyName = "IdArticolo"
        Me.IdArticoloDataGridViewTextBoxColumn.HeaderText = "IdArticolo"
        Me.IdArticoloDataGridViewTextBoxColumn.Name = "IdArticoloDataGridViewTextBoxColumn"
        '
        'MonoprezzoDataGridViewCheckBoxColumn1
        '
        Me.MonoprezzoDataGridViewCheckBoxColumn1.DataPropertyName = "Monoprezzo"
        Me.MonoprezzoDataGridViewCheckBoxColumn1.HeaderText = "Monoprezzo"
        Me.MonoprezzoDataGridViewCheckBoxColumn1.Name = "MonoprezzoDataGridViewCheckBoxColumn1"
        '
        'ArticoloDataGridViewTextBoxColumn
        '
        Me.ArticoloDataGridViewTextBoxColumn.DataPropertyName = "Articolo"
        Me.ArticoloDataGridViewTextBoxColumn.HeaderText = "Articolo"
        Me.ArticoloDataGridViewTextBoxColumn.Name = "ArticoloDataGridViewTextBoxColumn"
        '
        'BolliniDataGridViewTextBoxColumn
        '
        Me.BolliniDataGridViewTextBoxColumn.DataPropertyName = "Bollini"
        Me.BolliniDataGridViewTextBoxColumn.HeaderText = "Bollini"
        Me.BolliniDataGridViewTextBoxColumn.Name = "BolliniDataGridViewTextBoxColumn"
        '
        'PezziDataGridViewTextBoxColumn
        '
        Me.PezziDataGridViewTextBoxColumn.DataPropertyName = "Pezzi"
        Me.PezziDataGridViewTextBoxColumn.HeaderText = "Pezzi"
        Me.PezziDataGridViewTextBoxColumn.Name = "PezziDataGridViewTextBoxColumn"
        '
        'CapiDataGridViewTextBoxColumn
        '
        Me.CapiDataGridViewTextBoxColumn.DataPropertyName = "Capi"
        Me.CapiDataGridViewTextBoxColumn.HeaderText = "Capi"
        Me.CapiDataGridViewTextBoxColumn.Name = "CapiDataGridViewTextBoxColumn"
        '
        'ImportoUnitarioDataGridViewTextBoxColumn
        '
        Me.ImportoUnitarioDataGridViewTextBoxColumn.DataPropertyName = "ImportoUnitario"
        Me.ImportoUnitarioDataGridViewTextBoxColumn.HeaderText = "ImportoUnitario"
        Me.ImportoUnitarioDataGridViewTextBoxColumn.Name = "ImportoUnitarioDataGridViewTextBoxColumn"
        '
        'ImponibileDataGridViewTextBoxColumn1
        '
        Me.ImponibileDataGridViewTextBoxColumn1.DataPropertyName = "Imponibile"
        Me.ImponibileDataGridViewTextBoxColumn1.HeaderText = "Imponibile"
        Me.ImponibileDataGridViewTextBoxColumn1.Name = "ImponibileDataGridViewTextBoxColumn1"
        '
        'IVADataGridViewTextBoxColumn1
        '
        Me.IVADataGridViewTextBoxColumn1.DataPropertyName = "IVA"
        Me.IVADataGridViewTextBoxColumn1.HeaderText = "IVA"
        Me.IVADataGridViewTextBoxColumn1.Name = "IVADataGridViewTextBoxColumn1"
        '
        'ImportoIVADataGridViewTextBoxColumn1
        '
        Me.ImportoIVADataGridViewTextBoxColumn1.DataPropertyName = "ImportoIVA"
        Me.ImportoIVADataGridViewTextBoxColumn1.HeaderText = "ImportoIVA"
        Me.ImportoIVADataGridViewTextBoxColumn1.Name = "ImportoIVADataGridViewTextBoxColumn1"
        '
        'TOTALEDataGridViewTextBoxColumn1
        '
        Me.TOTALEDataGridViewTextBoxColumn1.DataPropertyName = "TOTALE"
        Me.TOTALEDataGridViewTextBoxColumn1.HeaderText = "TOTALE"
        Me.TOTALEDataGridViewTextBoxColumn1.Name = "TOTALEDataGridViewTextBoxColumn1"
        '
        'ConsegnatoDataGridViewCheckBoxColumn1
        '
        Me.ConsegnatoDataGridViewCheckBoxColumn1.DataPropertyName = "Consegnato"
        Me.ConsegnatoDataGridViewCheckBoxColumn1.HeaderText = "Consegnato"
        Me.ConsegnatoDataGridViewCheckBoxColumn1.Name = "ConsegnatoDataGridViewCheckBoxColumn1"
        '
        'DataConsegnaDataGridViewTextBoxColumn1
        '
        Me.DataConsegnaDataGridViewTextBoxColumn1.DataPropertyName = "DataConsegna"
        Me.DataConsegnaDataGridViewTextBoxColumn1.HeaderText = "DataConsegna"
        Me.DataConsegnaDataGridViewTextBoxColumn1.Name = "DataConsegnaDataGridViewTextBoxColumn1"
        '
        'NotaDataGridViewTextBoxColumn
        '
        Me.NotaDataGridViewTextBoxColumn.DataPropertyName = "Nota"
        Me.NotaDataGridViewTextBoxColumn.HeaderText = "Nota"
        Me.NotaDataGridViewTextBoxColumn.Name = "NotaDataGridViewTextBoxColumn"
        '
        'NonRitiratoDataGridViewCheckBoxColumn
        '
        Me.NonRitiratoDataGridViewCheckBoxColumn.DataPropertyName = "NonRitirato"
        Me.NonRitiratoDataGridViewCheckBoxColumn.HeaderText = "NonRitirato"
        Me.NonRitiratoDataGridViewCheckBoxColumn.Name = "NonRitiratoDataGridViewCheckBoxColumn"
        '
        'DataInserimentoDataGridViewTextBoxColumn1
        '
        Me.DataInserimentoDataGridViewTextBoxColumn1.DataPropertyName = "DataInserimento"
        Me.DataInserimentoDataGridViewTextBoxColumn1.HeaderText = "DataInserimento"
        Me.DataInserimentoDataGridViewTextBoxColumn1.Name = "DataInserimentoDataGridViewTextBoxColumn1"
        '
        'OraInserimentoDataGridViewTextBoxColumn1
        '
        Me.OraInserimentoDataGridViewTextBoxColumn1.DataPropertyName = "OraInserimento"
        Me.OraInserimentoDataGridViewTextBoxColumn1.HeaderText = "OraInserimento"
        Me.OraInserimentoDataGridViewTextBoxColumn1.Name = "OraInserimentoDataGridViewTextBoxColumn1"
        '
        'StatusDataGridViewTextBoxColumn1
        '
        Me.StatusDataGridViewTextBoxColumn1.DataPropertyName = "Status"
        Me.StatusDataGridViewTextBoxColumn1.HeaderText = "Status"
        Me.StatusDataGridViewTextBoxColumn1.Name = "StatusDataGridViewTextBoxColumn1"
        '
        'ScontatoDataGridViewCheckBoxColumn
        '
        Me.ScontatoDataGridViewCheckBoxColumn.DataPropertyName = "Scontato"
        Me.ScontatoDataGridViewCheckBoxColumn.HeaderText = "Scontato"
        Me.ScontatoDataGridViewCheckBoxColumn.Name = "ScontatoDataGridViewCheckBoxColumn"
        '
        'ScontoDataGridViewTextBoxColumn1
        '
        Me.ScontoDataGridViewTextBoxColumn1.DataPropertyName = "Sconto"
        Me.ScontoDataGridViewTextBoxColumn1.HeaderText = "Sconto"
        Me.ScontoDataGridViewTextBoxColumn1.Name = "ScontoDataGridViewTextBoxColumn1"
        '
        'NewIDataGridViewTextBoxColumn1
        '
        Me.NewIDataGridViewTextBoxColumn1.DataPropertyName = "NewI"
        Me.NewIDataGridViewTextBoxColumn1.HeaderText = "NewI"
        Me.NewIDataGridViewTextBoxColumn1.Name = "NewIDataGridViewTextBoxColumn1"
        '
        'NONFDataGridViewTextBoxColumn
        '
        Me.NONFDataGridViewTextBoxColumn.DataPropertyName = "NONF"
        Me.NONFDataGridViewTextBoxColumn.HeaderText = "NONF"
        Me.NONFDataGridViewTextBoxColumn.Name = "NONFDataGridViewTextBoxColumn"
        '
        'GancioDataGridViewTextBoxColumn
        '
        Me.GancioDataGridViewTextBoxColumn.DataPropertyName = "Gancio"
        Me.GancioDataGridViewTextBoxColumn.HeaderText = "Gancio"
        Me.GancioDataGridViewTextBoxColumn.Name = "GancioDataGridViewTextBoxColumn"
        '
        'EvidenzaDataGridViewCheckBoxColumn
        '
        Me.EvidenzaDataGridViewCheckBoxColumn.DataPropertyName = "Evidenza"
        Me.EvidenzaDataGridViewCheckBoxColumn.HeaderText = "Evidenza"
        Me.EvidenzaDataGridViewCheckBoxColumn.Name = "EvidenzaDataGridViewCheckBoxColumn"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(697, 487)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(44, 15)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(798, 505)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FattureBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CaldaFenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CaldaFen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.FatturaDettaglioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents CaldaFenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CaldaFen As WindowsApplication1.CaldaFen
    Friend WithEvents FattureBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FattureTableAdapter As WindowsApplication1.CaldaFenTableAdapters.FattureTableAdapter
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdClienteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NominativoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataFatturaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RicevutaFiscaleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumeroXABDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FatturaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MeseConsegnaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataConsegnaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataRitiroDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumeroBollaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MonoprezzoDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ImponibileDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ScontoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotaleScontatoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IVADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImportoIVADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOTALEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IncassatoDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataIncassoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FatturaEmessaDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents NoteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GestioneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ConsegnatoDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ConsParzialeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ConsegnaAlClienteDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DepositoDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents StagioneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataInserimentoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OraInserimentoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NewIDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NONBDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ConsegnaDataDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RistampaDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents FatturaDettaglioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FatturaDettaglioTableAdapter As WindowsApplication1.CaldaFenTableAdapters.FatturaDettaglioTableAdapter
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents IdDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdFatturaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdArticoloDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MonoprezzoDataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ArticoloDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BolliniDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PezziDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CapiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImportoUnitarioDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImponibileDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IVADataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImportoIVADataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOTALEDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ConsegnatoDataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataConsegnaDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NotaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NonRitiratoDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataInserimentoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OraInserimentoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ScontatoDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ScontoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NewIDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NONFDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GancioDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EvidenzaDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button


End Class
