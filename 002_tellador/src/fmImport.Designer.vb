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
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'txImportPath
        '
        resources.ApplyResources(Me.txImportPath, "txImportPath")
        Me.txImportPath.Name = "txImportPath"
        '
        'bnImportData
        '
        resources.ApplyResources(Me.bnImportData, "bnImportData")
        Me.bnImportData.Name = "bnImportData"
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
        resources.ApplyResources(Me.dgvTbSuccAdr, "dgvTbSuccAdr")
        Me.dgvTbSuccAdr.Name = "dgvTbSuccAdr"
        Me.dgvTbSuccAdr.ReadOnly = True
        Me.dgvTbSuccAdr.TabStop = False
        '
        'Privat
        '
        Me.Privat.DataPropertyName = "Privat"
        resources.ApplyResources(Me.Privat, "Privat")
        Me.Privat.Name = "Privat"
        Me.Privat.ReadOnly = True
        '
        'StrasseGeschaeft3DataGridViewTextBoxColumn
        '
        Me.StrasseGeschaeft3DataGridViewTextBoxColumn.DataPropertyName = "StrasseGeschaeft3"
        resources.ApplyResources(Me.StrasseGeschaeft3DataGridViewTextBoxColumn, "StrasseGeschaeft3DataGridViewTextBoxColumn")
        Me.StrasseGeschaeft3DataGridViewTextBoxColumn.Name = "StrasseGeschaeft3DataGridViewTextBoxColumn"
        Me.StrasseGeschaeft3DataGridViewTextBoxColumn.ReadOnly = True
        '
        'StrassePrivat3DataGridViewTextBoxColumn
        '
        Me.StrassePrivat3DataGridViewTextBoxColumn.DataPropertyName = "StrassePrivat3"
        resources.ApplyResources(Me.StrassePrivat3DataGridViewTextBoxColumn, "StrassePrivat3DataGridViewTextBoxColumn")
        Me.StrassePrivat3DataGridViewTextBoxColumn.Name = "StrassePrivat3DataGridViewTextBoxColumn"
        Me.StrassePrivat3DataGridViewTextBoxColumn.ReadOnly = True
        '
        'WeitereStrasse2DataGridViewTextBoxColumn
        '
        Me.WeitereStrasse2DataGridViewTextBoxColumn.DataPropertyName = "WeitereStrasse2"
        resources.ApplyResources(Me.WeitereStrasse2DataGridViewTextBoxColumn, "WeitereStrasse2DataGridViewTextBoxColumn")
        Me.WeitereStrasse2DataGridViewTextBoxColumn.Name = "WeitereStrasse2DataGridViewTextBoxColumn"
        Me.WeitereStrasse2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'WeitereStrasse3DataGridViewTextBoxColumn
        '
        Me.WeitereStrasse3DataGridViewTextBoxColumn.DataPropertyName = "WeitereStrasse3"
        resources.ApplyResources(Me.WeitereStrasse3DataGridViewTextBoxColumn, "WeitereStrasse3DataGridViewTextBoxColumn")
        Me.WeitereStrasse3DataGridViewTextBoxColumn.Name = "WeitereStrasse3DataGridViewTextBoxColumn"
        Me.WeitereStrasse3DataGridViewTextBoxColumn.ReadOnly = True
        '
        'HauptTelefonDataGridViewTextBoxColumn
        '
        Me.HauptTelefonDataGridViewTextBoxColumn.DataPropertyName = "HauptTelefon"
        resources.ApplyResources(Me.HauptTelefonDataGridViewTextBoxColumn, "HauptTelefonDataGridViewTextBoxColumn")
        Me.HauptTelefonDataGridViewTextBoxColumn.Name = "HauptTelefonDataGridViewTextBoxColumn"
        Me.HauptTelefonDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ISDNDataGridViewTextBoxColumn
        '
        Me.ISDNDataGridViewTextBoxColumn.DataPropertyName = "ISDN"
        resources.ApplyResources(Me.ISDNDataGridViewTextBoxColumn, "ISDNDataGridViewTextBoxColumn")
        Me.ISDNDataGridViewTextBoxColumn.Name = "ISDNDataGridViewTextBoxColumn"
        Me.ISDNDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PartnerDataGridViewTextBoxColumn
        '
        Me.PartnerDataGridViewTextBoxColumn.DataPropertyName = "Partner"
        resources.ApplyResources(Me.PartnerDataGridViewTextBoxColumn, "PartnerDataGridViewTextBoxColumn")
        Me.PartnerDataGridViewTextBoxColumn.Name = "PartnerDataGridViewTextBoxColumn"
        Me.PartnerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'lvZuord
        '
        Me.lvZuord.AllowDrop = True
        Me.lvZuord.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.DBFeld, Me.ImportFeld})
        resources.ApplyResources(Me.lvZuord, "lvZuord")
        Me.lvZuord.MultiSelect = False
        Me.lvZuord.Name = "lvZuord"
        Me.lvZuord.UseCompatibleStateImageBehavior = False
        Me.lvZuord.View = System.Windows.Forms.View.Details
        '
        'DBFeld
        '
        resources.ApplyResources(Me.DBFeld, "DBFeld")
        '
        'ImportFeld
        '
        resources.ApplyResources(Me.ImportFeld, "ImportFeld")
        '
        'lvImport
        '
        Me.lvImport.AllowDrop = True
        Me.lvImport.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Importfield})
        resources.ApplyResources(Me.lvImport, "lvImport")
        Me.lvImport.MultiSelect = False
        Me.lvImport.Name = "lvImport"
        Me.lvImport.UseCompatibleStateImageBehavior = False
        Me.lvImport.View = System.Windows.Forms.View.Details
        '
        'Importfield
        '
        resources.ApplyResources(Me.Importfield, "Importfield")
        '
        'lbImport
        '
        resources.ApplyResources(Me.lbImport, "lbImport")
        Me.lbImport.Name = "lbImport"
        '
        'lbZuord
        '
        resources.ApplyResources(Me.lbZuord, "lbZuord")
        Me.lbZuord.Name = "lbZuord"
        '
        'lbInstruct
        '
        resources.ApplyResources(Me.lbInstruct, "lbInstruct")
        Me.lbInstruct.Name = "lbInstruct"
        '
        'bnCancel
        '
        resources.ApplyResources(Me.bnCancel, "bnCancel")
        Me.bnCancel.Name = "bnCancel"
        Me.bnCancel.UseVisualStyleBackColor = True
        '
        'bnZuordLoesch
        '
        resources.ApplyResources(Me.bnZuordLoesch, "bnZuordLoesch")
        Me.bnZuordLoesch.Name = "bnZuordLoesch"
        Me.bnZuordLoesch.UseVisualStyleBackColor = True
        '
        'bnStandardZuordnung
        '
        resources.ApplyResources(Me.bnStandardZuordnung, "bnStandardZuordnung")
        Me.bnStandardZuordnung.Name = "bnStandardZuordnung"
        Me.bnStandardZuordnung.UseVisualStyleBackColor = True
        '
        'lbImportfile
        '
        resources.ApplyResources(Me.lbImportfile, "lbImportfile")
        Me.lbImportfile.Name = "lbImportfile"
        '
        'rbGroupSource
        '
        Me.rbGroupSource.Controls.Add(Me.rbOutlook)
        Me.rbGroupSource.Controls.Add(Me.rbFile)
        resources.ApplyResources(Me.rbGroupSource, "rbGroupSource")
        Me.rbGroupSource.Name = "rbGroupSource"
        Me.rbGroupSource.TabStop = False
        '
        'rbOutlook
        '
        resources.ApplyResources(Me.rbOutlook, "rbOutlook")
        Me.rbOutlook.Name = "rbOutlook"
        Me.rbOutlook.UseVisualStyleBackColor = True
        '
        'rbFile
        '
        resources.ApplyResources(Me.rbFile, "rbFile")
        Me.rbFile.Checked = True
        Me.rbFile.Name = "rbFile"
        Me.rbFile.TabStop = True
        Me.rbFile.UseVisualStyleBackColor = True
        '
        'bnOpen
        '
        resources.ApplyResources(Me.bnOpen, "bnOpen")
        Me.bnOpen.Name = "bnOpen"
        Me.bnOpen.UseVisualStyleBackColor = True
        '
        'bnPreview
        '
        resources.ApplyResources(Me.bnPreview, "bnPreview")
        Me.bnPreview.Name = "bnPreview"
        Me.bnPreview.UseVisualStyleBackColor = True
        '
        'AdrIdDataGridViewTextBoxColumn
        '
        Me.AdrIdDataGridViewTextBoxColumn.DataPropertyName = "AdrId"
        resources.ApplyResources(Me.AdrIdDataGridViewTextBoxColumn, "AdrIdDataGridViewTextBoxColumn")
        Me.AdrIdDataGridViewTextBoxColumn.Name = "AdrIdDataGridViewTextBoxColumn"
        Me.AdrIdDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SuchbegriffDataGridViewTextBoxColumn
        '
        Me.SuchbegriffDataGridViewTextBoxColumn.DataPropertyName = "Suchbegriff"
        resources.ApplyResources(Me.SuchbegriffDataGridViewTextBoxColumn, "SuchbegriffDataGridViewTextBoxColumn")
        Me.SuchbegriffDataGridViewTextBoxColumn.Name = "SuchbegriffDataGridViewTextBoxColumn"
        Me.SuchbegriffDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FirmaDataGridViewTextBoxColumn
        '
        Me.FirmaDataGridViewTextBoxColumn.DataPropertyName = "Firma"
        resources.ApplyResources(Me.FirmaDataGridViewTextBoxColumn, "FirmaDataGridViewTextBoxColumn")
        Me.FirmaDataGridViewTextBoxColumn.Name = "FirmaDataGridViewTextBoxColumn"
        Me.FirmaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AnredeDataGridViewTextBoxColumn
        '
        Me.AnredeDataGridViewTextBoxColumn.DataPropertyName = "Anrede"
        resources.ApplyResources(Me.AnredeDataGridViewTextBoxColumn, "AnredeDataGridViewTextBoxColumn")
        Me.AnredeDataGridViewTextBoxColumn.Name = "AnredeDataGridViewTextBoxColumn"
        Me.AnredeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NachnameDataGridViewTextBoxColumn
        '
        Me.NachnameDataGridViewTextBoxColumn.DataPropertyName = "Nachname"
        resources.ApplyResources(Me.NachnameDataGridViewTextBoxColumn, "NachnameDataGridViewTextBoxColumn")
        Me.NachnameDataGridViewTextBoxColumn.Name = "NachnameDataGridViewTextBoxColumn"
        Me.NachnameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SuffixDataGridViewTextBoxColumn
        '
        Me.SuffixDataGridViewTextBoxColumn.DataPropertyName = "Suffix"
        resources.ApplyResources(Me.SuffixDataGridViewTextBoxColumn, "SuffixDataGridViewTextBoxColumn")
        Me.SuffixDataGridViewTextBoxColumn.Name = "SuffixDataGridViewTextBoxColumn"
        Me.SuffixDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VornameDataGridViewTextBoxColumn
        '
        Me.VornameDataGridViewTextBoxColumn.DataPropertyName = "Vorname"
        resources.ApplyResources(Me.VornameDataGridViewTextBoxColumn, "VornameDataGridViewTextBoxColumn")
        Me.VornameDataGridViewTextBoxColumn.Name = "VornameDataGridViewTextBoxColumn"
        Me.VornameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WeitereVornamenDataGridViewTextBoxColumn
        '
        Me.WeitereVornamenDataGridViewTextBoxColumn.DataPropertyName = "WeitereVornamen"
        resources.ApplyResources(Me.WeitereVornamenDataGridViewTextBoxColumn, "WeitereVornamenDataGridViewTextBoxColumn")
        Me.WeitereVornamenDataGridViewTextBoxColumn.Name = "WeitereVornamenDataGridViewTextBoxColumn"
        Me.WeitereVornamenDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TitelDataGridViewTextBoxColumn
        '
        Me.TitelDataGridViewTextBoxColumn.DataPropertyName = "Titel"
        resources.ApplyResources(Me.TitelDataGridViewTextBoxColumn, "TitelDataGridViewTextBoxColumn")
        Me.TitelDataGridViewTextBoxColumn.Name = "TitelDataGridViewTextBoxColumn"
        Me.TitelDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StrasseGeschaeftDataGridViewTextBoxColumn
        '
        Me.StrasseGeschaeftDataGridViewTextBoxColumn.DataPropertyName = "StrasseGeschaeft"
        resources.ApplyResources(Me.StrasseGeschaeftDataGridViewTextBoxColumn, "StrasseGeschaeftDataGridViewTextBoxColumn")
        Me.StrasseGeschaeftDataGridViewTextBoxColumn.Name = "StrasseGeschaeftDataGridViewTextBoxColumn"
        Me.StrasseGeschaeftDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StrasseGeschaeft2DataGridViewTextBoxColumn
        '
        Me.StrasseGeschaeft2DataGridViewTextBoxColumn.DataPropertyName = "StrasseGeschaeft2"
        resources.ApplyResources(Me.StrasseGeschaeft2DataGridViewTextBoxColumn, "StrasseGeschaeft2DataGridViewTextBoxColumn")
        Me.StrasseGeschaeft2DataGridViewTextBoxColumn.Name = "StrasseGeschaeft2DataGridViewTextBoxColumn"
        Me.StrasseGeschaeft2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'RegionGeschaeftDataGridViewTextBoxColumn
        '
        Me.RegionGeschaeftDataGridViewTextBoxColumn.DataPropertyName = "RegionGeschaeft"
        resources.ApplyResources(Me.RegionGeschaeftDataGridViewTextBoxColumn, "RegionGeschaeftDataGridViewTextBoxColumn")
        Me.RegionGeschaeftDataGridViewTextBoxColumn.Name = "RegionGeschaeftDataGridViewTextBoxColumn"
        Me.RegionGeschaeftDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PLZGeschaeftDataGridViewTextBoxColumn
        '
        Me.PLZGeschaeftDataGridViewTextBoxColumn.DataPropertyName = "PLZGeschaeft"
        resources.ApplyResources(Me.PLZGeschaeftDataGridViewTextBoxColumn, "PLZGeschaeftDataGridViewTextBoxColumn")
        Me.PLZGeschaeftDataGridViewTextBoxColumn.Name = "PLZGeschaeftDataGridViewTextBoxColumn"
        Me.PLZGeschaeftDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OrtGeschaeftDataGridViewTextBoxColumn
        '
        Me.OrtGeschaeftDataGridViewTextBoxColumn.DataPropertyName = "OrtGeschaeft"
        resources.ApplyResources(Me.OrtGeschaeftDataGridViewTextBoxColumn, "OrtGeschaeftDataGridViewTextBoxColumn")
        Me.OrtGeschaeftDataGridViewTextBoxColumn.Name = "OrtGeschaeftDataGridViewTextBoxColumn"
        Me.OrtGeschaeftDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LandGeschaeftDataGridViewTextBoxColumn
        '
        Me.LandGeschaeftDataGridViewTextBoxColumn.DataPropertyName = "LandGeschaeft"
        resources.ApplyResources(Me.LandGeschaeftDataGridViewTextBoxColumn, "LandGeschaeftDataGridViewTextBoxColumn")
        Me.LandGeschaeftDataGridViewTextBoxColumn.Name = "LandGeschaeftDataGridViewTextBoxColumn"
        Me.LandGeschaeftDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StrassePrivatDataGridViewTextBoxColumn
        '
        Me.StrassePrivatDataGridViewTextBoxColumn.DataPropertyName = "StrassePrivat"
        resources.ApplyResources(Me.StrassePrivatDataGridViewTextBoxColumn, "StrassePrivatDataGridViewTextBoxColumn")
        Me.StrassePrivatDataGridViewTextBoxColumn.Name = "StrassePrivatDataGridViewTextBoxColumn"
        Me.StrassePrivatDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StrassePrivat2DataGridViewTextBoxColumn
        '
        Me.StrassePrivat2DataGridViewTextBoxColumn.DataPropertyName = "StrassePrivat2"
        resources.ApplyResources(Me.StrassePrivat2DataGridViewTextBoxColumn, "StrassePrivat2DataGridViewTextBoxColumn")
        Me.StrassePrivat2DataGridViewTextBoxColumn.Name = "StrassePrivat2DataGridViewTextBoxColumn"
        Me.StrassePrivat2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'RegionPrivatDataGridViewTextBoxColumn
        '
        Me.RegionPrivatDataGridViewTextBoxColumn.DataPropertyName = "RegionPrivat"
        resources.ApplyResources(Me.RegionPrivatDataGridViewTextBoxColumn, "RegionPrivatDataGridViewTextBoxColumn")
        Me.RegionPrivatDataGridViewTextBoxColumn.Name = "RegionPrivatDataGridViewTextBoxColumn"
        Me.RegionPrivatDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PLZPrivatDataGridViewTextBoxColumn
        '
        Me.PLZPrivatDataGridViewTextBoxColumn.DataPropertyName = "PLZPrivat"
        resources.ApplyResources(Me.PLZPrivatDataGridViewTextBoxColumn, "PLZPrivatDataGridViewTextBoxColumn")
        Me.PLZPrivatDataGridViewTextBoxColumn.Name = "PLZPrivatDataGridViewTextBoxColumn"
        Me.PLZPrivatDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OrtPrivatDataGridViewTextBoxColumn
        '
        Me.OrtPrivatDataGridViewTextBoxColumn.DataPropertyName = "OrtPrivat"
        resources.ApplyResources(Me.OrtPrivatDataGridViewTextBoxColumn, "OrtPrivatDataGridViewTextBoxColumn")
        Me.OrtPrivatDataGridViewTextBoxColumn.Name = "OrtPrivatDataGridViewTextBoxColumn"
        Me.OrtPrivatDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LandPrivatDataGridViewTextBoxColumn
        '
        Me.LandPrivatDataGridViewTextBoxColumn.DataPropertyName = "LandPrivat"
        resources.ApplyResources(Me.LandPrivatDataGridViewTextBoxColumn, "LandPrivatDataGridViewTextBoxColumn")
        Me.LandPrivatDataGridViewTextBoxColumn.Name = "LandPrivatDataGridViewTextBoxColumn"
        Me.LandPrivatDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WeitereStrasseDataGridViewTextBoxColumn
        '
        Me.WeitereStrasseDataGridViewTextBoxColumn.DataPropertyName = "WeitereStrasse"
        resources.ApplyResources(Me.WeitereStrasseDataGridViewTextBoxColumn, "WeitereStrasseDataGridViewTextBoxColumn")
        Me.WeitereStrasseDataGridViewTextBoxColumn.Name = "WeitereStrasseDataGridViewTextBoxColumn"
        Me.WeitereStrasseDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WeitereRegionDataGridViewTextBoxColumn
        '
        Me.WeitereRegionDataGridViewTextBoxColumn.DataPropertyName = "WeitereRegion"
        resources.ApplyResources(Me.WeitereRegionDataGridViewTextBoxColumn, "WeitereRegionDataGridViewTextBoxColumn")
        Me.WeitereRegionDataGridViewTextBoxColumn.Name = "WeitereRegionDataGridViewTextBoxColumn"
        Me.WeitereRegionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WeiterePLZDataGridViewTextBoxColumn
        '
        Me.WeiterePLZDataGridViewTextBoxColumn.DataPropertyName = "WeiterePLZ"
        resources.ApplyResources(Me.WeiterePLZDataGridViewTextBoxColumn, "WeiterePLZDataGridViewTextBoxColumn")
        Me.WeiterePLZDataGridViewTextBoxColumn.Name = "WeiterePLZDataGridViewTextBoxColumn"
        Me.WeiterePLZDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WeitererOrtDataGridViewTextBoxColumn
        '
        Me.WeitererOrtDataGridViewTextBoxColumn.DataPropertyName = "WeitererOrt"
        resources.ApplyResources(Me.WeitererOrtDataGridViewTextBoxColumn, "WeitererOrtDataGridViewTextBoxColumn")
        Me.WeitererOrtDataGridViewTextBoxColumn.Name = "WeitererOrtDataGridViewTextBoxColumn"
        Me.WeitererOrtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WeiteresLandDataGridViewTextBoxColumn
        '
        Me.WeiteresLandDataGridViewTextBoxColumn.DataPropertyName = "WeiteresLand"
        resources.ApplyResources(Me.WeiteresLandDataGridViewTextBoxColumn, "WeiteresLandDataGridViewTextBoxColumn")
        Me.WeiteresLandDataGridViewTextBoxColumn.Name = "WeiteresLandDataGridViewTextBoxColumn"
        Me.WeiteresLandDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AbteilungDataGridViewTextBoxColumn
        '
        Me.AbteilungDataGridViewTextBoxColumn.DataPropertyName = "Abteilung"
        resources.ApplyResources(Me.AbteilungDataGridViewTextBoxColumn, "AbteilungDataGridViewTextBoxColumn")
        Me.AbteilungDataGridViewTextBoxColumn.Name = "AbteilungDataGridViewTextBoxColumn"
        Me.AbteilungDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PositionDataGridViewTextBoxColumn
        '
        Me.PositionDataGridViewTextBoxColumn.DataPropertyName = "Position"
        resources.ApplyResources(Me.PositionDataGridViewTextBoxColumn, "PositionDataGridViewTextBoxColumn")
        Me.PositionDataGridViewTextBoxColumn.Name = "PositionDataGridViewTextBoxColumn"
        Me.PositionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VorgesetzterDataGridViewTextBoxColumn
        '
        Me.VorgesetzterDataGridViewTextBoxColumn.DataPropertyName = "Vorgesetzter"
        resources.ApplyResources(Me.VorgesetzterDataGridViewTextBoxColumn, "VorgesetzterDataGridViewTextBoxColumn")
        Me.VorgesetzterDataGridViewTextBoxColumn.Name = "VorgesetzterDataGridViewTextBoxColumn"
        Me.VorgesetzterDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TelefonPrivatDataGridViewTextBoxColumn
        '
        Me.TelefonPrivatDataGridViewTextBoxColumn.DataPropertyName = "TelefonPrivat"
        resources.ApplyResources(Me.TelefonPrivatDataGridViewTextBoxColumn, "TelefonPrivatDataGridViewTextBoxColumn")
        Me.TelefonPrivatDataGridViewTextBoxColumn.Name = "TelefonPrivatDataGridViewTextBoxColumn"
        Me.TelefonPrivatDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TelefonPrivat2DataGridViewTextBoxColumn
        '
        Me.TelefonPrivat2DataGridViewTextBoxColumn.DataPropertyName = "TelefonPrivat2"
        resources.ApplyResources(Me.TelefonPrivat2DataGridViewTextBoxColumn, "TelefonPrivat2DataGridViewTextBoxColumn")
        Me.TelefonPrivat2DataGridViewTextBoxColumn.Name = "TelefonPrivat2DataGridViewTextBoxColumn"
        Me.TelefonPrivat2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'FaxPrivatDataGridViewTextBoxColumn
        '
        Me.FaxPrivatDataGridViewTextBoxColumn.DataPropertyName = "FaxPrivat"
        resources.ApplyResources(Me.FaxPrivatDataGridViewTextBoxColumn, "FaxPrivatDataGridViewTextBoxColumn")
        Me.FaxPrivatDataGridViewTextBoxColumn.Name = "FaxPrivatDataGridViewTextBoxColumn"
        Me.FaxPrivatDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TelefonGeschaeftDataGridViewTextBoxColumn
        '
        Me.TelefonGeschaeftDataGridViewTextBoxColumn.DataPropertyName = "TelefonGeschaeft"
        resources.ApplyResources(Me.TelefonGeschaeftDataGridViewTextBoxColumn, "TelefonGeschaeftDataGridViewTextBoxColumn")
        Me.TelefonGeschaeftDataGridViewTextBoxColumn.Name = "TelefonGeschaeftDataGridViewTextBoxColumn"
        Me.TelefonGeschaeftDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TelefonGeschaeft2DataGridViewTextBoxColumn
        '
        Me.TelefonGeschaeft2DataGridViewTextBoxColumn.DataPropertyName = "TelefonGeschaeft2"
        resources.ApplyResources(Me.TelefonGeschaeft2DataGridViewTextBoxColumn, "TelefonGeschaeft2DataGridViewTextBoxColumn")
        Me.TelefonGeschaeft2DataGridViewTextBoxColumn.Name = "TelefonGeschaeft2DataGridViewTextBoxColumn"
        Me.TelefonGeschaeft2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'TelefonZentraleGeschaeftDataGridViewTextBoxColumn
        '
        Me.TelefonZentraleGeschaeftDataGridViewTextBoxColumn.DataPropertyName = "TelefonZentraleGeschaeft"
        resources.ApplyResources(Me.TelefonZentraleGeschaeftDataGridViewTextBoxColumn, "TelefonZentraleGeschaeftDataGridViewTextBoxColumn")
        Me.TelefonZentraleGeschaeftDataGridViewTextBoxColumn.Name = "TelefonZentraleGeschaeftDataGridViewTextBoxColumn"
        Me.TelefonZentraleGeschaeftDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FaxGeschaeftDataGridViewTextBoxColumn
        '
        Me.FaxGeschaeftDataGridViewTextBoxColumn.DataPropertyName = "FaxGeschaeft"
        resources.ApplyResources(Me.FaxGeschaeftDataGridViewTextBoxColumn, "FaxGeschaeftDataGridViewTextBoxColumn")
        Me.FaxGeschaeftDataGridViewTextBoxColumn.Name = "FaxGeschaeftDataGridViewTextBoxColumn"
        Me.FaxGeschaeftDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TelefonAssistentDataGridViewTextBoxColumn
        '
        Me.TelefonAssistentDataGridViewTextBoxColumn.DataPropertyName = "TelefonAssistent"
        resources.ApplyResources(Me.TelefonAssistentDataGridViewTextBoxColumn, "TelefonAssistentDataGridViewTextBoxColumn")
        Me.TelefonAssistentDataGridViewTextBoxColumn.Name = "TelefonAssistentDataGridViewTextBoxColumn"
        Me.TelefonAssistentDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WeiteresFaxDataGridViewTextBoxColumn
        '
        Me.WeiteresFaxDataGridViewTextBoxColumn.DataPropertyName = "WeiteresFax"
        resources.ApplyResources(Me.WeiteresFaxDataGridViewTextBoxColumn, "WeiteresFaxDataGridViewTextBoxColumn")
        Me.WeiteresFaxDataGridViewTextBoxColumn.Name = "WeiteresFaxDataGridViewTextBoxColumn"
        Me.WeiteresFaxDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WeiteresTelefonDataGridViewTextBoxColumn
        '
        Me.WeiteresTelefonDataGridViewTextBoxColumn.DataPropertyName = "WeiteresTelefon"
        resources.ApplyResources(Me.WeiteresTelefonDataGridViewTextBoxColumn, "WeiteresTelefonDataGridViewTextBoxColumn")
        Me.WeiteresTelefonDataGridViewTextBoxColumn.Name = "WeiteresTelefonDataGridViewTextBoxColumn"
        Me.WeiteresTelefonDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MobiltelefonDataGridViewTextBoxColumn
        '
        Me.MobiltelefonDataGridViewTextBoxColumn.DataPropertyName = "Mobiltelefon"
        resources.ApplyResources(Me.MobiltelefonDataGridViewTextBoxColumn, "MobiltelefonDataGridViewTextBoxColumn")
        Me.MobiltelefonDataGridViewTextBoxColumn.Name = "MobiltelefonDataGridViewTextBoxColumn"
        Me.MobiltelefonDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Mobiltelefon2DataGridViewTextBoxColumn
        '
        Me.Mobiltelefon2DataGridViewTextBoxColumn.DataPropertyName = "Mobiltelefon2"
        resources.ApplyResources(Me.Mobiltelefon2DataGridViewTextBoxColumn, "Mobiltelefon2DataGridViewTextBoxColumn")
        Me.Mobiltelefon2DataGridViewTextBoxColumn.Name = "Mobiltelefon2DataGridViewTextBoxColumn"
        Me.Mobiltelefon2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'PagerDataGridViewTextBoxColumn
        '
        Me.PagerDataGridViewTextBoxColumn.DataPropertyName = "Pager"
        resources.ApplyResources(Me.PagerDataGridViewTextBoxColumn, "PagerDataGridViewTextBoxColumn")
        Me.PagerDataGridViewTextBoxColumn.Name = "PagerDataGridViewTextBoxColumn"
        Me.PagerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AutotelefonDataGridViewTextBoxColumn
        '
        Me.AutotelefonDataGridViewTextBoxColumn.DataPropertyName = "Autotelefon"
        resources.ApplyResources(Me.AutotelefonDataGridViewTextBoxColumn, "AutotelefonDataGridViewTextBoxColumn")
        Me.AutotelefonDataGridViewTextBoxColumn.Name = "AutotelefonDataGridViewTextBoxColumn"
        Me.AutotelefonDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Benutzer1DataGridViewTextBoxColumn
        '
        Me.Benutzer1DataGridViewTextBoxColumn.DataPropertyName = "Benutzer1"
        resources.ApplyResources(Me.Benutzer1DataGridViewTextBoxColumn, "Benutzer1DataGridViewTextBoxColumn")
        Me.Benutzer1DataGridViewTextBoxColumn.Name = "Benutzer1DataGridViewTextBoxColumn"
        Me.Benutzer1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Benutzer2DataGridViewTextBoxColumn
        '
        Me.Benutzer2DataGridViewTextBoxColumn.DataPropertyName = "Benutzer2"
        resources.ApplyResources(Me.Benutzer2DataGridViewTextBoxColumn, "Benutzer2DataGridViewTextBoxColumn")
        Me.Benutzer2DataGridViewTextBoxColumn.Name = "Benutzer2DataGridViewTextBoxColumn"
        Me.Benutzer2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Benutzer3DataGridViewTextBoxColumn
        '
        Me.Benutzer3DataGridViewTextBoxColumn.DataPropertyName = "Benutzer3"
        resources.ApplyResources(Me.Benutzer3DataGridViewTextBoxColumn, "Benutzer3DataGridViewTextBoxColumn")
        Me.Benutzer3DataGridViewTextBoxColumn.Name = "Benutzer3DataGridViewTextBoxColumn"
        Me.Benutzer3DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Benutzer4DataGridViewTextBoxColumn
        '
        Me.Benutzer4DataGridViewTextBoxColumn.DataPropertyName = "Benutzer4"
        resources.ApplyResources(Me.Benutzer4DataGridViewTextBoxColumn, "Benutzer4DataGridViewTextBoxColumn")
        Me.Benutzer4DataGridViewTextBoxColumn.Name = "Benutzer4DataGridViewTextBoxColumn"
        Me.Benutzer4DataGridViewTextBoxColumn.ReadOnly = True
        '
        'BerufDataGridViewTextBoxColumn
        '
        Me.BerufDataGridViewTextBoxColumn.DataPropertyName = "Beruf"
        resources.ApplyResources(Me.BerufDataGridViewTextBoxColumn, "BerufDataGridViewTextBoxColumn")
        Me.BerufDataGridViewTextBoxColumn.Name = "BerufDataGridViewTextBoxColumn"
        Me.BerufDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EmailAdresseDataGridViewTextBoxColumn
        '
        Me.EmailAdresseDataGridViewTextBoxColumn.DataPropertyName = "EmailAdresse"
        resources.ApplyResources(Me.EmailAdresseDataGridViewTextBoxColumn, "EmailAdresseDataGridViewTextBoxColumn")
        Me.EmailAdresseDataGridViewTextBoxColumn.Name = "EmailAdresseDataGridViewTextBoxColumn"
        Me.EmailAdresseDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Email2AdresseDataGridViewTextBoxColumn
        '
        Me.Email2AdresseDataGridViewTextBoxColumn.DataPropertyName = "Email2Adresse"
        resources.ApplyResources(Me.Email2AdresseDataGridViewTextBoxColumn, "Email2AdresseDataGridViewTextBoxColumn")
        Me.Email2AdresseDataGridViewTextBoxColumn.Name = "Email2AdresseDataGridViewTextBoxColumn"
        Me.Email2AdresseDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Email3AdresseDataGridViewTextBoxColumn
        '
        Me.Email3AdresseDataGridViewTextBoxColumn.DataPropertyName = "Email3Adresse"
        resources.ApplyResources(Me.Email3AdresseDataGridViewTextBoxColumn, "Email3AdresseDataGridViewTextBoxColumn")
        Me.Email3AdresseDataGridViewTextBoxColumn.Name = "Email3AdresseDataGridViewTextBoxColumn"
        Me.Email3AdresseDataGridViewTextBoxColumn.ReadOnly = True
        '
        'InitialenDataGridViewTextBoxColumn
        '
        Me.InitialenDataGridViewTextBoxColumn.DataPropertyName = "Initialen"
        resources.ApplyResources(Me.InitialenDataGridViewTextBoxColumn, "InitialenDataGridViewTextBoxColumn")
        Me.InitialenDataGridViewTextBoxColumn.Name = "InitialenDataGridViewTextBoxColumn"
        Me.InitialenDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GeburtstagDataGridViewTextBoxColumn
        '
        Me.GeburtstagDataGridViewTextBoxColumn.DataPropertyName = "Geburtstag"
        resources.ApplyResources(Me.GeburtstagDataGridViewTextBoxColumn, "GeburtstagDataGridViewTextBoxColumn")
        Me.GeburtstagDataGridViewTextBoxColumn.Name = "GeburtstagDataGridViewTextBoxColumn"
        Me.GeburtstagDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GeschlechtDataGridViewTextBoxColumn
        '
        Me.GeschlechtDataGridViewTextBoxColumn.DataPropertyName = "Geschlecht"
        resources.ApplyResources(Me.GeschlechtDataGridViewTextBoxColumn, "GeschlechtDataGridViewTextBoxColumn")
        Me.GeschlechtDataGridViewTextBoxColumn.Name = "GeschlechtDataGridViewTextBoxColumn"
        Me.GeschlechtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'JahrestagDataGridViewTextBoxColumn
        '
        Me.JahrestagDataGridViewTextBoxColumn.DataPropertyName = "Jahrestag"
        resources.ApplyResources(Me.JahrestagDataGridViewTextBoxColumn, "JahrestagDataGridViewTextBoxColumn")
        Me.JahrestagDataGridViewTextBoxColumn.Name = "JahrestagDataGridViewTextBoxColumn"
        Me.JahrestagDataGridViewTextBoxColumn.ReadOnly = True
        '
        'HobbyDataGridViewTextBoxColumn
        '
        Me.HobbyDataGridViewTextBoxColumn.DataPropertyName = "Hobby"
        resources.ApplyResources(Me.HobbyDataGridViewTextBoxColumn, "HobbyDataGridViewTextBoxColumn")
        Me.HobbyDataGridViewTextBoxColumn.Name = "HobbyDataGridViewTextBoxColumn"
        Me.HobbyDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KinderDataGridViewTextBoxColumn
        '
        Me.KinderDataGridViewTextBoxColumn.DataPropertyName = "Kinder"
        resources.ApplyResources(Me.KinderDataGridViewTextBoxColumn, "KinderDataGridViewTextBoxColumn")
        Me.KinderDataGridViewTextBoxColumn.Name = "KinderDataGridViewTextBoxColumn"
        Me.KinderDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PostfachPLZGeschaeftDataGridViewTextBoxColumn
        '
        Me.PostfachPLZGeschaeftDataGridViewTextBoxColumn.DataPropertyName = "PostfachPLZGeschaeft"
        resources.ApplyResources(Me.PostfachPLZGeschaeftDataGridViewTextBoxColumn, "PostfachPLZGeschaeftDataGridViewTextBoxColumn")
        Me.PostfachPLZGeschaeftDataGridViewTextBoxColumn.Name = "PostfachPLZGeschaeftDataGridViewTextBoxColumn"
        Me.PostfachPLZGeschaeftDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PostfachGeschaeftDataGridViewTextBoxColumn
        '
        Me.PostfachGeschaeftDataGridViewTextBoxColumn.DataPropertyName = "PostfachGeschaeft"
        resources.ApplyResources(Me.PostfachGeschaeftDataGridViewTextBoxColumn, "PostfachGeschaeftDataGridViewTextBoxColumn")
        Me.PostfachGeschaeftDataGridViewTextBoxColumn.Name = "PostfachGeschaeftDataGridViewTextBoxColumn"
        Me.PostfachGeschaeftDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PostfachPLZPrivatDataGridViewTextBoxColumn
        '
        Me.PostfachPLZPrivatDataGridViewTextBoxColumn.DataPropertyName = "PostfachPLZPrivat"
        resources.ApplyResources(Me.PostfachPLZPrivatDataGridViewTextBoxColumn, "PostfachPLZPrivatDataGridViewTextBoxColumn")
        Me.PostfachPLZPrivatDataGridViewTextBoxColumn.Name = "PostfachPLZPrivatDataGridViewTextBoxColumn"
        Me.PostfachPLZPrivatDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PostfachPrivatDataGridViewTextBoxColumn
        '
        Me.PostfachPrivatDataGridViewTextBoxColumn.DataPropertyName = "PostfachPrivat"
        resources.ApplyResources(Me.PostfachPrivatDataGridViewTextBoxColumn, "PostfachPrivatDataGridViewTextBoxColumn")
        Me.PostfachPrivatDataGridViewTextBoxColumn.Name = "PostfachPrivatDataGridViewTextBoxColumn"
        Me.PostfachPrivatDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PrioritaetDataGridViewTextBoxColumn
        '
        Me.PrioritaetDataGridViewTextBoxColumn.DataPropertyName = "Prioritaet"
        resources.ApplyResources(Me.PrioritaetDataGridViewTextBoxColumn, "PrioritaetDataGridViewTextBoxColumn")
        Me.PrioritaetDataGridViewTextBoxColumn.Name = "PrioritaetDataGridViewTextBoxColumn"
        Me.PrioritaetDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SpracheDataGridViewTextBoxColumn
        '
        Me.SpracheDataGridViewTextBoxColumn.DataPropertyName = "Sprache"
        resources.ApplyResources(Me.SpracheDataGridViewTextBoxColumn, "SpracheDataGridViewTextBoxColumn")
        Me.SpracheDataGridViewTextBoxColumn.Name = "SpracheDataGridViewTextBoxColumn"
        Me.SpracheDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WebseiteDataGridViewTextBoxColumn
        '
        Me.WebseiteDataGridViewTextBoxColumn.DataPropertyName = "Webseite"
        resources.ApplyResources(Me.WebseiteDataGridViewTextBoxColumn, "WebseiteDataGridViewTextBoxColumn")
        Me.WebseiteDataGridViewTextBoxColumn.Name = "WebseiteDataGridViewTextBoxColumn"
        Me.WebseiteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VertraulichkeitDataGridViewTextBoxColumn
        '
        Me.VertraulichkeitDataGridViewTextBoxColumn.DataPropertyName = "Vertraulichkeit"
        resources.ApplyResources(Me.VertraulichkeitDataGridViewTextBoxColumn, "VertraulichkeitDataGridViewTextBoxColumn")
        Me.VertraulichkeitDataGridViewTextBoxColumn.Name = "VertraulichkeitDataGridViewTextBoxColumn"
        Me.VertraulichkeitDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TbSuccAdrBindingSource
        '
        Me.TbSuccAdrBindingSource.DataMember = "tbSuccAdr"
        Me.TbSuccAdrBindingSource.DataSource = Me.adraxUsrDataSet
        '
        'adraxUsrDataSet
        '
        Me.adraxUsrDataSet.DataSetName = "adraxusrDataSet"
        Me.adraxUsrDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TbSuccAdrTableAdapter
        '
        Me.TbSuccAdrTableAdapter.ClearBeforeFill = True
        '
        'fmImport
        '
        resources.ApplyResources(Me, "$this")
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
        Me.Name = "fmImport"
        CType(Me.dgvTbSuccAdr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.rbGroupSource.ResumeLayout(False)
        Me.rbGroupSource.PerformLayout()
        CType(Me.TbSuccAdrBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.adraxUsrDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
