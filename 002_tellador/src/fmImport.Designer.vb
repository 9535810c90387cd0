Partial Class fmImport
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmImport))
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.txImportPath = New System.Windows.Forms.TextBox()
        Me.bnImportData = New System.Windows.Forms.Button()
        Me.dgvTbSuccAdr = New System.Windows.Forms.DataGridView()
        Me.Privat = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.StrasseGeschaeft3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StrassePrivat3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WeitereStrasse2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WeitereStrasse3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HauptTelefonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ISDNDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PartnerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lvZuord = New System.Windows.Forms.ListView()
        Me.DBFeld = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ImportFeld = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lvImport = New System.Windows.Forms.ListView()
        Me.Importfield = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lbImport = New System.Windows.Forms.Label()
        Me.lbZuord = New System.Windows.Forms.Label()
        Me.lbInstruct = New System.Windows.Forms.Label()
        Me.bnCancel = New System.Windows.Forms.Button()
        Me.bnZuordLoesch = New System.Windows.Forms.Button()
        Me.bnStandardZuordnung = New System.Windows.Forms.Button()
        Me.lbImportfile = New System.Windows.Forms.Label()
        Me.rbGroupSource = New System.Windows.Forms.GroupBox()
        Me.rbOutlook = New System.Windows.Forms.RadioButton()
        Me.rbFile = New System.Windows.Forms.RadioButton()
        Me.bnOpen = New System.Windows.Forms.Button()
        Me.bnPreview = New System.Windows.Forms.Button()
        Me.AdrIdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SuchbegriffDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FirmaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnredeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NachnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SuffixDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VornameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WeitereVornamenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TitelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StrasseGeschaeftDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StrasseGeschaeft2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RegionGeschaeftDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PLZGeschaeftDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrtGeschaeftDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LandGeschaeftDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StrassePrivatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StrassePrivat2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RegionPrivatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PLZPrivatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrtPrivatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LandPrivatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WeitereStrasseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WeitereRegionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WeiterePLZDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WeitererOrtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WeiteresLandDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AbteilungDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PositionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VorgesetzterDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TelefonPrivatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TelefonPrivat2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FaxPrivatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TelefonGeschaeftDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TelefonGeschaeft2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TelefonZentraleGeschaeftDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FaxGeschaeftDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TelefonAssistentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WeiteresFaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WeiteresTelefonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MobiltelefonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mobiltelefon2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PagerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AutotelefonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Benutzer1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Benutzer2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Benutzer3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Benutzer4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BerufDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmailAdresseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Email2AdresseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Email3AdresseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InitialenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GeburtstagDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GeschlechtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JahrestagDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HobbyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KinderDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PostfachPLZGeschaeftDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PostfachGeschaeftDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PostfachPLZPrivatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PostfachPrivatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrioritaetDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SpracheDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WebseiteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VertraulichkeitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TbSuccAdrBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.adraxUsrDataSet = New tellador.adraxusrDataSet()
        Me.TbSuccAdrTableAdapter = New tellador.adraxusrDataSetTableAdapters.tbSuccAdrTableAdapter()
        CType(Me.dgvTbSuccAdr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.rbGroupSource.SuspendLayout()
        CType(Me.TbSuccAdrBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.adraxUsrDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = Global.Microsoft.VisualBasic.ChrW(0)
        '
        'txImportPath
        '
        resources.ApplyResources(Me.txImportPath, Global.Microsoft.VisualBasic.ChrW(0))
        Me.txImportPath.Name = Global.Microsoft.VisualBasic.ChrW(0)
        '
        'bnImportData
        '
        resources.ApplyResources(Me.bnImportData, Global.Microsoft.VisualBasic.ChrW(0))
        Me.bnImportData.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.bnImportData.UseVisualStyleBackColor = True
        '
        'dgvTbSuccAdr
        '
        Me.dgvTbSuccAdr.AllowUserToAddRows = False
        Me.dgvTbSuccAdr.AllowUserToDeleteRows = False
        Me.dgvTbSuccAdr.AutoGenerateColumns = False
        Me.dgvTbSuccAdr.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTbSuccAdr.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AdrIdDataGridViewTextBoxColumn, Me.Privat, Me.SuchbegriffDataGridViewTextBoxColumn, Me.FirmaDataGridViewTextBoxColumn, Me.AnredeDataGridViewTextBoxColumn, Me.NachnameDataGridViewTextBoxColumn, Me.SuffixDataGridViewTextBoxColumn, Me.VornameDataGridViewTextBoxColumn, Me.WeitereVornamenDataGridViewTextBoxColumn, Me.TitelDataGridViewTextBoxColumn, Me.StrasseGeschaeftDataGridViewTextBoxColumn, Me.StrasseGeschaeft2DataGridViewTextBoxColumn, Me.StrasseGeschaeft3DataGridViewTextBoxColumn, Me.RegionGeschaeftDataGridViewTextBoxColumn, Me.PLZGeschaeftDataGridViewTextBoxColumn, Me.OrtGeschaeftDataGridViewTextBoxColumn, Me.LandGeschaeftDataGridViewTextBoxColumn, Me.StrassePrivatDataGridViewTextBoxColumn, Me.StrassePrivat2DataGridViewTextBoxColumn, Me.StrassePrivat3DataGridViewTextBoxColumn, Me.RegionPrivatDataGridViewTextBoxColumn, Me.PLZPrivatDataGridViewTextBoxColumn, Me.OrtPrivatDataGridViewTextBoxColumn, Me.LandPrivatDataGridViewTextBoxColumn, Me.WeitereStrasseDataGridViewTextBoxColumn, Me.WeitereStrasse2DataGridViewTextBoxColumn, Me.WeitereStrasse3DataGridViewTextBoxColumn, Me.WeitereRegionDataGridViewTextBoxColumn, Me.WeiterePLZDataGridViewTextBoxColumn, Me.WeitererOrtDataGridViewTextBoxColumn, Me.WeiteresLandDataGridViewTextBoxColumn, Me.AbteilungDataGridViewTextBoxColumn, Me.PositionDataGridViewTextBoxColumn, Me.VorgesetzterDataGridViewTextBoxColumn, Me.TelefonPrivatDataGridViewTextBoxColumn, Me.TelefonPrivat2DataGridViewTextBoxColumn, Me.FaxPrivatDataGridViewTextBoxColumn, Me.TelefonGeschaeftDataGridViewTextBoxColumn, Me.TelefonGeschaeft2DataGridViewTextBoxColumn, Me.TelefonZentraleGeschaeftDataGridViewTextBoxColumn, Me.FaxGeschaeftDataGridViewTextBoxColumn, Me.TelefonAssistentDataGridViewTextBoxColumn, Me.WeiteresFaxDataGridViewTextBoxColumn, Me.WeiteresTelefonDataGridViewTextBoxColumn, Me.MobiltelefonDataGridViewTextBoxColumn, Me.Mobiltelefon2DataGridViewTextBoxColumn, Me.PagerDataGridViewTextBoxColumn, Me.AutotelefonDataGridViewTextBoxColumn, Me.Benutzer1DataGridViewTextBoxColumn, Me.Benutzer2DataGridViewTextBoxColumn, Me.Benutzer3DataGridViewTextBoxColumn, Me.Benutzer4DataGridViewTextBoxColumn, Me.BerufDataGridViewTextBoxColumn, Me.EmailAdresseDataGridViewTextBoxColumn, Me.Email2AdresseDataGridViewTextBoxColumn, Me.Email3AdresseDataGridViewTextBoxColumn, Me.InitialenDataGridViewTextBoxColumn, Me.GeburtstagDataGridViewTextBoxColumn, Me.GeschlechtDataGridViewTextBoxColumn, Me.JahrestagDataGridViewTextBoxColumn, Me.HobbyDataGridViewTextBoxColumn, Me.KinderDataGridViewTextBoxColumn, Me.PostfachPLZGeschaeftDataGridViewTextBoxColumn, Me.PostfachGeschaeftDataGridViewTextBoxColumn, Me.PostfachPLZPrivatDataGridViewTextBoxColumn, Me.PostfachPrivatDataGridViewTextBoxColumn, Me.PrioritaetDataGridViewTextBoxColumn, Me.SpracheDataGridViewTextBoxColumn, Me.WebseiteDataGridViewTextBoxColumn, Me.VertraulichkeitDataGridViewTextBoxColumn, Me.HauptTelefonDataGridViewTextBoxColumn, Me.ISDNDataGridViewTextBoxColumn, Me.PartnerDataGridViewTextBoxColumn})
        Me.dgvTbSuccAdr.DataSource = Me.TbSuccAdrBindingSource
        resources.ApplyResources(Me.dgvTbSuccAdr, Global.Microsoft.VisualBasic.ChrW(0))
        Me.dgvTbSuccAdr.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.dgvTbSuccAdr.ReadOnly = True
        Me.dgvTbSuccAdr.TabStop = False
        '
        'Privat
        '
        Me.Privat.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.Privat, Global.Microsoft.VisualBasic.ChrW(0))
        Me.Privat.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Privat.ReadOnly = True
        '
        'StrasseGeschaeft3DataGridViewTextBoxColumn
        '
        Me.StrasseGeschaeft3DataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.StrasseGeschaeft3DataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.StrasseGeschaeft3DataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.StrasseGeschaeft3DataGridViewTextBoxColumn.ReadOnly = True
        '
        'StrassePrivat3DataGridViewTextBoxColumn
        '
        Me.StrassePrivat3DataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.StrassePrivat3DataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.StrassePrivat3DataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.StrassePrivat3DataGridViewTextBoxColumn.ReadOnly = True
        '
        'WeitereStrasse2DataGridViewTextBoxColumn
        '
        Me.WeitereStrasse2DataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.WeitereStrasse2DataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.WeitereStrasse2DataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.WeitereStrasse2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'WeitereStrasse3DataGridViewTextBoxColumn
        '
        Me.WeitereStrasse3DataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.WeitereStrasse3DataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.WeitereStrasse3DataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.WeitereStrasse3DataGridViewTextBoxColumn.ReadOnly = True
        '
        'HauptTelefonDataGridViewTextBoxColumn
        '
        Me.HauptTelefonDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.HauptTelefonDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.HauptTelefonDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.HauptTelefonDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ISDNDataGridViewTextBoxColumn
        '
        Me.ISDNDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.ISDNDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.ISDNDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ISDNDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PartnerDataGridViewTextBoxColumn
        '
        Me.PartnerDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.PartnerDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.PartnerDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.PartnerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'lvZuord
        '
        Me.lvZuord.AllowDrop = True
        Me.lvZuord.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.DBFeld, Me.ImportFeld})
        resources.ApplyResources(Me.lvZuord, Global.Microsoft.VisualBasic.ChrW(0))
        Me.lvZuord.MultiSelect = False
        Me.lvZuord.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lvZuord.UseCompatibleStateImageBehavior = False
        Me.lvZuord.View = System.Windows.Forms.View.Details
        '
        'DBFeld
        '
        resources.ApplyResources(Me.DBFeld, Global.Microsoft.VisualBasic.ChrW(0))
        '
        'ImportFeld
        '
        resources.ApplyResources(Me.ImportFeld, Global.Microsoft.VisualBasic.ChrW(0))
        '
        'lvImport
        '
        Me.lvImport.AllowDrop = True
        Me.lvImport.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Importfield})
        resources.ApplyResources(Me.lvImport, Global.Microsoft.VisualBasic.ChrW(0))
        Me.lvImport.MultiSelect = False
        Me.lvImport.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lvImport.UseCompatibleStateImageBehavior = False
        Me.lvImport.View = System.Windows.Forms.View.Details
        '
        'Importfield
        '
        resources.ApplyResources(Me.Importfield, Global.Microsoft.VisualBasic.ChrW(0))
        '
        'lbImport
        '
        resources.ApplyResources(Me.lbImport, Global.Microsoft.VisualBasic.ChrW(0))
        Me.lbImport.Name = Global.Microsoft.VisualBasic.ChrW(0)
        '
        'lbZuord
        '
        resources.ApplyResources(Me.lbZuord, Global.Microsoft.VisualBasic.ChrW(0))
        Me.lbZuord.Name = Global.Microsoft.VisualBasic.ChrW(0)
        '
        'lbInstruct
        '
        resources.ApplyResources(Me.lbInstruct, Global.Microsoft.VisualBasic.ChrW(0))
        Me.lbInstruct.Name = Global.Microsoft.VisualBasic.ChrW(0)
        '
        'bnCancel
        '
        resources.ApplyResources(Me.bnCancel, Global.Microsoft.VisualBasic.ChrW(0))
        Me.bnCancel.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.bnCancel.UseVisualStyleBackColor = True
        '
        'bnZuordLoesch
        '
        resources.ApplyResources(Me.bnZuordLoesch, Global.Microsoft.VisualBasic.ChrW(0))
        Me.bnZuordLoesch.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.bnZuordLoesch.UseVisualStyleBackColor = True
        '
        'bnStandardZuordnung
        '
        resources.ApplyResources(Me.bnStandardZuordnung, Global.Microsoft.VisualBasic.ChrW(0))
        Me.bnStandardZuordnung.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.bnStandardZuordnung.UseVisualStyleBackColor = True
        '
        'lbImportfile
        '
        resources.ApplyResources(Me.lbImportfile, Global.Microsoft.VisualBasic.ChrW(0))
        Me.lbImportfile.Name = Global.Microsoft.VisualBasic.ChrW(0)
        '
        'rbGroupSource
        '
        Me.rbGroupSource.Controls.Add(Me.rbOutlook)
        Me.rbGroupSource.Controls.Add(Me.rbFile)
        resources.ApplyResources(Me.rbGroupSource, Global.Microsoft.VisualBasic.ChrW(0))
        Me.rbGroupSource.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.rbGroupSource.TabStop = False
        '
        'rbOutlook
        '
        resources.ApplyResources(Me.rbOutlook, Global.Microsoft.VisualBasic.ChrW(0))
        Me.rbOutlook.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.rbOutlook.UseVisualStyleBackColor = True
        '
        'rbFile
        '
        resources.ApplyResources(Me.rbFile, Global.Microsoft.VisualBasic.ChrW(0))
        Me.rbFile.Checked = True
        Me.rbFile.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.rbFile.TabStop = True
        Me.rbFile.UseVisualStyleBackColor = True
        '
        'bnOpen
        '
        resources.ApplyResources(Me.bnOpen, Global.Microsoft.VisualBasic.ChrW(0))
        Me.bnOpen.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.bnOpen.UseVisualStyleBackColor = True
        '
        'bnPreview
        '
        resources.ApplyResources(Me.bnPreview, Global.Microsoft.VisualBasic.ChrW(0))
        Me.bnPreview.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.bnPreview.UseVisualStyleBackColor = True
        '
        'AdrIdDataGridViewTextBoxColumn
        '
        Me.AdrIdDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.AdrIdDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.AdrIdDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.AdrIdDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SuchbegriffDataGridViewTextBoxColumn
        '
        Me.SuchbegriffDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.SuchbegriffDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.SuchbegriffDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.SuchbegriffDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FirmaDataGridViewTextBoxColumn
        '
        Me.FirmaDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.FirmaDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.FirmaDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.FirmaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AnredeDataGridViewTextBoxColumn
        '
        Me.AnredeDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.AnredeDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.AnredeDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.AnredeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NachnameDataGridViewTextBoxColumn
        '
        Me.NachnameDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.NachnameDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.NachnameDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.NachnameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SuffixDataGridViewTextBoxColumn
        '
        Me.SuffixDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.SuffixDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.SuffixDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.SuffixDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VornameDataGridViewTextBoxColumn
        '
        Me.VornameDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.VornameDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.VornameDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.VornameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WeitereVornamenDataGridViewTextBoxColumn
        '
        Me.WeitereVornamenDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.WeitereVornamenDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.WeitereVornamenDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.WeitereVornamenDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TitelDataGridViewTextBoxColumn
        '
        Me.TitelDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.TitelDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.TitelDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TitelDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StrasseGeschaeftDataGridViewTextBoxColumn
        '
        Me.StrasseGeschaeftDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.StrasseGeschaeftDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.StrasseGeschaeftDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.StrasseGeschaeftDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StrasseGeschaeft2DataGridViewTextBoxColumn
        '
        Me.StrasseGeschaeft2DataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.StrasseGeschaeft2DataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.StrasseGeschaeft2DataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.StrasseGeschaeft2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'RegionGeschaeftDataGridViewTextBoxColumn
        '
        Me.RegionGeschaeftDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.RegionGeschaeftDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.RegionGeschaeftDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.RegionGeschaeftDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PLZGeschaeftDataGridViewTextBoxColumn
        '
        Me.PLZGeschaeftDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.PLZGeschaeftDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.PLZGeschaeftDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.PLZGeschaeftDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OrtGeschaeftDataGridViewTextBoxColumn
        '
        Me.OrtGeschaeftDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.OrtGeschaeftDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.OrtGeschaeftDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.OrtGeschaeftDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LandGeschaeftDataGridViewTextBoxColumn
        '
        Me.LandGeschaeftDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.LandGeschaeftDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.LandGeschaeftDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LandGeschaeftDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StrassePrivatDataGridViewTextBoxColumn
        '
        Me.StrassePrivatDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.StrassePrivatDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.StrassePrivatDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.StrassePrivatDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StrassePrivat2DataGridViewTextBoxColumn
        '
        Me.StrassePrivat2DataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.StrassePrivat2DataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.StrassePrivat2DataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.StrassePrivat2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'RegionPrivatDataGridViewTextBoxColumn
        '
        Me.RegionPrivatDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.RegionPrivatDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.RegionPrivatDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.RegionPrivatDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PLZPrivatDataGridViewTextBoxColumn
        '
        Me.PLZPrivatDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.PLZPrivatDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.PLZPrivatDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.PLZPrivatDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OrtPrivatDataGridViewTextBoxColumn
        '
        Me.OrtPrivatDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.OrtPrivatDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.OrtPrivatDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.OrtPrivatDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LandPrivatDataGridViewTextBoxColumn
        '
        Me.LandPrivatDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.LandPrivatDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.LandPrivatDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LandPrivatDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WeitereStrasseDataGridViewTextBoxColumn
        '
        Me.WeitereStrasseDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.WeitereStrasseDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.WeitereStrasseDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.WeitereStrasseDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WeitereRegionDataGridViewTextBoxColumn
        '
        Me.WeitereRegionDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.WeitereRegionDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.WeitereRegionDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.WeitereRegionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WeiterePLZDataGridViewTextBoxColumn
        '
        Me.WeiterePLZDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.WeiterePLZDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.WeiterePLZDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.WeiterePLZDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WeitererOrtDataGridViewTextBoxColumn
        '
        Me.WeitererOrtDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.WeitererOrtDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.WeitererOrtDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.WeitererOrtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WeiteresLandDataGridViewTextBoxColumn
        '
        Me.WeiteresLandDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.WeiteresLandDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.WeiteresLandDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.WeiteresLandDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AbteilungDataGridViewTextBoxColumn
        '
        Me.AbteilungDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.AbteilungDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.AbteilungDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.AbteilungDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PositionDataGridViewTextBoxColumn
        '
        Me.PositionDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.PositionDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.PositionDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.PositionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VorgesetzterDataGridViewTextBoxColumn
        '
        Me.VorgesetzterDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.VorgesetzterDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.VorgesetzterDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.VorgesetzterDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TelefonPrivatDataGridViewTextBoxColumn
        '
        Me.TelefonPrivatDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.TelefonPrivatDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.TelefonPrivatDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TelefonPrivatDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TelefonPrivat2DataGridViewTextBoxColumn
        '
        Me.TelefonPrivat2DataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.TelefonPrivat2DataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.TelefonPrivat2DataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TelefonPrivat2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'FaxPrivatDataGridViewTextBoxColumn
        '
        Me.FaxPrivatDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.FaxPrivatDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.FaxPrivatDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.FaxPrivatDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TelefonGeschaeftDataGridViewTextBoxColumn
        '
        Me.TelefonGeschaeftDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.TelefonGeschaeftDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.TelefonGeschaeftDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TelefonGeschaeftDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TelefonGeschaeft2DataGridViewTextBoxColumn
        '
        Me.TelefonGeschaeft2DataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.TelefonGeschaeft2DataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.TelefonGeschaeft2DataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TelefonGeschaeft2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'TelefonZentraleGeschaeftDataGridViewTextBoxColumn
        '
        Me.TelefonZentraleGeschaeftDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.TelefonZentraleGeschaeftDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.TelefonZentraleGeschaeftDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TelefonZentraleGeschaeftDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FaxGeschaeftDataGridViewTextBoxColumn
        '
        Me.FaxGeschaeftDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.FaxGeschaeftDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.FaxGeschaeftDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.FaxGeschaeftDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TelefonAssistentDataGridViewTextBoxColumn
        '
        Me.TelefonAssistentDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.TelefonAssistentDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.TelefonAssistentDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TelefonAssistentDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WeiteresFaxDataGridViewTextBoxColumn
        '
        Me.WeiteresFaxDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.WeiteresFaxDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.WeiteresFaxDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.WeiteresFaxDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WeiteresTelefonDataGridViewTextBoxColumn
        '
        Me.WeiteresTelefonDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.WeiteresTelefonDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.WeiteresTelefonDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.WeiteresTelefonDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MobiltelefonDataGridViewTextBoxColumn
        '
        Me.MobiltelefonDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.MobiltelefonDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.MobiltelefonDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MobiltelefonDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Mobiltelefon2DataGridViewTextBoxColumn
        '
        Me.Mobiltelefon2DataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.Mobiltelefon2DataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.Mobiltelefon2DataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Mobiltelefon2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'PagerDataGridViewTextBoxColumn
        '
        Me.PagerDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.PagerDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.PagerDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.PagerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AutotelefonDataGridViewTextBoxColumn
        '
        Me.AutotelefonDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.AutotelefonDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.AutotelefonDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.AutotelefonDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Benutzer1DataGridViewTextBoxColumn
        '
        Me.Benutzer1DataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.Benutzer1DataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.Benutzer1DataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Benutzer1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Benutzer2DataGridViewTextBoxColumn
        '
        Me.Benutzer2DataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.Benutzer2DataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.Benutzer2DataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Benutzer2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Benutzer3DataGridViewTextBoxColumn
        '
        Me.Benutzer3DataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.Benutzer3DataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.Benutzer3DataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Benutzer3DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Benutzer4DataGridViewTextBoxColumn
        '
        Me.Benutzer4DataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.Benutzer4DataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.Benutzer4DataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Benutzer4DataGridViewTextBoxColumn.ReadOnly = True
        '
        'BerufDataGridViewTextBoxColumn
        '
        Me.BerufDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.BerufDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.BerufDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.BerufDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EmailAdresseDataGridViewTextBoxColumn
        '
        Me.EmailAdresseDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.EmailAdresseDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.EmailAdresseDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.EmailAdresseDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Email2AdresseDataGridViewTextBoxColumn
        '
        Me.Email2AdresseDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.Email2AdresseDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.Email2AdresseDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Email2AdresseDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Email3AdresseDataGridViewTextBoxColumn
        '
        Me.Email3AdresseDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.Email3AdresseDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.Email3AdresseDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Email3AdresseDataGridViewTextBoxColumn.ReadOnly = True
        '
        'InitialenDataGridViewTextBoxColumn
        '
        Me.InitialenDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.InitialenDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.InitialenDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.InitialenDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GeburtstagDataGridViewTextBoxColumn
        '
        Me.GeburtstagDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.GeburtstagDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.GeburtstagDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.GeburtstagDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GeschlechtDataGridViewTextBoxColumn
        '
        Me.GeschlechtDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.GeschlechtDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.GeschlechtDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.GeschlechtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'JahrestagDataGridViewTextBoxColumn
        '
        Me.JahrestagDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.JahrestagDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.JahrestagDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.JahrestagDataGridViewTextBoxColumn.ReadOnly = True
        '
        'HobbyDataGridViewTextBoxColumn
        '
        Me.HobbyDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.HobbyDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.HobbyDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.HobbyDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KinderDataGridViewTextBoxColumn
        '
        Me.KinderDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.KinderDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.KinderDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.KinderDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PostfachPLZGeschaeftDataGridViewTextBoxColumn
        '
        Me.PostfachPLZGeschaeftDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.PostfachPLZGeschaeftDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.PostfachPLZGeschaeftDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.PostfachPLZGeschaeftDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PostfachGeschaeftDataGridViewTextBoxColumn
        '
        Me.PostfachGeschaeftDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.PostfachGeschaeftDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.PostfachGeschaeftDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.PostfachGeschaeftDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PostfachPLZPrivatDataGridViewTextBoxColumn
        '
        Me.PostfachPLZPrivatDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.PostfachPLZPrivatDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.PostfachPLZPrivatDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.PostfachPLZPrivatDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PostfachPrivatDataGridViewTextBoxColumn
        '
        Me.PostfachPrivatDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.PostfachPrivatDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.PostfachPrivatDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.PostfachPrivatDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PrioritaetDataGridViewTextBoxColumn
        '
        Me.PrioritaetDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.PrioritaetDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.PrioritaetDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.PrioritaetDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SpracheDataGridViewTextBoxColumn
        '
        Me.SpracheDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.SpracheDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.SpracheDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.SpracheDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WebseiteDataGridViewTextBoxColumn
        '
        Me.WebseiteDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.WebseiteDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.WebseiteDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.WebseiteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VertraulichkeitDataGridViewTextBoxColumn
        '
        Me.VertraulichkeitDataGridViewTextBoxColumn.DataPropertyName = Global.Microsoft.VisualBasic.ChrW(0)
        resources.ApplyResources(Me.VertraulichkeitDataGridViewTextBoxColumn, Global.Microsoft.VisualBasic.ChrW(0))
        Me.VertraulichkeitDataGridViewTextBoxColumn.Name = Global.Microsoft.VisualBasic.ChrW(0)
        Me.VertraulichkeitDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TbSuccAdrBindingSource
        '
        Me.TbSuccAdrBindingSource.DataMember = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TbSuccAdrBindingSource.DataSource = Me.adraxUsrDataSet
        '
        'adraxUsrDataSet
        '
        Me.adraxUsrDataSet.DataSetName = Global.Microsoft.VisualBasic.ChrW(0)
        Me.adraxUsrDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TbSuccAdrTableAdapter
        '
        Me.TbSuccAdrTableAdapter.ClearBeforeFill = True
        '
        'fmImport
        '
        resources.ApplyResources(Me, Global.Microsoft.VisualBasic.ChrW(0))
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.bnPreview)
        Me.Controls.Add(Me.bnOpen)
        Me.Controls.Add(Me.rbGroupSource)
        Me.Controls.Add(Me.lbImportfile)
        Me.Controls.Add(Me.lbInstruct)
        Me.Controls.Add(Me.lbZuord)
        Me.Controls.Add(Me.lbImport)
        Me.Controls.Add(Me.lvImport)
        Me.Controls.Add(Me.lvZuord)
        Me.Controls.Add(Me.dgvTbSuccAdr)
        Me.Controls.Add(Me.bnStandardZuordnung)
        Me.Controls.Add(Me.bnZuordLoesch)
        Me.Controls.Add(Me.bnCancel)
        Me.Controls.Add(Me.bnImportData)
        Me.Controls.Add(Me.txImportPath)
        Me.Name = Global.Microsoft.VisualBasic.ChrW(0)
        CType(Me.dgvTbSuccAdr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.rbGroupSource.ResumeLayout(False)
        Me.rbGroupSource.PerformLayout()
        CType(Me.TbSuccAdrBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.adraxUsrDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
