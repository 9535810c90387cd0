Partial Class fmAdressBearb
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Label7 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label31 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Resources As System.Resources.ComponentResourceManager = New System.Resources.ComponentResourceManager(GetType(fmAdressBearb))
        Me.TbSuccAdrBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.TSAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.TbSuccAdrBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.adraxUsrDataSet = New tellador.adraxusrDataSet
        Me.TSCountItem = New System.Windows.Forms.ToolStripLabel
        Me.TSMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.TSMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.TSSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.TSPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.TSSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.TSMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.TSMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.TSSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TSStartAddModeItem = New System.Windows.Forms.ToolStripButton
        Me.TSDeleteCustomItem = New System.Windows.Forms.ToolStripButton
        Me.TSSaveItem = New System.Windows.Forms.ToolStripButton
        Me.TSStopAddModeItem = New System.Windows.Forms.ToolStripButton
        Me.TSSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.TSFilterComboBox = New System.Windows.Forms.ToolStripComboBox
        Me.TSFilterButton = New System.Windows.Forms.ToolStripButton
        Me.TSShowAllButton = New System.Windows.Forms.ToolStripButton
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.AdrIdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SuchbegriffDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NachnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VornameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WeitereVornamenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SuffixDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FirmaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StrasseGeschaeftDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StrasseGeschaeft2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StrasseGeschaeft3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RegionGeschaeftDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PLZGeschaeftDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OrtGeschaeftDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LandGeschaeftDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StrassePrivatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StrassePrivat2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StrassePrivat3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RegionPrivatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PLZPrivatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OrtPrivatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LandPrivatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WeitereStrasseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WeitereStrasse2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WeitereStrasse3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WeitereRegionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WeiterePLZDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WeitererOrtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WeiteresLandDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrivatDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.AbteilungDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PositionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VorgesetzterDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TelefonPrivatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TelefonPrivat2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FaxPrivatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TelefonGeschaeftDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TelefonGeschaeft2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TelefonZentraleGeschaeftDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FaxGeschaeftDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TelefonAssistentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WeiteresFaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WeiteresTelefonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MobiltelefonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Mobiltelefon2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PagerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AutotelefonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Benutzer1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Benutzer2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Benutzer3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Benutzer4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BerufDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EmailAdresseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Email2AdresseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Email3AdresseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.InitialenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GeburtstagDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GeschlechtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JahrestagDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HobbyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KinderDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PostfachPLZGeschaeftDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PostfachGeschaeftDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PostfachPLZPrivatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PostfachPrivatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrioritaetDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SpracheDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WebseiteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VertraulichkeitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AnlageDatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AnlageUsrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AenderDatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AenderUsrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPageGeneral = New System.Windows.Forms.TabPage
        Me.lbAender = New System.Windows.Forms.Label
        Me.tbAenderUsr = New System.Windows.Forms.TextBox
        Me.tbAenderDat = New System.Windows.Forms.TextBox
        Me.lbAnlage = New System.Windows.Forms.Label
        Me.tbAnlageUsr = New System.Windows.Forms.TextBox
        Me.tbAnlageDat = New System.Windows.Forms.TextBox
        Me.gbAddresses = New System.Windows.Forms.GroupBox
        Me.cbAdr = New System.Windows.Forms.ComboBox
        Me.tbAdr = New System.Windows.Forms.TextBox
        Me.bnAdr = New System.Windows.Forms.Button
        Me.gbPhoneNumbers = New System.Windows.Forms.GroupBox
        Me.cbTelefon4 = New System.Windows.Forms.ComboBox
        Me.cbTelefon3 = New System.Windows.Forms.ComboBox
        Me.cbTelefon2 = New System.Windows.Forms.ComboBox
        Me.cbTelefon1 = New System.Windows.Forms.ComboBox
        Me.tbTelefon4 = New System.Windows.Forms.TextBox
        Me.tbTelefon3 = New System.Windows.Forms.TextBox
        Me.tbTelefon2 = New System.Windows.Forms.TextBox
        Me.tbTelefon1 = New System.Windows.Forms.TextBox
        Me.bnTelefon4 = New System.Windows.Forms.Button
        Me.bnTelefon3 = New System.Windows.Forms.Button
        Me.bnTelefon2 = New System.Windows.Forms.Button
        Me.bnTelefon1 = New System.Windows.Forms.Button
        Me.GroupBoxInternet = New System.Windows.Forms.GroupBox
        Me.Email2AdresseTextBox = New System.Windows.Forms.TextBox
        Me.WebseiteTextBox = New System.Windows.Forms.TextBox
        Me.EmailAdresseTextBox = New System.Windows.Forms.TextBox
        Me.Email3AdresseTextBox1 = New System.Windows.Forms.TextBox
        Me.GroupBoxName = New System.Windows.Forms.GroupBox
        Me.AnredeComboBox = New System.Windows.Forms.ComboBox
        Me.SuffixComboBox = New System.Windows.Forms.ComboBox
        Me.WeitereVornamenTextBox = New System.Windows.Forms.TextBox
        Me.VornameTextBox = New System.Windows.Forms.TextBox
        Me.SuchbegriffComboBox = New System.Windows.Forms.ComboBox
        Me.NachnameTextBox = New System.Windows.Forms.TextBox
        Me.PositionTextBox = New System.Windows.Forms.TextBox
        Me.tbName = New System.Windows.Forms.TextBox
        Me.FirmaTextBox = New System.Windows.Forms.TextBox
        Me.AdrIdTextBox = New System.Windows.Forms.TextBox
        Me.PrivatCheckBox = New System.Windows.Forms.CheckBox
        Me.PanelVerdeckteFelder = New System.Windows.Forms.Panel
        Me.HauptTelefonTextBox = New System.Windows.Forms.TextBox
        Me.ISDNTextBox = New System.Windows.Forms.TextBox
        Me.bnFilter2 = New System.Windows.Forms.Button
        Me.PagerTextBox = New System.Windows.Forms.TextBox
        Me.FaxPrivatTextBox = New System.Windows.Forms.TextBox
        Me.TelefonAssistentTextBox = New System.Windows.Forms.TextBox
        Me.TelefonPrivat2TextBox = New System.Windows.Forms.TextBox
        Me.TelefonPrivatTextBox = New System.Windows.Forms.TextBox
        Me.Email3AdresseTextBox = New System.Windows.Forms.TextBox
        Me.AutotelefonTextBox = New System.Windows.Forms.TextBox
        Me.Mobiltelefon2TextBox = New System.Windows.Forms.TextBox
        Me.MobiltelefonTextBox = New System.Windows.Forms.TextBox
        Me.WeiteresTelefonTextBox = New System.Windows.Forms.TextBox
        Me.WeiteresFaxTextBox = New System.Windows.Forms.TextBox
        Me.FaxGeschaeftTextBox = New System.Windows.Forms.TextBox
        Me.TelefonZentraleGeschaeftTextBox = New System.Windows.Forms.TextBox
        Me.TelefonGeschaeftTextBox = New System.Windows.Forms.TextBox
        Me.TelefonGeschaeft2TextBox = New System.Windows.Forms.TextBox
        Me.WeitereStrasse3TextBox = New System.Windows.Forms.TextBox
        Me.WeitereStrasse2TextBox = New System.Windows.Forms.TextBox
        Me.StrassePrivat3TextBox = New System.Windows.Forms.TextBox
        Me.StrasseGeschaeft3TextBox = New System.Windows.Forms.TextBox
        Me.WeiteresLandTextBox = New System.Windows.Forms.TextBox
        Me.WeitererOrtTextBox = New System.Windows.Forms.TextBox
        Me.WeiterePLZTextBox = New System.Windows.Forms.TextBox
        Me.WeitereRegionTextBox = New System.Windows.Forms.TextBox
        Me.WeitereStrasseTextBox = New System.Windows.Forms.TextBox
        Me.LandPrivatTextBox = New System.Windows.Forms.TextBox
        Me.OrtPrivatTextBox = New System.Windows.Forms.TextBox
        Me.PLZPrivatTextBox = New System.Windows.Forms.TextBox
        Me.RegionPrivatTextBox = New System.Windows.Forms.TextBox
        Me.StrassePrivat2TextBox = New System.Windows.Forms.TextBox
        Me.StrassePrivatTextBox = New System.Windows.Forms.TextBox
        Me.LandGeschaeftTextBox = New System.Windows.Forms.TextBox
        Me.OrtGeschaeftTextBox = New System.Windows.Forms.TextBox
        Me.PLZGeschaeftTextBox = New System.Windows.Forms.TextBox
        Me.RegionGeschaeftTextBox = New System.Windows.Forms.TextBox
        Me.StrasseGeschaeft2TextBox = New System.Windows.Forms.TextBox
        Me.StrasseGeschaeftTextBox = New System.Windows.Forms.TextBox
        Me.TabPagePersonal = New System.Windows.Forms.TabPage
        Me.PartnerTextBox = New System.Windows.Forms.TextBox
        Me.GeburtstagTextBox = New System.Windows.Forms.TextBox
        Me.VertraulichkeitTextBox = New System.Windows.Forms.TextBox
        Me.PrioritaetTextBox = New System.Windows.Forms.TextBox
        Me.KinderTextBox = New System.Windows.Forms.TextBox
        Me.HobbyTextBox = New System.Windows.Forms.TextBox
        Me.JahrestagTextBox = New System.Windows.Forms.TextBox
        Me.GeschlechtTextBox = New System.Windows.Forms.TextBox
        Me.InitialenTextBox = New System.Windows.Forms.TextBox
        Me.BerufTextBox = New System.Windows.Forms.TextBox
        Me.AdrId2 = New System.Windows.Forms.TextBox
        Me.TabPageMisc = New System.Windows.Forms.TabPage
        Me.AdrId3 = New System.Windows.Forms.TextBox
        Me.Benutzer4TextBox = New System.Windows.Forms.TextBox
        Me.Benutzer3TextBox = New System.Windows.Forms.TextBox
        Me.Benutzer2TextBox = New System.Windows.Forms.TextBox
        Me.Benutzer1TextBox = New System.Windows.Forms.TextBox
        Me.TbSuccAdrTableAdapter = New tellador.adraxusrDataSetTableAdapters.tbSuccAdrTableAdapter
        Label7 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Label30 = New System.Windows.Forms.Label
        Label24 = New System.Windows.Forms.Label
        Label26 = New System.Windows.Forms.Label
        Label22 = New System.Windows.Forms.Label
        Label27 = New System.Windows.Forms.Label
        Label28 = New System.Windows.Forms.Label
        Label19 = New System.Windows.Forms.Label
        Label23 = New System.Windows.Forms.Label
        Label20 = New System.Windows.Forms.Label
        Label17 = New System.Windows.Forms.Label
        Label18 = New System.Windows.Forms.Label
        Label21 = New System.Windows.Forms.Label
        Label25 = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Label16 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label31 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        CType(Me.TbSuccAdrBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TbSuccAdrBindingNavigator.SuspendLayout()
        CType(Me.TbSuccAdrBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.adraxUsrDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPageGeneral.SuspendLayout()
        Me.gbAddresses.SuspendLayout()
        Me.gbPhoneNumbers.SuspendLayout()
        Me.GroupBoxInternet.SuspendLayout()
        Me.GroupBoxName.SuspendLayout()
        Me.PanelVerdeckteFelder.SuspendLayout()
        Me.TabPagePersonal.SuspendLayout()
        Me.TabPageMisc.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label7
        '
        Label7.AccessibleDescription = Nothing
        Label7.AccessibleName = Nothing
        resources.ApplyResources(Label7, "Label7")
        Label7.Font = Nothing
        Label7.ForeColor = System.Drawing.SystemColors.WindowText
        Label7.Name = "Label7"
        '
        'Label3
        '
        Label3.AccessibleDescription = Nothing
        Label3.AccessibleName = Nothing
        resources.ApplyResources(Label3, "Label3")
        Label3.Font = Nothing
        Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Label3.Name = "Label3"
        '
        'Label14
        '
        Label14.AccessibleDescription = Nothing
        Label14.AccessibleName = Nothing
        resources.ApplyResources(Label14, "Label14")
        Label14.Font = Nothing
        Label14.ForeColor = System.Drawing.SystemColors.WindowText
        Label14.Name = "Label14"
        '
        'Label10
        '
        Label10.AccessibleDescription = Nothing
        Label10.AccessibleName = Nothing
        resources.ApplyResources(Label10, "Label10")
        Label10.Font = Nothing
        Label10.ForeColor = System.Drawing.SystemColors.WindowText
        Label10.Name = "Label10"
        '
        'Label6
        '
        Label6.AccessibleDescription = Nothing
        Label6.AccessibleName = Nothing
        resources.ApplyResources(Label6, "Label6")
        Label6.Font = Nothing
        Label6.ForeColor = System.Drawing.SystemColors.WindowText
        Label6.Name = "Label6"
        '
        'Label4
        '
        Label4.AccessibleDescription = Nothing
        Label4.AccessibleName = Nothing
        resources.ApplyResources(Label4, "Label4")
        Label4.Font = Nothing
        Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Label4.Name = "Label4"
        '
        'Label12
        '
        Label12.AccessibleDescription = Nothing
        Label12.AccessibleName = Nothing
        resources.ApplyResources(Label12, "Label12")
        Label12.ForeColor = System.Drawing.SystemColors.WindowText
        Label12.Name = "Label12"
        '
        'Label30
        '
        Label30.AccessibleDescription = Nothing
        Label30.AccessibleName = Nothing
        resources.ApplyResources(Label30, "Label30")
        Label30.Font = Nothing
        Label30.Name = "Label30"
        '
        'Label24
        '
        Label24.AccessibleDescription = Nothing
        Label24.AccessibleName = Nothing
        resources.ApplyResources(Label24, "Label24")
        Label24.Font = Nothing
        Label24.Name = "Label24"
        '
        'Label26
        '
        Label26.AccessibleDescription = Nothing
        Label26.AccessibleName = Nothing
        resources.ApplyResources(Label26, "Label26")
        Label26.Font = Nothing
        Label26.Name = "Label26"
        '
        'Label22
        '
        Label22.AccessibleDescription = Nothing
        Label22.AccessibleName = Nothing
        resources.ApplyResources(Label22, "Label22")
        Label22.Font = Nothing
        Label22.Name = "Label22"
        '
        'Label27
        '
        Label27.AccessibleDescription = Nothing
        Label27.AccessibleName = Nothing
        resources.ApplyResources(Label27, "Label27")
        Label27.Font = Nothing
        Label27.Name = "Label27"
        '
        'Label28
        '
        Label28.AccessibleDescription = Nothing
        Label28.AccessibleName = Nothing
        resources.ApplyResources(Label28, "Label28")
        Label28.Font = Nothing
        Label28.Name = "Label28"
        '
        'Label19
        '
        Label19.AccessibleDescription = Nothing
        Label19.AccessibleName = Nothing
        resources.ApplyResources(Label19, "Label19")
        Label19.Font = Nothing
        Label19.Name = "Label19"
        '
        'Label23
        '
        Label23.AccessibleDescription = Nothing
        Label23.AccessibleName = Nothing
        resources.ApplyResources(Label23, "Label23")
        Label23.Font = Nothing
        Label23.Name = "Label23"
        '
        'Label20
        '
        Label20.AccessibleDescription = Nothing
        Label20.AccessibleName = Nothing
        resources.ApplyResources(Label20, "Label20")
        Label20.Font = Nothing
        Label20.Name = "Label20"
        '
        'Label17
        '
        Label17.AccessibleDescription = Nothing
        Label17.AccessibleName = Nothing
        resources.ApplyResources(Label17, "Label17")
        Label17.Font = Nothing
        Label17.Name = "Label17"
        '
        'Label18
        '
        Label18.AccessibleDescription = Nothing
        Label18.AccessibleName = Nothing
        resources.ApplyResources(Label18, "Label18")
        Label18.Font = Nothing
        Label18.Name = "Label18"
        '
        'Label21
        '
        Label21.AccessibleDescription = Nothing
        Label21.AccessibleName = Nothing
        resources.ApplyResources(Label21, "Label21")
        Label21.Font = Nothing
        Label21.Name = "Label21"
        '
        'Label25
        '
        Label25.AccessibleDescription = Nothing
        Label25.AccessibleName = Nothing
        resources.ApplyResources(Label25, "Label25")
        Label25.Font = Nothing
        Label25.Name = "Label25"
        '
        'Label15
        '
        Label15.AccessibleDescription = Nothing
        Label15.AccessibleName = Nothing
        resources.ApplyResources(Label15, "Label15")
        Label15.Font = Nothing
        Label15.Name = "Label15"
        '
        'Label11
        '
        Label11.AccessibleDescription = Nothing
        Label11.AccessibleName = Nothing
        resources.ApplyResources(Label11, "Label11")
        Label11.Font = Nothing
        Label11.ForeColor = System.Drawing.SystemColors.WindowText
        Label11.Name = "Label11"
        '
        'Label16
        '
        Label16.AccessibleDescription = Nothing
        Label16.AccessibleName = Nothing
        resources.ApplyResources(Label16, "Label16")
        Label16.Font = Nothing
        Label16.ForeColor = System.Drawing.SystemColors.WindowText
        Label16.Name = "Label16"
        '
        'Label13
        '
        Label13.AccessibleDescription = Nothing
        Label13.AccessibleName = Nothing
        resources.ApplyResources(Label13, "Label13")
        Label13.Font = Nothing
        Label13.ForeColor = System.Drawing.SystemColors.WindowText
        Label13.Name = "Label13"
        '
        'Label5
        '
        Label5.AccessibleDescription = Nothing
        Label5.AccessibleName = Nothing
        resources.ApplyResources(Label5, "Label5")
        Label5.Font = Nothing
        Label5.ForeColor = System.Drawing.SystemColors.WindowText
        Label5.Name = "Label5"
        '
        'Label31
        '
        Label31.AccessibleDescription = Nothing
        Label31.AccessibleName = Nothing
        resources.ApplyResources(Label31, "Label31")
        Label31.Font = Nothing
        Label31.ForeColor = System.Drawing.SystemColors.WindowText
        Label31.Name = "Label31"
        '
        'Label9
        '
        Label9.AccessibleDescription = Nothing
        Label9.AccessibleName = Nothing
        resources.ApplyResources(Label9, "Label9")
        Label9.Font = Nothing
        Label9.ForeColor = System.Drawing.SystemColors.WindowText
        Label9.Name = "Label9"
        '
        'TbSuccAdrBindingNavigator
        '
        Me.TbSuccAdrBindingNavigator.AccessibleDescription = Nothing
        Me.TbSuccAdrBindingNavigator.AccessibleName = Nothing
        Me.TbSuccAdrBindingNavigator.AddNewItem = Me.TSAddNewItem
        resources.ApplyResources(Me.TbSuccAdrBindingNavigator, "TbSuccAdrBindingNavigator")
        Me.TbSuccAdrBindingNavigator.BackgroundImage = Nothing
        Me.TbSuccAdrBindingNavigator.BindingSource = Me.TbSuccAdrBindingSource
        Me.TbSuccAdrBindingNavigator.CountItem = Me.TSCountItem
        Me.TbSuccAdrBindingNavigator.CountItemFormat = resources.GetString("TbSuccAdrBindingNavigator.CountItemFormat")
        Me.TbSuccAdrBindingNavigator.DeleteItem = Nothing
        Me.TbSuccAdrBindingNavigator.Font = Nothing
        Me.TbSuccAdrBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMoveFirstItem, Me.TSMovePreviousItem, Me.TSSeparator, Me.TSPositionItem, Me.TSCountItem, Me.TSSeparator1, Me.TSMoveNextItem, Me.TSMoveLastItem, Me.TSSeparator2, Me.TSAddNewItem, Me.TSStartAddModeItem, Me.TSDeleteCustomItem, Me.TSSaveItem, Me.TSStopAddModeItem, Me.TSSeparator3, Me.TSFilterComboBox, Me.TSFilterButton, Me.TSShowAllButton})
        Me.TbSuccAdrBindingNavigator.MoveFirstItem = Me.TSMoveFirstItem
        Me.TbSuccAdrBindingNavigator.MoveLastItem = Me.TSMoveLastItem
        Me.TbSuccAdrBindingNavigator.MoveNextItem = Me.TSMoveNextItem
        Me.TbSuccAdrBindingNavigator.MovePreviousItem = Me.TSMovePreviousItem
        Me.TbSuccAdrBindingNavigator.Name = "TbSuccAdrBindingNavigator"
        Me.TbSuccAdrBindingNavigator.PositionItem = Me.TSPositionItem
        '
        'TSAddNewItem
        '
        Me.TSAddNewItem.AccessibleDescription = Nothing
        Me.TSAddNewItem.AccessibleName = Nothing
        resources.ApplyResources(Me.TSAddNewItem, "TSAddNewItem")
        Me.TSAddNewItem.BackgroundImage = Nothing
        Me.TSAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSAddNewItem.Name = "TSAddNewItem"
        '
        'TbSuccAdrBindingSource
        '
        Me.TbSuccAdrBindingSource.DataMember = "tbSuccAdr"
        Me.TbSuccAdrBindingSource.DataSource = Me.adraxUsrDataSet
        Me.TbSuccAdrBindingSource.Sort = ""
        '
        'adraxUsrDataSet
        '
        Me.adraxUsrDataSet.DataSetName = "adraxusrDataSet"
        Me.adraxUsrDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TSCountItem
        '
        Me.TSCountItem.AccessibleDescription = Nothing
        Me.TSCountItem.AccessibleName = Nothing
        resources.ApplyResources(Me.TSCountItem, "TSCountItem")
        Me.TSCountItem.BackgroundImage = Nothing
        Me.TSCountItem.Name = "TSCountItem"
        '
        'TSMoveFirstItem
        '
        Me.TSMoveFirstItem.AccessibleDescription = Nothing
        Me.TSMoveFirstItem.AccessibleName = Nothing
        resources.ApplyResources(Me.TSMoveFirstItem, "TSMoveFirstItem")
        Me.TSMoveFirstItem.BackgroundImage = Nothing
        Me.TSMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSMoveFirstItem.Name = "TSMoveFirstItem"
        '
        'TSMovePreviousItem
        '
        Me.TSMovePreviousItem.AccessibleDescription = Nothing
        Me.TSMovePreviousItem.AccessibleName = Nothing
        resources.ApplyResources(Me.TSMovePreviousItem, "TSMovePreviousItem")
        Me.TSMovePreviousItem.BackgroundImage = Nothing
        Me.TSMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSMovePreviousItem.Name = "TSMovePreviousItem"
        '
        'TSSeparator
        '
        Me.TSSeparator.AccessibleDescription = Nothing
        Me.TSSeparator.AccessibleName = Nothing
        resources.ApplyResources(Me.TSSeparator, "TSSeparator")
        Me.TSSeparator.Name = "TSSeparator"
        '
        'TSPositionItem
        '
        Me.TSPositionItem.AccessibleDescription = Nothing
        resources.ApplyResources(Me.TSPositionItem, "TSPositionItem")
        Me.TSPositionItem.Name = "TSPositionItem"
        '
        'TSSeparator1
        '
        Me.TSSeparator1.AccessibleDescription = Nothing
        Me.TSSeparator1.AccessibleName = Nothing
        resources.ApplyResources(Me.TSSeparator1, "TSSeparator1")
        Me.TSSeparator1.Name = "TSSeparator1"
        '
        'TSMoveNextItem
        '
        Me.TSMoveNextItem.AccessibleDescription = Nothing
        Me.TSMoveNextItem.AccessibleName = Nothing
        resources.ApplyResources(Me.TSMoveNextItem, "TSMoveNextItem")
        Me.TSMoveNextItem.BackgroundImage = Nothing
        Me.TSMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSMoveNextItem.Name = "TSMoveNextItem"
        '
        'TSMoveLastItem
        '
        Me.TSMoveLastItem.AccessibleDescription = Nothing
        Me.TSMoveLastItem.AccessibleName = Nothing
        resources.ApplyResources(Me.TSMoveLastItem, "TSMoveLastItem")
        Me.TSMoveLastItem.BackgroundImage = Nothing
        Me.TSMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSMoveLastItem.Name = "TSMoveLastItem"
        '
        'TSSeparator2
        '
        Me.TSSeparator2.AccessibleDescription = Nothing
        Me.TSSeparator2.AccessibleName = Nothing
        resources.ApplyResources(Me.TSSeparator2, "TSSeparator2")
        Me.TSSeparator2.Name = "TSSeparator2"
        '
        'TSStartAddModeItem
        '
        Me.TSStartAddModeItem.AccessibleDescription = Nothing
        Me.TSStartAddModeItem.AccessibleName = Nothing
        resources.ApplyResources(Me.TSStartAddModeItem, "TSStartAddModeItem")
        Me.TSStartAddModeItem.BackgroundImage = Nothing
        Me.TSStartAddModeItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSStartAddModeItem.Name = "TSStartAddModeItem"
        '
        'TSDeleteCustomItem
        '
        Me.TSDeleteCustomItem.AccessibleDescription = Nothing
        Me.TSDeleteCustomItem.AccessibleName = Nothing
        resources.ApplyResources(Me.TSDeleteCustomItem, "TSDeleteCustomItem")
        Me.TSDeleteCustomItem.BackgroundImage = Nothing
        Me.TSDeleteCustomItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSDeleteCustomItem.Name = "TSDeleteCustomItem"
        '
        'TSSaveItem
        '
        Me.TSSaveItem.AccessibleDescription = Nothing
        Me.TSSaveItem.AccessibleName = Nothing
        resources.ApplyResources(Me.TSSaveItem, "TSSaveItem")
        Me.TSSaveItem.BackgroundImage = Nothing
        Me.TSSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSSaveItem.Name = "TSSaveItem"
        '
        'TSStopAddModeItem
        '
        Me.TSStopAddModeItem.AccessibleDescription = Nothing
        Me.TSStopAddModeItem.AccessibleName = Nothing
        resources.ApplyResources(Me.TSStopAddModeItem, "TSStopAddModeItem")
        Me.TSStopAddModeItem.BackgroundImage = Nothing
        Me.TSStopAddModeItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSStopAddModeItem.Name = "TSStopAddModeItem"
        '
        'TSSeparator3
        '
        Me.TSSeparator3.AccessibleDescription = Nothing
        Me.TSSeparator3.AccessibleName = Nothing
        resources.ApplyResources(Me.TSSeparator3, "TSSeparator3")
        Me.TSSeparator3.Name = "TSSeparator3"
        '
        'TSFilterComboBox
        '
        Me.TSFilterComboBox.AccessibleDescription = Nothing
        Me.TSFilterComboBox.AccessibleName = Nothing
        resources.ApplyResources(Me.TSFilterComboBox, "TSFilterComboBox")
        Me.TSFilterComboBox.Name = "TSFilterComboBox"
        '
        'TSFilterButton
        '
        Me.TSFilterButton.AccessibleDescription = Nothing
        Me.TSFilterButton.AccessibleName = Nothing
        resources.ApplyResources(Me.TSFilterButton, "TSFilterButton")
        Me.TSFilterButton.BackgroundImage = Nothing
        Me.TSFilterButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSFilterButton.Image = My.Resources.Resources.search
        Me.TSFilterButton.Name = "TSFilterButton"
        '
        'TSShowAllButton
        '
        Me.TSShowAllButton.AccessibleDescription = Nothing
        Me.TSShowAllButton.AccessibleName = Nothing
        resources.ApplyResources(Me.TSShowAllButton, "TSShowAllButton")
        Me.TSShowAllButton.BackgroundImage = Nothing
        Me.TSShowAllButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSShowAllButton.Name = "TSShowAllButton"
        '
        'DataGridView1
        '
        Me.DataGridView1.AccessibleDescription = Nothing
        Me.DataGridView1.AccessibleName = Nothing
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        resources.ApplyResources(Me.DataGridView1, "DataGridView1")
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundImage = Nothing
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AdrIdDataGridViewTextBoxColumn, Me.SuchbegriffDataGridViewTextBoxColumn, Me.NachnameDataGridViewTextBoxColumn, Me.VornameDataGridViewTextBoxColumn, Me.WeitereVornamenDataGridViewTextBoxColumn, Me.SuffixDataGridViewTextBoxColumn, Me.FirmaDataGridViewTextBoxColumn, Me.StrasseGeschaeftDataGridViewTextBoxColumn, Me.StrasseGeschaeft2DataGridViewTextBoxColumn, Me.StrasseGeschaeft3DataGridViewTextBoxColumn, Me.RegionGeschaeftDataGridViewTextBoxColumn, Me.PLZGeschaeftDataGridViewTextBoxColumn, Me.OrtGeschaeftDataGridViewTextBoxColumn, Me.LandGeschaeftDataGridViewTextBoxColumn, Me.StrassePrivatDataGridViewTextBoxColumn, Me.StrassePrivat2DataGridViewTextBoxColumn, Me.StrassePrivat3DataGridViewTextBoxColumn, Me.RegionPrivatDataGridViewTextBoxColumn, Me.PLZPrivatDataGridViewTextBoxColumn, Me.OrtPrivatDataGridViewTextBoxColumn, Me.LandPrivatDataGridViewTextBoxColumn, Me.WeitereStrasseDataGridViewTextBoxColumn, Me.WeitereStrasse2DataGridViewTextBoxColumn, Me.WeitereStrasse3DataGridViewTextBoxColumn, Me.WeitereRegionDataGridViewTextBoxColumn, Me.WeiterePLZDataGridViewTextBoxColumn, Me.WeitererOrtDataGridViewTextBoxColumn, Me.WeiteresLandDataGridViewTextBoxColumn, Me.PrivatDataGridViewCheckBoxColumn, Me.AbteilungDataGridViewTextBoxColumn, Me.PositionDataGridViewTextBoxColumn, Me.VorgesetzterDataGridViewTextBoxColumn, Me.TelefonPrivatDataGridViewTextBoxColumn, Me.TelefonPrivat2DataGridViewTextBoxColumn, Me.FaxPrivatDataGridViewTextBoxColumn, Me.TelefonGeschaeftDataGridViewTextBoxColumn, Me.TelefonGeschaeft2DataGridViewTextBoxColumn, Me.TelefonZentraleGeschaeftDataGridViewTextBoxColumn, Me.FaxGeschaeftDataGridViewTextBoxColumn, Me.TelefonAssistentDataGridViewTextBoxColumn, Me.WeiteresFaxDataGridViewTextBoxColumn, Me.WeiteresTelefonDataGridViewTextBoxColumn, Me.MobiltelefonDataGridViewTextBoxColumn, Me.Mobiltelefon2DataGridViewTextBoxColumn, Me.PagerDataGridViewTextBoxColumn, Me.AutotelefonDataGridViewTextBoxColumn, Me.Benutzer1DataGridViewTextBoxColumn, Me.Benutzer2DataGridViewTextBoxColumn, Me.Benutzer3DataGridViewTextBoxColumn, Me.Benutzer4DataGridViewTextBoxColumn, Me.BerufDataGridViewTextBoxColumn, Me.EmailAdresseDataGridViewTextBoxColumn, Me.Email2AdresseDataGridViewTextBoxColumn, Me.Email3AdresseDataGridViewTextBoxColumn, Me.InitialenDataGridViewTextBoxColumn, Me.GeburtstagDataGridViewTextBoxColumn, Me.GeschlechtDataGridViewTextBoxColumn, Me.JahrestagDataGridViewTextBoxColumn, Me.HobbyDataGridViewTextBoxColumn, Me.KinderDataGridViewTextBoxColumn, Me.PostfachPLZGeschaeftDataGridViewTextBoxColumn, Me.PostfachGeschaeftDataGridViewTextBoxColumn, Me.PostfachPLZPrivatDataGridViewTextBoxColumn, Me.PostfachPrivatDataGridViewTextBoxColumn, Me.PrioritaetDataGridViewTextBoxColumn, Me.SpracheDataGridViewTextBoxColumn, Me.WebseiteDataGridViewTextBoxColumn, Me.VertraulichkeitDataGridViewTextBoxColumn, Me.AnlageDatDataGridViewTextBoxColumn, Me.AnlageUsrDataGridViewTextBoxColumn, Me.AenderDatDataGridViewTextBoxColumn, Me.AenderUsrDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.TbSuccAdrBindingSource
        Me.DataGridView1.Font = Nothing
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        '
        'AdrIdDataGridViewTextBoxColumn
        '
        Me.AdrIdDataGridViewTextBoxColumn.DataPropertyName = "AdrId"
        Me.AdrIdDataGridViewTextBoxColumn.Frozen = True
        resources.ApplyResources(Me.AdrIdDataGridViewTextBoxColumn, "AdrIdDataGridViewTextBoxColumn")
        Me.AdrIdDataGridViewTextBoxColumn.Name = "AdrIdDataGridViewTextBoxColumn"
        Me.AdrIdDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SuchbegriffDataGridViewTextBoxColumn
        '
        Me.SuchbegriffDataGridViewTextBoxColumn.DataPropertyName = "Suchbegriff"
        Me.SuchbegriffDataGridViewTextBoxColumn.Frozen = True
        resources.ApplyResources(Me.SuchbegriffDataGridViewTextBoxColumn, "SuchbegriffDataGridViewTextBoxColumn")
        Me.SuchbegriffDataGridViewTextBoxColumn.MaxInputLength = 50
        Me.SuchbegriffDataGridViewTextBoxColumn.Name = "SuchbegriffDataGridViewTextBoxColumn"
        Me.SuchbegriffDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NachnameDataGridViewTextBoxColumn
        '
        Me.NachnameDataGridViewTextBoxColumn.DataPropertyName = "Nachname"
        Me.NachnameDataGridViewTextBoxColumn.Frozen = True
        resources.ApplyResources(Me.NachnameDataGridViewTextBoxColumn, "NachnameDataGridViewTextBoxColumn")
        Me.NachnameDataGridViewTextBoxColumn.Name = "NachnameDataGridViewTextBoxColumn"
        Me.NachnameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VornameDataGridViewTextBoxColumn
        '
        Me.VornameDataGridViewTextBoxColumn.DataPropertyName = "Vorname"
        Me.VornameDataGridViewTextBoxColumn.Frozen = True
        resources.ApplyResources(Me.VornameDataGridViewTextBoxColumn, "VornameDataGridViewTextBoxColumn")
        Me.VornameDataGridViewTextBoxColumn.Name = "VornameDataGridViewTextBoxColumn"
        Me.VornameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WeitereVornamenDataGridViewTextBoxColumn
        '
        Me.WeitereVornamenDataGridViewTextBoxColumn.DataPropertyName = "WeitereVornamen"
        Me.WeitereVornamenDataGridViewTextBoxColumn.Frozen = True
        resources.ApplyResources(Me.WeitereVornamenDataGridViewTextBoxColumn, "WeitereVornamenDataGridViewTextBoxColumn")
        Me.WeitereVornamenDataGridViewTextBoxColumn.Name = "WeitereVornamenDataGridViewTextBoxColumn"
        Me.WeitereVornamenDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SuffixDataGridViewTextBoxColumn
        '
        Me.SuffixDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.SuffixDataGridViewTextBoxColumn.DataPropertyName = "Suffix"
        resources.ApplyResources(Me.SuffixDataGridViewTextBoxColumn, "SuffixDataGridViewTextBoxColumn")
        Me.SuffixDataGridViewTextBoxColumn.Name = "SuffixDataGridViewTextBoxColumn"
        Me.SuffixDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FirmaDataGridViewTextBoxColumn
        '
        Me.FirmaDataGridViewTextBoxColumn.DataPropertyName = "Firma"
        resources.ApplyResources(Me.FirmaDataGridViewTextBoxColumn, "FirmaDataGridViewTextBoxColumn")
        Me.FirmaDataGridViewTextBoxColumn.Name = "FirmaDataGridViewTextBoxColumn"
        Me.FirmaDataGridViewTextBoxColumn.ReadOnly = True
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
        'StrasseGeschaeft3DataGridViewTextBoxColumn
        '
        Me.StrasseGeschaeft3DataGridViewTextBoxColumn.DataPropertyName = "StrasseGeschaeft3"
        resources.ApplyResources(Me.StrasseGeschaeft3DataGridViewTextBoxColumn, "StrasseGeschaeft3DataGridViewTextBoxColumn")
        Me.StrasseGeschaeft3DataGridViewTextBoxColumn.Name = "StrasseGeschaeft3DataGridViewTextBoxColumn"
        Me.StrasseGeschaeft3DataGridViewTextBoxColumn.ReadOnly = True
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
        'StrassePrivat3DataGridViewTextBoxColumn
        '
        Me.StrassePrivat3DataGridViewTextBoxColumn.DataPropertyName = "StrassePrivat3"
        resources.ApplyResources(Me.StrassePrivat3DataGridViewTextBoxColumn, "StrassePrivat3DataGridViewTextBoxColumn")
        Me.StrassePrivat3DataGridViewTextBoxColumn.Name = "StrassePrivat3DataGridViewTextBoxColumn"
        Me.StrassePrivat3DataGridViewTextBoxColumn.ReadOnly = True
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
        'PrivatDataGridViewCheckBoxColumn
        '
        Me.PrivatDataGridViewCheckBoxColumn.DataPropertyName = "Privat"
        resources.ApplyResources(Me.PrivatDataGridViewCheckBoxColumn, "PrivatDataGridViewCheckBoxColumn")
        Me.PrivatDataGridViewCheckBoxColumn.Name = "PrivatDataGridViewCheckBoxColumn"
        Me.PrivatDataGridViewCheckBoxColumn.ReadOnly = True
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
        'AnlageDatDataGridViewTextBoxColumn
        '
        Me.AnlageDatDataGridViewTextBoxColumn.DataPropertyName = "AnlageDat"
        resources.ApplyResources(Me.AnlageDatDataGridViewTextBoxColumn, "AnlageDatDataGridViewTextBoxColumn")
        Me.AnlageDatDataGridViewTextBoxColumn.Name = "AnlageDatDataGridViewTextBoxColumn"
        Me.AnlageDatDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AnlageUsrDataGridViewTextBoxColumn
        '
        Me.AnlageUsrDataGridViewTextBoxColumn.DataPropertyName = "AnlageUsr"
        resources.ApplyResources(Me.AnlageUsrDataGridViewTextBoxColumn, "AnlageUsrDataGridViewTextBoxColumn")
        Me.AnlageUsrDataGridViewTextBoxColumn.Name = "AnlageUsrDataGridViewTextBoxColumn"
        Me.AnlageUsrDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AenderDatDataGridViewTextBoxColumn
        '
        Me.AenderDatDataGridViewTextBoxColumn.DataPropertyName = "AenderDat"
        resources.ApplyResources(Me.AenderDatDataGridViewTextBoxColumn, "AenderDatDataGridViewTextBoxColumn")
        Me.AenderDatDataGridViewTextBoxColumn.Name = "AenderDatDataGridViewTextBoxColumn"
        Me.AenderDatDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AenderUsrDataGridViewTextBoxColumn
        '
        Me.AenderUsrDataGridViewTextBoxColumn.DataPropertyName = "AenderUsr"
        resources.ApplyResources(Me.AenderUsrDataGridViewTextBoxColumn, "AenderUsrDataGridViewTextBoxColumn")
        Me.AenderUsrDataGridViewTextBoxColumn.Name = "AenderUsrDataGridViewTextBoxColumn"
        Me.AenderUsrDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TabControl1
        '
        Me.TabControl1.AccessibleDescription = Nothing
        Me.TabControl1.AccessibleName = Nothing
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.BackgroundImage = Nothing
        Me.TabControl1.Controls.Add(Me.TabPageGeneral)
        Me.TabControl1.Controls.Add(Me.TabPagePersonal)
        Me.TabControl1.Controls.Add(Me.TabPageMisc)
        Me.TabControl1.Font = Nothing
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPageGeneral
        '
        Me.TabPageGeneral.AccessibleDescription = Nothing
        Me.TabPageGeneral.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPageGeneral, "TabPageGeneral")
        Me.TabPageGeneral.BackColor = System.Drawing.Color.Transparent
        Me.TabPageGeneral.BackgroundImage = Nothing
        Me.TabPageGeneral.Controls.Add(Me.lbAender)
        Me.TabPageGeneral.Controls.Add(Me.tbAenderUsr)
        Me.TabPageGeneral.Controls.Add(Me.tbAenderDat)
        Me.TabPageGeneral.Controls.Add(Me.lbAnlage)
        Me.TabPageGeneral.Controls.Add(Me.tbAnlageUsr)
        Me.TabPageGeneral.Controls.Add(Me.tbAnlageDat)
        Me.TabPageGeneral.Controls.Add(Me.gbAddresses)
        Me.TabPageGeneral.Controls.Add(Me.gbPhoneNumbers)
        Me.TabPageGeneral.Controls.Add(Me.GroupBoxInternet)
        Me.TabPageGeneral.Controls.Add(Me.GroupBoxName)
        Me.TabPageGeneral.Controls.Add(Me.AdrIdTextBox)
        Me.TabPageGeneral.Controls.Add(Me.PrivatCheckBox)
        Me.TabPageGeneral.Controls.Add(Me.PanelVerdeckteFelder)
        Me.TabPageGeneral.Font = Nothing
        Me.TabPageGeneral.Name = "TabPageGeneral"
        Me.TabPageGeneral.UseVisualStyleBackColor = True
        '
        'lbAender
        '
        Me.lbAender.AccessibleDescription = Nothing
        Me.lbAender.AccessibleName = Nothing
        resources.ApplyResources(Me.lbAender, "lbAender")
        Me.lbAender.Name = "lbAender"
        '
        'tbAenderUsr
        '
        Me.tbAenderUsr.AccessibleDescription = Nothing
        Me.tbAenderUsr.AccessibleName = Nothing
        resources.ApplyResources(Me.tbAenderUsr, "tbAenderUsr")
        Me.tbAenderUsr.BackgroundImage = Nothing
        Me.tbAenderUsr.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "AenderUsr", True))
        Me.tbAenderUsr.Name = "tbAenderUsr"
        Me.tbAenderUsr.ReadOnly = True
        '
        'tbAenderDat
        '
        Me.tbAenderDat.AccessibleDescription = Nothing
        Me.tbAenderDat.AccessibleName = Nothing
        resources.ApplyResources(Me.tbAenderDat, "tbAenderDat")
        Me.tbAenderDat.BackgroundImage = Nothing
        Me.tbAenderDat.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "AenderDat", True))
        Me.tbAenderDat.Name = "tbAenderDat"
        Me.tbAenderDat.ReadOnly = True
        '
        'lbAnlage
        '
        Me.lbAnlage.AccessibleDescription = Nothing
        Me.lbAnlage.AccessibleName = Nothing
        resources.ApplyResources(Me.lbAnlage, "lbAnlage")
        Me.lbAnlage.Name = "lbAnlage"
        '
        'tbAnlageUsr
        '
        Me.tbAnlageUsr.AccessibleDescription = Nothing
        Me.tbAnlageUsr.AccessibleName = Nothing
        resources.ApplyResources(Me.tbAnlageUsr, "tbAnlageUsr")
        Me.tbAnlageUsr.BackgroundImage = Nothing
        Me.tbAnlageUsr.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "AnlageUsr", True))
        Me.tbAnlageUsr.Name = "tbAnlageUsr"
        Me.tbAnlageUsr.ReadOnly = True
        '
        'tbAnlageDat
        '
        Me.tbAnlageDat.AccessibleDescription = Nothing
        Me.tbAnlageDat.AccessibleName = Nothing
        resources.ApplyResources(Me.tbAnlageDat, "tbAnlageDat")
        Me.tbAnlageDat.BackgroundImage = Nothing
        Me.tbAnlageDat.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "AnlageDat", True))
        Me.tbAnlageDat.Name = "tbAnlageDat"
        Me.tbAnlageDat.ReadOnly = True
        '
        'gbAddresses
        '
        Me.gbAddresses.AccessibleDescription = Nothing
        Me.gbAddresses.AccessibleName = Nothing
        resources.ApplyResources(Me.gbAddresses, "gbAddresses")
        Me.gbAddresses.BackgroundImage = Nothing
        Me.gbAddresses.Controls.Add(Me.cbAdr)
        Me.gbAddresses.Controls.Add(Me.tbAdr)
        Me.gbAddresses.Controls.Add(Me.bnAdr)
        Me.gbAddresses.Font = Nothing
        Me.gbAddresses.Name = "gbAddresses"
        Me.gbAddresses.TabStop = False
        '
        'cbAdr
        '
        Me.cbAdr.AccessibleDescription = Nothing
        Me.cbAdr.AccessibleName = Nothing
        resources.ApplyResources(Me.cbAdr, "cbAdr")
        Me.cbAdr.BackgroundImage = Nothing
        Me.cbAdr.DropDownWidth = 70
        Me.cbAdr.Font = Nothing
        Me.cbAdr.FormattingEnabled = True
        Me.cbAdr.Items.AddRange(New Object() {resources.GetString("cbAdr.Items"), resources.GetString("cbAdr.Items1"), resources.GetString("cbAdr.Items2")})
        Me.cbAdr.Name = "cbAdr"
        Me.cbAdr.TabStop = False
        '
        'tbAdr
        '
        Me.tbAdr.AccessibleDescription = Nothing
        Me.tbAdr.AccessibleName = Nothing
        resources.ApplyResources(Me.tbAdr, "tbAdr")
        Me.tbAdr.BackColor = System.Drawing.SystemColors.Window
        Me.tbAdr.BackgroundImage = Nothing
        Me.tbAdr.Font = Nothing
        Me.tbAdr.Name = "tbAdr"
        Me.tbAdr.ReadOnly = True
        Me.tbAdr.TabStop = False
        '
        'bnAdr
        '
        Me.bnAdr.AccessibleDescription = Nothing
        Me.bnAdr.AccessibleName = Nothing
        resources.ApplyResources(Me.bnAdr, "bnAdr")
        Me.bnAdr.BackgroundImage = Nothing
        Me.bnAdr.Font = Nothing
        Me.bnAdr.Name = "bnAdr"
        Me.bnAdr.UseVisualStyleBackColor = True
        '
        'gbPhoneNumbers
        '
        Me.gbPhoneNumbers.AccessibleDescription = Nothing
        Me.gbPhoneNumbers.AccessibleName = Nothing
        resources.ApplyResources(Me.gbPhoneNumbers, "gbPhoneNumbers")
        Me.gbPhoneNumbers.BackgroundImage = Nothing
        Me.gbPhoneNumbers.Controls.Add(Me.cbTelefon4)
        Me.gbPhoneNumbers.Controls.Add(Me.cbTelefon3)
        Me.gbPhoneNumbers.Controls.Add(Me.cbTelefon2)
        Me.gbPhoneNumbers.Controls.Add(Me.cbTelefon1)
        Me.gbPhoneNumbers.Controls.Add(Me.tbTelefon4)
        Me.gbPhoneNumbers.Controls.Add(Me.tbTelefon3)
        Me.gbPhoneNumbers.Controls.Add(Me.tbTelefon2)
        Me.gbPhoneNumbers.Controls.Add(Me.tbTelefon1)
        Me.gbPhoneNumbers.Controls.Add(Me.bnTelefon4)
        Me.gbPhoneNumbers.Controls.Add(Me.bnTelefon3)
        Me.gbPhoneNumbers.Controls.Add(Me.bnTelefon2)
        Me.gbPhoneNumbers.Controls.Add(Me.bnTelefon1)
        Me.gbPhoneNumbers.Font = Nothing
        Me.gbPhoneNumbers.Name = "gbPhoneNumbers"
        Me.gbPhoneNumbers.TabStop = False
        '
        'cbTelefon4
        '
        Me.cbTelefon4.AccessibleDescription = Nothing
        Me.cbTelefon4.AccessibleName = Nothing
        resources.ApplyResources(Me.cbTelefon4, "cbTelefon4")
        Me.cbTelefon4.BackgroundImage = Nothing
        Me.cbTelefon4.DropDownHeight = 210
        Me.cbTelefon4.DropDownWidth = 100
        Me.cbTelefon4.Font = Nothing
        Me.cbTelefon4.FormattingEnabled = True
        Me.cbTelefon4.Items.AddRange(New Object() {resources.GetString("cbTelefon4.Items"), resources.GetString("cbTelefon4.Items1"), resources.GetString("cbTelefon4.Items2"), resources.GetString("cbTelefon4.Items3"), resources.GetString("cbTelefon4.Items4"), resources.GetString("cbTelefon4.Items5"), resources.GetString("cbTelefon4.Items6"), resources.GetString("cbTelefon4.Items7"), resources.GetString("cbTelefon4.Items8"), resources.GetString("cbTelefon4.Items9"), resources.GetString("cbTelefon4.Items10"), resources.GetString("cbTelefon4.Items11"), resources.GetString("cbTelefon4.Items12"), resources.GetString("cbTelefon4.Items13")})
        Me.cbTelefon4.Name = "cbTelefon4"
        Me.cbTelefon4.TabStop = False
        '
        'cbTelefon3
        '
        Me.cbTelefon3.AccessibleDescription = Nothing
        Me.cbTelefon3.AccessibleName = Nothing
        resources.ApplyResources(Me.cbTelefon3, "cbTelefon3")
        Me.cbTelefon3.BackgroundImage = Nothing
        Me.cbTelefon3.DropDownHeight = 210
        Me.cbTelefon3.DropDownWidth = 100
        Me.cbTelefon3.Font = Nothing
        Me.cbTelefon3.FormattingEnabled = True
        Me.cbTelefon3.Items.AddRange(New Object() {resources.GetString("cbTelefon3.Items"), resources.GetString("cbTelefon3.Items1"), resources.GetString("cbTelefon3.Items2"), resources.GetString("cbTelefon3.Items3"), resources.GetString("cbTelefon3.Items4"), resources.GetString("cbTelefon3.Items5"), resources.GetString("cbTelefon3.Items6"), resources.GetString("cbTelefon3.Items7"), resources.GetString("cbTelefon3.Items8"), resources.GetString("cbTelefon3.Items9"), resources.GetString("cbTelefon3.Items10"), resources.GetString("cbTelefon3.Items11"), resources.GetString("cbTelefon3.Items12"), resources.GetString("cbTelefon3.Items13")})
        Me.cbTelefon3.Name = "cbTelefon3"
        Me.cbTelefon3.TabStop = False
        '
        'cbTelefon2
        '
        Me.cbTelefon2.AccessibleDescription = Nothing
        Me.cbTelefon2.AccessibleName = Nothing
        resources.ApplyResources(Me.cbTelefon2, "cbTelefon2")
        Me.cbTelefon2.BackgroundImage = Nothing
        Me.cbTelefon2.DropDownHeight = 210
        Me.cbTelefon2.DropDownWidth = 100
        Me.cbTelefon2.Font = Nothing
        Me.cbTelefon2.FormattingEnabled = True
        Me.cbTelefon2.Items.AddRange(New Object() {resources.GetString("cbTelefon2.Items"), resources.GetString("cbTelefon2.Items1"), resources.GetString("cbTelefon2.Items2"), resources.GetString("cbTelefon2.Items3"), resources.GetString("cbTelefon2.Items4"), resources.GetString("cbTelefon2.Items5"), resources.GetString("cbTelefon2.Items6"), resources.GetString("cbTelefon2.Items7"), resources.GetString("cbTelefon2.Items8"), resources.GetString("cbTelefon2.Items9"), resources.GetString("cbTelefon2.Items10"), resources.GetString("cbTelefon2.Items11"), resources.GetString("cbTelefon2.Items12"), resources.GetString("cbTelefon2.Items13")})
        Me.cbTelefon2.Name = "cbTelefon2"
        Me.cbTelefon2.TabStop = False
        '
        'cbTelefon1
        '
        Me.cbTelefon1.AccessibleDescription = Nothing
        Me.cbTelefon1.AccessibleName = Nothing
        resources.ApplyResources(Me.cbTelefon1, "cbTelefon1")
        Me.cbTelefon1.BackgroundImage = Nothing
        Me.cbTelefon1.DropDownHeight = 210
        Me.cbTelefon1.DropDownWidth = 100
        Me.cbTelefon1.Font = Nothing
        Me.cbTelefon1.FormattingEnabled = True
        Me.cbTelefon1.Items.AddRange(New Object() {resources.GetString("cbTelefon1.Items"), resources.GetString("cbTelefon1.Items1"), resources.GetString("cbTelefon1.Items2"), resources.GetString("cbTelefon1.Items3"), resources.GetString("cbTelefon1.Items4"), resources.GetString("cbTelefon1.Items5"), resources.GetString("cbTelefon1.Items6"), resources.GetString("cbTelefon1.Items7"), resources.GetString("cbTelefon1.Items8"), resources.GetString("cbTelefon1.Items9"), resources.GetString("cbTelefon1.Items10"), resources.GetString("cbTelefon1.Items11"), resources.GetString("cbTelefon1.Items12"), resources.GetString("cbTelefon1.Items13")})
        Me.cbTelefon1.Name = "cbTelefon1"
        Me.cbTelefon1.TabStop = False
        '
        'tbTelefon4
        '
        Me.tbTelefon4.AccessibleDescription = Nothing
        Me.tbTelefon4.AccessibleName = Nothing
        resources.ApplyResources(Me.tbTelefon4, "tbTelefon4")
        Me.tbTelefon4.BackColor = System.Drawing.SystemColors.Window
        Me.tbTelefon4.BackgroundImage = Nothing
        Me.tbTelefon4.Font = Nothing
        Me.tbTelefon4.Name = "tbTelefon4"
        Me.tbTelefon4.TabStop = False
        '
        'tbTelefon3
        '
        Me.tbTelefon3.AccessibleDescription = Nothing
        Me.tbTelefon3.AccessibleName = Nothing
        resources.ApplyResources(Me.tbTelefon3, "tbTelefon3")
        Me.tbTelefon3.BackColor = System.Drawing.SystemColors.Window
        Me.tbTelefon3.BackgroundImage = Nothing
        Me.tbTelefon3.Font = Nothing
        Me.tbTelefon3.Name = "tbTelefon3"
        Me.tbTelefon3.TabStop = False
        '
        'tbTelefon2
        '
        Me.tbTelefon2.AccessibleDescription = Nothing
        Me.tbTelefon2.AccessibleName = Nothing
        resources.ApplyResources(Me.tbTelefon2, "tbTelefon2")
        Me.tbTelefon2.BackColor = System.Drawing.SystemColors.Window
        Me.tbTelefon2.BackgroundImage = Nothing
        Me.tbTelefon2.Font = Nothing
        Me.tbTelefon2.Name = "tbTelefon2"
        Me.tbTelefon2.TabStop = False
        '
        'tbTelefon1
        '
        Me.tbTelefon1.AccessibleDescription = Nothing
        Me.tbTelefon1.AccessibleName = Nothing
        resources.ApplyResources(Me.tbTelefon1, "tbTelefon1")
        Me.tbTelefon1.BackColor = System.Drawing.SystemColors.Window
        Me.tbTelefon1.BackgroundImage = Nothing
        Me.tbTelefon1.Font = Nothing
        Me.tbTelefon1.Name = "tbTelefon1"
        Me.tbTelefon1.TabStop = False
        '
        'bnTelefon4
        '
        Me.bnTelefon4.AccessibleDescription = Nothing
        Me.bnTelefon4.AccessibleName = Nothing
        resources.ApplyResources(Me.bnTelefon4, "bnTelefon4")
        Me.bnTelefon4.BackgroundImage = Nothing
        Me.bnTelefon4.Font = Nothing
        Me.bnTelefon4.Name = "bnTelefon4"
        Me.bnTelefon4.UseVisualStyleBackColor = True
        '
        'bnTelefon3
        '
        Me.bnTelefon3.AccessibleDescription = Nothing
        Me.bnTelefon3.AccessibleName = Nothing
        resources.ApplyResources(Me.bnTelefon3, "bnTelefon3")
        Me.bnTelefon3.BackgroundImage = Nothing
        Me.bnTelefon3.Font = Nothing
        Me.bnTelefon3.Name = "bnTelefon3"
        Me.bnTelefon3.UseVisualStyleBackColor = True
        '
        'bnTelefon2
        '
        Me.bnTelefon2.AccessibleDescription = Nothing
        Me.bnTelefon2.AccessibleName = Nothing
        resources.ApplyResources(Me.bnTelefon2, "bnTelefon2")
        Me.bnTelefon2.BackgroundImage = Nothing
        Me.bnTelefon2.Font = Nothing
        Me.bnTelefon2.Name = "bnTelefon2"
        Me.bnTelefon2.UseVisualStyleBackColor = True
        '
        'bnTelefon1
        '
        Me.bnTelefon1.AccessibleDescription = Nothing
        Me.bnTelefon1.AccessibleName = Nothing
        resources.ApplyResources(Me.bnTelefon1, "bnTelefon1")
        Me.bnTelefon1.BackgroundImage = Nothing
        Me.bnTelefon1.Font = Nothing
        Me.bnTelefon1.Name = "bnTelefon1"
        Me.bnTelefon1.UseVisualStyleBackColor = True
        '
        'GroupBoxInternet
        '
        Me.GroupBoxInternet.AccessibleDescription = Nothing
        Me.GroupBoxInternet.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxInternet, "GroupBoxInternet")
        Me.GroupBoxInternet.BackgroundImage = Nothing
        Me.GroupBoxInternet.Controls.Add(Me.Email2AdresseTextBox)
        Me.GroupBoxInternet.Controls.Add(Me.WebseiteTextBox)
        Me.GroupBoxInternet.Controls.Add(Label10)
        Me.GroupBoxInternet.Controls.Add(Me.EmailAdresseTextBox)
        Me.GroupBoxInternet.Controls.Add(Label7)
        Me.GroupBoxInternet.Controls.Add(Label14)
        Me.GroupBoxInternet.Controls.Add(Me.Email3AdresseTextBox1)
        Me.GroupBoxInternet.Controls.Add(Label3)
        Me.GroupBoxInternet.Font = Nothing
        Me.GroupBoxInternet.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBoxInternet.Name = "GroupBoxInternet"
        Me.GroupBoxInternet.TabStop = False
        '
        'Email2AdresseTextBox
        '
        Me.Email2AdresseTextBox.AccessibleDescription = Nothing
        Me.Email2AdresseTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.Email2AdresseTextBox, "Email2AdresseTextBox")
        Me.Email2AdresseTextBox.BackgroundImage = Nothing
        Me.Email2AdresseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "Email2Adresse", True))
        Me.Email2AdresseTextBox.Font = Nothing
        Me.Email2AdresseTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Email2AdresseTextBox.Name = "Email2AdresseTextBox"
        '
        'WebseiteTextBox
        '
        Me.WebseiteTextBox.AccessibleDescription = Nothing
        Me.WebseiteTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.WebseiteTextBox, "WebseiteTextBox")
        Me.WebseiteTextBox.BackgroundImage = Nothing
        Me.WebseiteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "Webseite", True))
        Me.WebseiteTextBox.Font = Nothing
        Me.WebseiteTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WebseiteTextBox.Name = "WebseiteTextBox"
        '
        'EmailAdresseTextBox
        '
        Me.EmailAdresseTextBox.AccessibleDescription = Nothing
        Me.EmailAdresseTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.EmailAdresseTextBox, "EmailAdresseTextBox")
        Me.EmailAdresseTextBox.BackgroundImage = Nothing
        Me.EmailAdresseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "EmailAdresse", True))
        Me.EmailAdresseTextBox.Font = Nothing
        Me.EmailAdresseTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EmailAdresseTextBox.Name = "EmailAdresseTextBox"
        '
        'Email3AdresseTextBox1
        '
        Me.Email3AdresseTextBox1.AccessibleDescription = Nothing
        Me.Email3AdresseTextBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.Email3AdresseTextBox1, "Email3AdresseTextBox1")
        Me.Email3AdresseTextBox1.BackgroundImage = Nothing
        Me.Email3AdresseTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "Email3Adresse", True))
        Me.Email3AdresseTextBox1.Font = Nothing
        Me.Email3AdresseTextBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Email3AdresseTextBox1.Name = "Email3AdresseTextBox1"
        '
        'GroupBoxName
        '
        Me.GroupBoxName.AccessibleDescription = Nothing
        Me.GroupBoxName.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxName, "GroupBoxName")
        Me.GroupBoxName.BackgroundImage = Nothing
        Me.GroupBoxName.Controls.Add(Me.AnredeComboBox)
        Me.GroupBoxName.Controls.Add(Me.SuffixComboBox)
        Me.GroupBoxName.Controls.Add(Label11)
        Me.GroupBoxName.Controls.Add(Label16)
        Me.GroupBoxName.Controls.Add(Me.WeitereVornamenTextBox)
        Me.GroupBoxName.Controls.Add(Label13)
        Me.GroupBoxName.Controls.Add(Me.VornameTextBox)
        Me.GroupBoxName.Controls.Add(Me.SuchbegriffComboBox)
        Me.GroupBoxName.Controls.Add(Label5)
        Me.GroupBoxName.Controls.Add(Label9)
        Me.GroupBoxName.Controls.Add(Label6)
        Me.GroupBoxName.Controls.Add(Me.NachnameTextBox)
        Me.GroupBoxName.Controls.Add(Me.PositionTextBox)
        Me.GroupBoxName.Controls.Add(Label31)
        Me.GroupBoxName.Controls.Add(Label4)
        Me.GroupBoxName.Controls.Add(Me.tbName)
        Me.GroupBoxName.Controls.Add(Me.FirmaTextBox)
        Me.GroupBoxName.Controls.Add(Label12)
        Me.GroupBoxName.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBoxName.Font = Nothing
        Me.GroupBoxName.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBoxName.Name = "GroupBoxName"
        Me.GroupBoxName.TabStop = False
        '
        'AnredeComboBox
        '
        Me.AnredeComboBox.AccessibleDescription = Nothing
        Me.AnredeComboBox.AccessibleName = Nothing
        resources.ApplyResources(Me.AnredeComboBox, "AnredeComboBox")
        Me.AnredeComboBox.BackgroundImage = Nothing
        Me.AnredeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "Anrede", True))
        Me.AnredeComboBox.Font = Nothing
        Me.AnredeComboBox.FormattingEnabled = True
        Me.AnredeComboBox.Items.AddRange(New Object() {resources.GetString("AnredeComboBox.Items"), resources.GetString("AnredeComboBox.Items1"), resources.GetString("AnredeComboBox.Items2"), resources.GetString("AnredeComboBox.Items3"), resources.GetString("AnredeComboBox.Items4"), resources.GetString("AnredeComboBox.Items5")})
        Me.AnredeComboBox.Name = "AnredeComboBox"
        '
        'SuffixComboBox
        '
        Me.SuffixComboBox.AccessibleDescription = Nothing
        Me.SuffixComboBox.AccessibleName = Nothing
        resources.ApplyResources(Me.SuffixComboBox, "SuffixComboBox")
        Me.SuffixComboBox.BackgroundImage = Nothing
        Me.SuffixComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "Suffix", True))
        Me.SuffixComboBox.Font = Nothing
        Me.SuffixComboBox.FormattingEnabled = True
        Me.SuffixComboBox.Items.AddRange(New Object() {resources.GetString("SuffixComboBox.Items"), resources.GetString("SuffixComboBox.Items1")})
        Me.SuffixComboBox.Name = "SuffixComboBox"
        '
        'WeitereVornamenTextBox
        '
        Me.WeitereVornamenTextBox.AccessibleDescription = Nothing
        Me.WeitereVornamenTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.WeitereVornamenTextBox, "WeitereVornamenTextBox")
        Me.WeitereVornamenTextBox.BackgroundImage = Nothing
        Me.WeitereVornamenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "WeitereVornamen", True))
        Me.WeitereVornamenTextBox.Font = Nothing
        Me.WeitereVornamenTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WeitereVornamenTextBox.Name = "WeitereVornamenTextBox"
        '
        'VornameTextBox
        '
        Me.VornameTextBox.AccessibleDescription = Nothing
        Me.VornameTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.VornameTextBox, "VornameTextBox")
        Me.VornameTextBox.BackgroundImage = Nothing
        Me.VornameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "Vorname", True))
        Me.VornameTextBox.Font = Nothing
        Me.VornameTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.VornameTextBox.Name = "VornameTextBox"
        '
        'SuchbegriffComboBox
        '
        Me.SuchbegriffComboBox.AccessibleDescription = Nothing
        Me.SuchbegriffComboBox.AccessibleName = Nothing
        resources.ApplyResources(Me.SuchbegriffComboBox, "SuchbegriffComboBox")
        Me.SuchbegriffComboBox.BackgroundImage = Nothing
        Me.SuchbegriffComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "Suchbegriff", True))
        Me.SuchbegriffComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SuchbegriffComboBox.FormattingEnabled = True
        Me.SuchbegriffComboBox.Name = "SuchbegriffComboBox"
        '
        'NachnameTextBox
        '
        Me.NachnameTextBox.AccessibleDescription = Nothing
        Me.NachnameTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.NachnameTextBox, "NachnameTextBox")
        Me.NachnameTextBox.BackgroundImage = Nothing
        Me.NachnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "Nachname", True))
        Me.NachnameTextBox.Font = Nothing
        Me.NachnameTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NachnameTextBox.Name = "NachnameTextBox"
        '
        'PositionTextBox
        '
        Me.PositionTextBox.AccessibleDescription = Nothing
        Me.PositionTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.PositionTextBox, "PositionTextBox")
        Me.PositionTextBox.BackgroundImage = Nothing
        Me.PositionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "Position", True))
        Me.PositionTextBox.Font = Nothing
        Me.PositionTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PositionTextBox.Name = "PositionTextBox"
        '
        'tbName
        '
        Me.tbName.AccessibleDescription = Nothing
        Me.tbName.AccessibleName = Nothing
        resources.ApplyResources(Me.tbName, "tbName")
        Me.tbName.BackColor = System.Drawing.SystemColors.Window
        Me.tbName.BackgroundImage = Nothing
        Me.tbName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbName.Font = Nothing
        Me.tbName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tbName.Name = "tbName"
        Me.tbName.ReadOnly = True
        Me.tbName.TabStop = False
        '
        'FirmaTextBox
        '
        Me.FirmaTextBox.AccessibleDescription = Nothing
        Me.FirmaTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.FirmaTextBox, "FirmaTextBox")
        Me.FirmaTextBox.BackgroundImage = Nothing
        Me.FirmaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "Firma", True))
        Me.FirmaTextBox.Font = Nothing
        Me.FirmaTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FirmaTextBox.Name = "FirmaTextBox"
        '
        'AdrIdTextBox
        '
        Me.AdrIdTextBox.AccessibleDescription = Nothing
        Me.AdrIdTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.AdrIdTextBox, "AdrIdTextBox")
        Me.AdrIdTextBox.BackgroundImage = Nothing
        Me.AdrIdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "AdrId", True))
        Me.AdrIdTextBox.Name = "AdrIdTextBox"
        '
        'PrivatCheckBox
        '
        Me.PrivatCheckBox.AccessibleDescription = Nothing
        Me.PrivatCheckBox.AccessibleName = Nothing
        resources.ApplyResources(Me.PrivatCheckBox, "PrivatCheckBox")
        Me.PrivatCheckBox.BackgroundImage = Nothing
        Me.PrivatCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TbSuccAdrBindingSource, "Privat", True))
        Me.PrivatCheckBox.Font = Nothing
        Me.PrivatCheckBox.Name = "PrivatCheckBox"
        '
        'PanelVerdeckteFelder
        '
        Me.PanelVerdeckteFelder.AccessibleDescription = Nothing
        Me.PanelVerdeckteFelder.AccessibleName = Nothing
        resources.ApplyResources(Me.PanelVerdeckteFelder, "PanelVerdeckteFelder")
        Me.PanelVerdeckteFelder.BackgroundImage = Nothing
        Me.PanelVerdeckteFelder.Controls.Add(Me.HauptTelefonTextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.ISDNTextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.bnFilter2)
        Me.PanelVerdeckteFelder.Controls.Add(Me.PagerTextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.FaxPrivatTextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.TelefonAssistentTextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.TelefonPrivat2TextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.TelefonPrivatTextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.Email3AdresseTextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.AutotelefonTextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.Mobiltelefon2TextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.MobiltelefonTextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.WeiteresTelefonTextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.WeiteresFaxTextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.FaxGeschaeftTextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.TelefonZentraleGeschaeftTextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.TelefonGeschaeftTextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.TelefonGeschaeft2TextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.WeitereStrasse3TextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.WeitereStrasse2TextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.StrassePrivat3TextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.StrasseGeschaeft3TextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.WeiteresLandTextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.WeitererOrtTextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.WeiterePLZTextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.WeitereRegionTextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.WeitereStrasseTextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.LandPrivatTextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.OrtPrivatTextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.PLZPrivatTextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.RegionPrivatTextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.StrassePrivat2TextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.StrassePrivatTextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.LandGeschaeftTextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.OrtGeschaeftTextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.PLZGeschaeftTextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.RegionGeschaeftTextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.StrasseGeschaeft2TextBox)
        Me.PanelVerdeckteFelder.Controls.Add(Me.StrasseGeschaeftTextBox)
        Me.PanelVerdeckteFelder.Font = Nothing
        Me.PanelVerdeckteFelder.Name = "PanelVerdeckteFelder"
        '
        'HauptTelefonTextBox
        '
        Me.HauptTelefonTextBox.AccessibleDescription = Nothing
        Me.HauptTelefonTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.HauptTelefonTextBox, "HauptTelefonTextBox")
        Me.HauptTelefonTextBox.BackgroundImage = Nothing
        Me.HauptTelefonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "HauptTelefon", True))
        Me.HauptTelefonTextBox.Font = Nothing
        Me.HauptTelefonTextBox.Name = "HauptTelefonTextBox"
        '
        'ISDNTextBox
        '
        Me.ISDNTextBox.AccessibleDescription = Nothing
        Me.ISDNTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.ISDNTextBox, "ISDNTextBox")
        Me.ISDNTextBox.BackgroundImage = Nothing
        Me.ISDNTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "ISDN", True))
        Me.ISDNTextBox.Font = Nothing
        Me.ISDNTextBox.Name = "ISDNTextBox"
        '
        'bnFilter2
        '
        Me.bnFilter2.AccessibleDescription = Nothing
        Me.bnFilter2.AccessibleName = Nothing
        resources.ApplyResources(Me.bnFilter2, "bnFilter2")
        Me.bnFilter2.BackgroundImage = Nothing
        Me.bnFilter2.Font = Nothing
        Me.bnFilter2.Name = "bnFilter2"
        Me.bnFilter2.TabStop = False
        Me.bnFilter2.UseVisualStyleBackColor = True
        '
        'PagerTextBox
        '
        Me.PagerTextBox.AccessibleDescription = Nothing
        Me.PagerTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.PagerTextBox, "PagerTextBox")
        Me.PagerTextBox.BackgroundImage = Nothing
        Me.PagerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PagerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "Pager", True))
        Me.PagerTextBox.Font = Nothing
        Me.PagerTextBox.Name = "PagerTextBox"
        Me.PagerTextBox.ReadOnly = True
        Me.PagerTextBox.TabStop = False
        '
        'FaxPrivatTextBox
        '
        Me.FaxPrivatTextBox.AccessibleDescription = Nothing
        Me.FaxPrivatTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.FaxPrivatTextBox, "FaxPrivatTextBox")
        Me.FaxPrivatTextBox.BackgroundImage = Nothing
        Me.FaxPrivatTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FaxPrivatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "FaxPrivat", True))
        Me.FaxPrivatTextBox.Font = Nothing
        Me.FaxPrivatTextBox.Name = "FaxPrivatTextBox"
        Me.FaxPrivatTextBox.ReadOnly = True
        Me.FaxPrivatTextBox.TabStop = False
        '
        'TelefonAssistentTextBox
        '
        Me.TelefonAssistentTextBox.AccessibleDescription = Nothing
        Me.TelefonAssistentTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.TelefonAssistentTextBox, "TelefonAssistentTextBox")
        Me.TelefonAssistentTextBox.BackgroundImage = Nothing
        Me.TelefonAssistentTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TelefonAssistentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "TelefonAssistent", True))
        Me.TelefonAssistentTextBox.Font = Nothing
        Me.TelefonAssistentTextBox.Name = "TelefonAssistentTextBox"
        Me.TelefonAssistentTextBox.ReadOnly = True
        Me.TelefonAssistentTextBox.TabStop = False
        '
        'TelefonPrivat2TextBox
        '
        Me.TelefonPrivat2TextBox.AccessibleDescription = Nothing
        Me.TelefonPrivat2TextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.TelefonPrivat2TextBox, "TelefonPrivat2TextBox")
        Me.TelefonPrivat2TextBox.BackgroundImage = Nothing
        Me.TelefonPrivat2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TelefonPrivat2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "TelefonPrivat2", True))
        Me.TelefonPrivat2TextBox.Font = Nothing
        Me.TelefonPrivat2TextBox.Name = "TelefonPrivat2TextBox"
        Me.TelefonPrivat2TextBox.ReadOnly = True
        Me.TelefonPrivat2TextBox.TabStop = False
        '
        'TelefonPrivatTextBox
        '
        Me.TelefonPrivatTextBox.AccessibleDescription = Nothing
        Me.TelefonPrivatTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.TelefonPrivatTextBox, "TelefonPrivatTextBox")
        Me.TelefonPrivatTextBox.BackgroundImage = Nothing
        Me.TelefonPrivatTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TelefonPrivatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "TelefonPrivat", True))
        Me.TelefonPrivatTextBox.Font = Nothing
        Me.TelefonPrivatTextBox.Name = "TelefonPrivatTextBox"
        Me.TelefonPrivatTextBox.ReadOnly = True
        Me.TelefonPrivatTextBox.TabStop = False
        '
        'Email3AdresseTextBox
        '
        Me.Email3AdresseTextBox.AccessibleDescription = Nothing
        Me.Email3AdresseTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.Email3AdresseTextBox, "Email3AdresseTextBox")
        Me.Email3AdresseTextBox.BackgroundImage = Nothing
        Me.Email3AdresseTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Email3AdresseTextBox.Name = "Email3AdresseTextBox"
        Me.Email3AdresseTextBox.ReadOnly = True
        Me.Email3AdresseTextBox.TabStop = False
        '
        'AutotelefonTextBox
        '
        Me.AutotelefonTextBox.AccessibleDescription = Nothing
        Me.AutotelefonTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.AutotelefonTextBox, "AutotelefonTextBox")
        Me.AutotelefonTextBox.BackgroundImage = Nothing
        Me.AutotelefonTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AutotelefonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "Autotelefon", True))
        Me.AutotelefonTextBox.Name = "AutotelefonTextBox"
        Me.AutotelefonTextBox.ReadOnly = True
        Me.AutotelefonTextBox.TabStop = False
        '
        'Mobiltelefon2TextBox
        '
        Me.Mobiltelefon2TextBox.AccessibleDescription = Nothing
        Me.Mobiltelefon2TextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.Mobiltelefon2TextBox, "Mobiltelefon2TextBox")
        Me.Mobiltelefon2TextBox.BackgroundImage = Nothing
        Me.Mobiltelefon2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Mobiltelefon2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "Mobiltelefon2", True))
        Me.Mobiltelefon2TextBox.Name = "Mobiltelefon2TextBox"
        Me.Mobiltelefon2TextBox.ReadOnly = True
        Me.Mobiltelefon2TextBox.TabStop = False
        '
        'MobiltelefonTextBox
        '
        Me.MobiltelefonTextBox.AccessibleDescription = Nothing
        Me.MobiltelefonTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.MobiltelefonTextBox, "MobiltelefonTextBox")
        Me.MobiltelefonTextBox.BackgroundImage = Nothing
        Me.MobiltelefonTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MobiltelefonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "Mobiltelefon", True))
        Me.MobiltelefonTextBox.Name = "MobiltelefonTextBox"
        Me.MobiltelefonTextBox.ReadOnly = True
        Me.MobiltelefonTextBox.TabStop = False
        '
        'WeiteresTelefonTextBox
        '
        Me.WeiteresTelefonTextBox.AccessibleDescription = Nothing
        Me.WeiteresTelefonTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.WeiteresTelefonTextBox, "WeiteresTelefonTextBox")
        Me.WeiteresTelefonTextBox.BackgroundImage = Nothing
        Me.WeiteresTelefonTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WeiteresTelefonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "WeiteresTelefon", True))
        Me.WeiteresTelefonTextBox.Name = "WeiteresTelefonTextBox"
        Me.WeiteresTelefonTextBox.ReadOnly = True
        Me.WeiteresTelefonTextBox.TabStop = False
        '
        'WeiteresFaxTextBox
        '
        Me.WeiteresFaxTextBox.AccessibleDescription = Nothing
        Me.WeiteresFaxTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.WeiteresFaxTextBox, "WeiteresFaxTextBox")
        Me.WeiteresFaxTextBox.BackgroundImage = Nothing
        Me.WeiteresFaxTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WeiteresFaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "WeiteresFax", True))
        Me.WeiteresFaxTextBox.Name = "WeiteresFaxTextBox"
        Me.WeiteresFaxTextBox.ReadOnly = True
        Me.WeiteresFaxTextBox.TabStop = False
        '
        'FaxGeschaeftTextBox
        '
        Me.FaxGeschaeftTextBox.AccessibleDescription = Nothing
        Me.FaxGeschaeftTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.FaxGeschaeftTextBox, "FaxGeschaeftTextBox")
        Me.FaxGeschaeftTextBox.BackgroundImage = Nothing
        Me.FaxGeschaeftTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FaxGeschaeftTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "FaxGeschaeft", True))
        Me.FaxGeschaeftTextBox.Name = "FaxGeschaeftTextBox"
        Me.FaxGeschaeftTextBox.ReadOnly = True
        Me.FaxGeschaeftTextBox.TabStop = False
        '
        'TelefonZentraleGeschaeftTextBox
        '
        Me.TelefonZentraleGeschaeftTextBox.AccessibleDescription = Nothing
        Me.TelefonZentraleGeschaeftTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.TelefonZentraleGeschaeftTextBox, "TelefonZentraleGeschaeftTextBox")
        Me.TelefonZentraleGeschaeftTextBox.BackgroundImage = Nothing
        Me.TelefonZentraleGeschaeftTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TelefonZentraleGeschaeftTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "TelefonZentraleGeschaeft", True))
        Me.TelefonZentraleGeschaeftTextBox.Name = "TelefonZentraleGeschaeftTextBox"
        Me.TelefonZentraleGeschaeftTextBox.ReadOnly = True
        Me.TelefonZentraleGeschaeftTextBox.TabStop = False
        '
        'TelefonGeschaeftTextBox
        '
        Me.TelefonGeschaeftTextBox.AccessibleDescription = Nothing
        Me.TelefonGeschaeftTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.TelefonGeschaeftTextBox, "TelefonGeschaeftTextBox")
        Me.TelefonGeschaeftTextBox.BackgroundImage = Nothing
        Me.TelefonGeschaeftTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TelefonGeschaeftTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "TelefonGeschaeft", True))
        Me.TelefonGeschaeftTextBox.Name = "TelefonGeschaeftTextBox"
        Me.TelefonGeschaeftTextBox.ReadOnly = True
        Me.TelefonGeschaeftTextBox.TabStop = False
        '
        'TelefonGeschaeft2TextBox
        '
        Me.TelefonGeschaeft2TextBox.AccessibleDescription = Nothing
        Me.TelefonGeschaeft2TextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.TelefonGeschaeft2TextBox, "TelefonGeschaeft2TextBox")
        Me.TelefonGeschaeft2TextBox.BackgroundImage = Nothing
        Me.TelefonGeschaeft2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TelefonGeschaeft2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "TelefonGeschaeft2", True))
        Me.TelefonGeschaeft2TextBox.Name = "TelefonGeschaeft2TextBox"
        Me.TelefonGeschaeft2TextBox.ReadOnly = True
        Me.TelefonGeschaeft2TextBox.TabStop = False
        '
        'WeitereStrasse3TextBox
        '
        Me.WeitereStrasse3TextBox.AccessibleDescription = Nothing
        Me.WeitereStrasse3TextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.WeitereStrasse3TextBox, "WeitereStrasse3TextBox")
        Me.WeitereStrasse3TextBox.BackgroundImage = Nothing
        Me.WeitereStrasse3TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WeitereStrasse3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "WeitereStrasse3", True))
        Me.WeitereStrasse3TextBox.Font = Nothing
        Me.WeitereStrasse3TextBox.Name = "WeitereStrasse3TextBox"
        Me.WeitereStrasse3TextBox.ReadOnly = True
        Me.WeitereStrasse3TextBox.TabStop = False
        '
        'WeitereStrasse2TextBox
        '
        Me.WeitereStrasse2TextBox.AccessibleDescription = Nothing
        Me.WeitereStrasse2TextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.WeitereStrasse2TextBox, "WeitereStrasse2TextBox")
        Me.WeitereStrasse2TextBox.BackgroundImage = Nothing
        Me.WeitereStrasse2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WeitereStrasse2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "WeitereStrasse2", True))
        Me.WeitereStrasse2TextBox.Font = Nothing
        Me.WeitereStrasse2TextBox.Name = "WeitereStrasse2TextBox"
        Me.WeitereStrasse2TextBox.ReadOnly = True
        Me.WeitereStrasse2TextBox.TabStop = False
        '
        'StrassePrivat3TextBox
        '
        Me.StrassePrivat3TextBox.AccessibleDescription = Nothing
        Me.StrassePrivat3TextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.StrassePrivat3TextBox, "StrassePrivat3TextBox")
        Me.StrassePrivat3TextBox.BackgroundImage = Nothing
        Me.StrassePrivat3TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StrassePrivat3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "StrassePrivat3", True))
        Me.StrassePrivat3TextBox.Font = Nothing
        Me.StrassePrivat3TextBox.Name = "StrassePrivat3TextBox"
        Me.StrassePrivat3TextBox.ReadOnly = True
        Me.StrassePrivat3TextBox.TabStop = False
        '
        'StrasseGeschaeft3TextBox
        '
        Me.StrasseGeschaeft3TextBox.AccessibleDescription = Nothing
        Me.StrasseGeschaeft3TextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.StrasseGeschaeft3TextBox, "StrasseGeschaeft3TextBox")
        Me.StrasseGeschaeft3TextBox.BackgroundImage = Nothing
        Me.StrasseGeschaeft3TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StrasseGeschaeft3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "StrasseGeschaeft3", True))
        Me.StrasseGeschaeft3TextBox.Font = Nothing
        Me.StrasseGeschaeft3TextBox.Name = "StrasseGeschaeft3TextBox"
        Me.StrasseGeschaeft3TextBox.ReadOnly = True
        Me.StrasseGeschaeft3TextBox.TabStop = False
        '
        'WeiteresLandTextBox
        '
        Me.WeiteresLandTextBox.AccessibleDescription = Nothing
        Me.WeiteresLandTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.WeiteresLandTextBox, "WeiteresLandTextBox")
        Me.WeiteresLandTextBox.BackgroundImage = Nothing
        Me.WeiteresLandTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WeiteresLandTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "WeiteresLand", True))
        Me.WeiteresLandTextBox.Font = Nothing
        Me.WeiteresLandTextBox.Name = "WeiteresLandTextBox"
        Me.WeiteresLandTextBox.ReadOnly = True
        Me.WeiteresLandTextBox.TabStop = False
        '
        'WeitererOrtTextBox
        '
        Me.WeitererOrtTextBox.AccessibleDescription = Nothing
        Me.WeitererOrtTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.WeitererOrtTextBox, "WeitererOrtTextBox")
        Me.WeitererOrtTextBox.BackgroundImage = Nothing
        Me.WeitererOrtTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WeitererOrtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "WeitererOrt", True))
        Me.WeitererOrtTextBox.Font = Nothing
        Me.WeitererOrtTextBox.Name = "WeitererOrtTextBox"
        Me.WeitererOrtTextBox.ReadOnly = True
        Me.WeitererOrtTextBox.TabStop = False
        '
        'WeiterePLZTextBox
        '
        Me.WeiterePLZTextBox.AccessibleDescription = Nothing
        Me.WeiterePLZTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.WeiterePLZTextBox, "WeiterePLZTextBox")
        Me.WeiterePLZTextBox.BackgroundImage = Nothing
        Me.WeiterePLZTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WeiterePLZTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "WeiterePLZ", True))
        Me.WeiterePLZTextBox.Font = Nothing
        Me.WeiterePLZTextBox.Name = "WeiterePLZTextBox"
        Me.WeiterePLZTextBox.ReadOnly = True
        Me.WeiterePLZTextBox.TabStop = False
        '
        'WeitereRegionTextBox
        '
        Me.WeitereRegionTextBox.AccessibleDescription = Nothing
        Me.WeitereRegionTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.WeitereRegionTextBox, "WeitereRegionTextBox")
        Me.WeitereRegionTextBox.BackgroundImage = Nothing
        Me.WeitereRegionTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WeitereRegionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "WeitereRegion", True))
        Me.WeitereRegionTextBox.Font = Nothing
        Me.WeitereRegionTextBox.Name = "WeitereRegionTextBox"
        Me.WeitereRegionTextBox.ReadOnly = True
        Me.WeitereRegionTextBox.TabStop = False
        '
        'WeitereStrasseTextBox
        '
        Me.WeitereStrasseTextBox.AccessibleDescription = Nothing
        Me.WeitereStrasseTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.WeitereStrasseTextBox, "WeitereStrasseTextBox")
        Me.WeitereStrasseTextBox.BackgroundImage = Nothing
        Me.WeitereStrasseTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WeitereStrasseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "WeitereStrasse", True))
        Me.WeitereStrasseTextBox.Font = Nothing
        Me.WeitereStrasseTextBox.Name = "WeitereStrasseTextBox"
        Me.WeitereStrasseTextBox.ReadOnly = True
        Me.WeitereStrasseTextBox.TabStop = False
        '
        'LandPrivatTextBox
        '
        Me.LandPrivatTextBox.AccessibleDescription = Nothing
        Me.LandPrivatTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.LandPrivatTextBox, "LandPrivatTextBox")
        Me.LandPrivatTextBox.BackgroundImage = Nothing
        Me.LandPrivatTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LandPrivatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "LandPrivat", True))
        Me.LandPrivatTextBox.Font = Nothing
        Me.LandPrivatTextBox.Name = "LandPrivatTextBox"
        Me.LandPrivatTextBox.ReadOnly = True
        Me.LandPrivatTextBox.TabStop = False
        '
        'OrtPrivatTextBox
        '
        Me.OrtPrivatTextBox.AccessibleDescription = Nothing
        Me.OrtPrivatTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.OrtPrivatTextBox, "OrtPrivatTextBox")
        Me.OrtPrivatTextBox.BackgroundImage = Nothing
        Me.OrtPrivatTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OrtPrivatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "OrtPrivat", True))
        Me.OrtPrivatTextBox.Font = Nothing
        Me.OrtPrivatTextBox.Name = "OrtPrivatTextBox"
        Me.OrtPrivatTextBox.ReadOnly = True
        Me.OrtPrivatTextBox.TabStop = False
        '
        'PLZPrivatTextBox
        '
        Me.PLZPrivatTextBox.AccessibleDescription = Nothing
        Me.PLZPrivatTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.PLZPrivatTextBox, "PLZPrivatTextBox")
        Me.PLZPrivatTextBox.BackgroundImage = Nothing
        Me.PLZPrivatTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PLZPrivatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "PLZPrivat", True))
        Me.PLZPrivatTextBox.Font = Nothing
        Me.PLZPrivatTextBox.Name = "PLZPrivatTextBox"
        Me.PLZPrivatTextBox.ReadOnly = True
        Me.PLZPrivatTextBox.TabStop = False
        '
        'RegionPrivatTextBox
        '
        Me.RegionPrivatTextBox.AccessibleDescription = Nothing
        Me.RegionPrivatTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.RegionPrivatTextBox, "RegionPrivatTextBox")
        Me.RegionPrivatTextBox.BackgroundImage = Nothing
        Me.RegionPrivatTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RegionPrivatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "RegionPrivat", True))
        Me.RegionPrivatTextBox.Font = Nothing
        Me.RegionPrivatTextBox.Name = "RegionPrivatTextBox"
        Me.RegionPrivatTextBox.ReadOnly = True
        Me.RegionPrivatTextBox.TabStop = False
        '
        'StrassePrivat2TextBox
        '
        Me.StrassePrivat2TextBox.AccessibleDescription = Nothing
        Me.StrassePrivat2TextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.StrassePrivat2TextBox, "StrassePrivat2TextBox")
        Me.StrassePrivat2TextBox.BackgroundImage = Nothing
        Me.StrassePrivat2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StrassePrivat2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "StrassePrivat2", True))
        Me.StrassePrivat2TextBox.Font = Nothing
        Me.StrassePrivat2TextBox.Name = "StrassePrivat2TextBox"
        Me.StrassePrivat2TextBox.ReadOnly = True
        Me.StrassePrivat2TextBox.TabStop = False
        '
        'StrassePrivatTextBox
        '
        Me.StrassePrivatTextBox.AccessibleDescription = Nothing
        Me.StrassePrivatTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.StrassePrivatTextBox, "StrassePrivatTextBox")
        Me.StrassePrivatTextBox.BackgroundImage = Nothing
        Me.StrassePrivatTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StrassePrivatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "StrassePrivat", True))
        Me.StrassePrivatTextBox.Font = Nothing
        Me.StrassePrivatTextBox.Name = "StrassePrivatTextBox"
        Me.StrassePrivatTextBox.ReadOnly = True
        Me.StrassePrivatTextBox.TabStop = False
        '
        'LandGeschaeftTextBox
        '
        Me.LandGeschaeftTextBox.AccessibleDescription = Nothing
        Me.LandGeschaeftTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.LandGeschaeftTextBox, "LandGeschaeftTextBox")
        Me.LandGeschaeftTextBox.BackgroundImage = Nothing
        Me.LandGeschaeftTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LandGeschaeftTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "LandGeschaeft", True))
        Me.LandGeschaeftTextBox.Font = Nothing
        Me.LandGeschaeftTextBox.Name = "LandGeschaeftTextBox"
        Me.LandGeschaeftTextBox.ReadOnly = True
        Me.LandGeschaeftTextBox.TabStop = False
        '
        'OrtGeschaeftTextBox
        '
        Me.OrtGeschaeftTextBox.AccessibleDescription = Nothing
        Me.OrtGeschaeftTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.OrtGeschaeftTextBox, "OrtGeschaeftTextBox")
        Me.OrtGeschaeftTextBox.BackgroundImage = Nothing
        Me.OrtGeschaeftTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OrtGeschaeftTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "OrtGeschaeft", True))
        Me.OrtGeschaeftTextBox.Font = Nothing
        Me.OrtGeschaeftTextBox.Name = "OrtGeschaeftTextBox"
        Me.OrtGeschaeftTextBox.ReadOnly = True
        Me.OrtGeschaeftTextBox.TabStop = False
        '
        'PLZGeschaeftTextBox
        '
        Me.PLZGeschaeftTextBox.AccessibleDescription = Nothing
        Me.PLZGeschaeftTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.PLZGeschaeftTextBox, "PLZGeschaeftTextBox")
        Me.PLZGeschaeftTextBox.BackgroundImage = Nothing
        Me.PLZGeschaeftTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PLZGeschaeftTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "PLZGeschaeft", True))
        Me.PLZGeschaeftTextBox.Font = Nothing
        Me.PLZGeschaeftTextBox.Name = "PLZGeschaeftTextBox"
        Me.PLZGeschaeftTextBox.ReadOnly = True
        Me.PLZGeschaeftTextBox.TabStop = False
        '
        'RegionGeschaeftTextBox
        '
        Me.RegionGeschaeftTextBox.AccessibleDescription = Nothing
        Me.RegionGeschaeftTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.RegionGeschaeftTextBox, "RegionGeschaeftTextBox")
        Me.RegionGeschaeftTextBox.BackgroundImage = Nothing
        Me.RegionGeschaeftTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RegionGeschaeftTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "RegionGeschaeft", True))
        Me.RegionGeschaeftTextBox.Font = Nothing
        Me.RegionGeschaeftTextBox.Name = "RegionGeschaeftTextBox"
        Me.RegionGeschaeftTextBox.ReadOnly = True
        Me.RegionGeschaeftTextBox.TabStop = False
        '
        'StrasseGeschaeft2TextBox
        '
        Me.StrasseGeschaeft2TextBox.AccessibleDescription = Nothing
        Me.StrasseGeschaeft2TextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.StrasseGeschaeft2TextBox, "StrasseGeschaeft2TextBox")
        Me.StrasseGeschaeft2TextBox.BackgroundImage = Nothing
        Me.StrasseGeschaeft2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StrasseGeschaeft2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "StrasseGeschaeft2", True))
        Me.StrasseGeschaeft2TextBox.Font = Nothing
        Me.StrasseGeschaeft2TextBox.Name = "StrasseGeschaeft2TextBox"
        Me.StrasseGeschaeft2TextBox.ReadOnly = True
        Me.StrasseGeschaeft2TextBox.TabStop = False
        '
        'StrasseGeschaeftTextBox
        '
        Me.StrasseGeschaeftTextBox.AccessibleDescription = Nothing
        Me.StrasseGeschaeftTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.StrasseGeschaeftTextBox, "StrasseGeschaeftTextBox")
        Me.StrasseGeschaeftTextBox.BackgroundImage = Nothing
        Me.StrasseGeschaeftTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StrasseGeschaeftTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "StrasseGeschaeft", True))
        Me.StrasseGeschaeftTextBox.Font = Nothing
        Me.StrasseGeschaeftTextBox.Name = "StrasseGeschaeftTextBox"
        Me.StrasseGeschaeftTextBox.ReadOnly = True
        Me.StrasseGeschaeftTextBox.TabStop = False
        '
        'TabPagePersonal
        '
        Me.TabPagePersonal.AccessibleDescription = Nothing
        Me.TabPagePersonal.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPagePersonal, "TabPagePersonal")
        Me.TabPagePersonal.BackColor = System.Drawing.Color.Transparent
        Me.TabPagePersonal.BackgroundImage = Nothing
        Me.TabPagePersonal.Controls.Add(Label15)
        Me.TabPagePersonal.Controls.Add(Me.PartnerTextBox)
        Me.TabPagePersonal.Controls.Add(Label20)
        Me.TabPagePersonal.Controls.Add(Me.GeburtstagTextBox)
        Me.TabPagePersonal.Controls.Add(Label23)
        Me.TabPagePersonal.Controls.Add(Me.VertraulichkeitTextBox)
        Me.TabPagePersonal.Controls.Add(Label19)
        Me.TabPagePersonal.Controls.Add(Me.PrioritaetTextBox)
        Me.TabPagePersonal.Controls.Add(Label28)
        Me.TabPagePersonal.Controls.Add(Me.KinderTextBox)
        Me.TabPagePersonal.Controls.Add(Label27)
        Me.TabPagePersonal.Controls.Add(Me.HobbyTextBox)
        Me.TabPagePersonal.Controls.Add(Label22)
        Me.TabPagePersonal.Controls.Add(Me.JahrestagTextBox)
        Me.TabPagePersonal.Controls.Add(Label26)
        Me.TabPagePersonal.Controls.Add(Me.GeschlechtTextBox)
        Me.TabPagePersonal.Controls.Add(Label24)
        Me.TabPagePersonal.Controls.Add(Me.InitialenTextBox)
        Me.TabPagePersonal.Controls.Add(Label30)
        Me.TabPagePersonal.Controls.Add(Me.BerufTextBox)
        Me.TabPagePersonal.Controls.Add(Me.AdrId2)
        Me.TabPagePersonal.Font = Nothing
        Me.TabPagePersonal.Name = "TabPagePersonal"
        Me.TabPagePersonal.UseVisualStyleBackColor = True
        '
        'PartnerTextBox
        '
        Me.PartnerTextBox.AccessibleDescription = Nothing
        Me.PartnerTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.PartnerTextBox, "PartnerTextBox")
        Me.PartnerTextBox.BackgroundImage = Nothing
        Me.PartnerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "Partner", True))
        Me.PartnerTextBox.Font = Nothing
        Me.PartnerTextBox.Name = "PartnerTextBox"
        '
        'GeburtstagTextBox
        '
        Me.GeburtstagTextBox.AccessibleDescription = Nothing
        Me.GeburtstagTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.GeburtstagTextBox, "GeburtstagTextBox")
        Me.GeburtstagTextBox.BackgroundImage = Nothing
        Me.GeburtstagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "Geburtstag", True))
        Me.GeburtstagTextBox.Font = Nothing
        Me.GeburtstagTextBox.Name = "GeburtstagTextBox"
        '
        'VertraulichkeitTextBox
        '
        Me.VertraulichkeitTextBox.AccessibleDescription = Nothing
        Me.VertraulichkeitTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.VertraulichkeitTextBox, "VertraulichkeitTextBox")
        Me.VertraulichkeitTextBox.AutoCompleteCustomSource.AddRange(New String() {resources.GetString("VertraulichkeitTextBox.AutoCompleteCustomSource"), resources.GetString("VertraulichkeitTextBox.AutoCompleteCustomSource1"), resources.GetString("VertraulichkeitTextBox.AutoCompleteCustomSource2")})
        Me.VertraulichkeitTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.VertraulichkeitTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.VertraulichkeitTextBox.BackgroundImage = Nothing
        Me.VertraulichkeitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "Vertraulichkeit", True))
        Me.VertraulichkeitTextBox.Font = Nothing
        Me.VertraulichkeitTextBox.Name = "VertraulichkeitTextBox"
        '
        'PrioritaetTextBox
        '
        Me.PrioritaetTextBox.AccessibleDescription = Nothing
        Me.PrioritaetTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.PrioritaetTextBox, "PrioritaetTextBox")
        Me.PrioritaetTextBox.AutoCompleteCustomSource.AddRange(New String() {resources.GetString("PrioritaetTextBox.AutoCompleteCustomSource"), resources.GetString("PrioritaetTextBox.AutoCompleteCustomSource1"), resources.GetString("PrioritaetTextBox.AutoCompleteCustomSource2")})
        Me.PrioritaetTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.PrioritaetTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.PrioritaetTextBox.BackgroundImage = Nothing
        Me.PrioritaetTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "Prioritaet", True))
        Me.PrioritaetTextBox.Font = Nothing
        Me.PrioritaetTextBox.Name = "PrioritaetTextBox"
        '
        'KinderTextBox
        '
        Me.KinderTextBox.AcceptsReturn = True
        Me.KinderTextBox.AccessibleDescription = Nothing
        Me.KinderTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.KinderTextBox, "KinderTextBox")
        Me.KinderTextBox.BackgroundImage = Nothing
        Me.KinderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "Kinder", True))
        Me.KinderTextBox.Font = Nothing
        Me.KinderTextBox.Name = "KinderTextBox"
        '
        'HobbyTextBox
        '
        Me.HobbyTextBox.AcceptsReturn = True
        Me.HobbyTextBox.AccessibleDescription = Nothing
        Me.HobbyTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.HobbyTextBox, "HobbyTextBox")
        Me.HobbyTextBox.BackgroundImage = Nothing
        Me.HobbyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "Hobby", True))
        Me.HobbyTextBox.Font = Nothing
        Me.HobbyTextBox.Name = "HobbyTextBox"
        '
        'JahrestagTextBox
        '
        Me.JahrestagTextBox.AccessibleDescription = Nothing
        Me.JahrestagTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.JahrestagTextBox, "JahrestagTextBox")
        Me.JahrestagTextBox.BackgroundImage = Nothing
        Me.JahrestagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "Jahrestag", True))
        Me.JahrestagTextBox.Font = Nothing
        Me.JahrestagTextBox.Name = "JahrestagTextBox"
        '
        'GeschlechtTextBox
        '
        Me.GeschlechtTextBox.AccessibleDescription = Nothing
        Me.GeschlechtTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.GeschlechtTextBox, "GeschlechtTextBox")
        Me.GeschlechtTextBox.AutoCompleteCustomSource.AddRange(New String() {resources.GetString("GeschlechtTextBox.AutoCompleteCustomSource"), resources.GetString("GeschlechtTextBox.AutoCompleteCustomSource1")})
        Me.GeschlechtTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.GeschlechtTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.GeschlechtTextBox.BackgroundImage = Nothing
        Me.GeschlechtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "Geschlecht", True))
        Me.GeschlechtTextBox.Font = Nothing
        Me.GeschlechtTextBox.Name = "GeschlechtTextBox"
        '
        'InitialenTextBox
        '
        Me.InitialenTextBox.AccessibleDescription = Nothing
        Me.InitialenTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.InitialenTextBox, "InitialenTextBox")
        Me.InitialenTextBox.BackgroundImage = Nothing
        Me.InitialenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "Initialen", True))
        Me.InitialenTextBox.Font = Nothing
        Me.InitialenTextBox.Name = "InitialenTextBox"
        '
        'BerufTextBox
        '
        Me.BerufTextBox.AccessibleDescription = Nothing
        Me.BerufTextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.BerufTextBox, "BerufTextBox")
        Me.BerufTextBox.BackgroundImage = Nothing
        Me.BerufTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "Beruf", True))
        Me.BerufTextBox.Font = Nothing
        Me.BerufTextBox.Name = "BerufTextBox"
        '
        'AdrId2
        '
        Me.AdrId2.AccessibleDescription = Nothing
        Me.AdrId2.AccessibleName = Nothing
        resources.ApplyResources(Me.AdrId2, "AdrId2")
        Me.AdrId2.BackgroundImage = Nothing
        Me.AdrId2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "AdrId", True))
        Me.AdrId2.Name = "AdrId2"
        '
        'TabPageMisc
        '
        Me.TabPageMisc.AccessibleDescription = Nothing
        Me.TabPageMisc.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPageMisc, "TabPageMisc")
        Me.TabPageMisc.BackgroundImage = Nothing
        Me.TabPageMisc.Controls.Add(Me.AdrId3)
        Me.TabPageMisc.Controls.Add(Label17)
        Me.TabPageMisc.Controls.Add(Me.Benutzer4TextBox)
        Me.TabPageMisc.Controls.Add(Label18)
        Me.TabPageMisc.Controls.Add(Me.Benutzer3TextBox)
        Me.TabPageMisc.Controls.Add(Label21)
        Me.TabPageMisc.Controls.Add(Me.Benutzer2TextBox)
        Me.TabPageMisc.Controls.Add(Label25)
        Me.TabPageMisc.Controls.Add(Me.Benutzer1TextBox)
        Me.TabPageMisc.Font = Nothing
        Me.TabPageMisc.Name = "TabPageMisc"
        Me.TabPageMisc.UseVisualStyleBackColor = True
        '
        'AdrId3
        '
        Me.AdrId3.AccessibleDescription = Nothing
        Me.AdrId3.AccessibleName = Nothing
        resources.ApplyResources(Me.AdrId3, "AdrId3")
        Me.AdrId3.BackgroundImage = Nothing
        Me.AdrId3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "AdrId", True))
        Me.AdrId3.Name = "AdrId3"
        '
        'Benutzer4TextBox
        '
        Me.Benutzer4TextBox.AccessibleDescription = Nothing
        Me.Benutzer4TextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.Benutzer4TextBox, "Benutzer4TextBox")
        Me.Benutzer4TextBox.BackgroundImage = Nothing
        Me.Benutzer4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "Benutzer4", True))
        Me.Benutzer4TextBox.Font = Nothing
        Me.Benutzer4TextBox.Name = "Benutzer4TextBox"
        '
        'Benutzer3TextBox
        '
        Me.Benutzer3TextBox.AccessibleDescription = Nothing
        Me.Benutzer3TextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.Benutzer3TextBox, "Benutzer3TextBox")
        Me.Benutzer3TextBox.BackgroundImage = Nothing
        Me.Benutzer3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "Benutzer3", True))
        Me.Benutzer3TextBox.Font = Nothing
        Me.Benutzer3TextBox.Name = "Benutzer3TextBox"
        '
        'Benutzer2TextBox
        '
        Me.Benutzer2TextBox.AccessibleDescription = Nothing
        Me.Benutzer2TextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.Benutzer2TextBox, "Benutzer2TextBox")
        Me.Benutzer2TextBox.BackgroundImage = Nothing
        Me.Benutzer2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "Benutzer2", True))
        Me.Benutzer2TextBox.Font = Nothing
        Me.Benutzer2TextBox.Name = "Benutzer2TextBox"
        '
        'Benutzer1TextBox
        '
        Me.Benutzer1TextBox.AccessibleDescription = Nothing
        Me.Benutzer1TextBox.AccessibleName = Nothing
        resources.ApplyResources(Me.Benutzer1TextBox, "Benutzer1TextBox")
        Me.Benutzer1TextBox.BackgroundImage = Nothing
        Me.Benutzer1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbSuccAdrBindingSource, "Benutzer1", True))
        Me.Benutzer1TextBox.Font = Nothing
        Me.Benutzer1TextBox.Name = "Benutzer1TextBox"
        '
        'TbSuccAdrTableAdapter
        '
        Me.TbSuccAdrTableAdapter.ClearBeforeFill = True
        '
        'fmAdressBearb
        '
        Me.AcceptButton = Me.bnFilter2
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.TbSuccAdrBindingNavigator)
        Me.Font = Nothing
        Me.KeyPreview = True
        Me.Name = "fmAdressBearb"
        CType(Me.TbSuccAdrBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TbSuccAdrBindingNavigator.ResumeLayout(False)
        Me.TbSuccAdrBindingNavigator.PerformLayout()
        CType(Me.TbSuccAdrBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.adraxUsrDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageGeneral.ResumeLayout(False)
        Me.TabPageGeneral.PerformLayout()
        Me.gbAddresses.ResumeLayout(False)
        Me.gbAddresses.PerformLayout()
        Me.gbPhoneNumbers.ResumeLayout(False)
        Me.gbPhoneNumbers.PerformLayout()
        Me.GroupBoxInternet.ResumeLayout(False)
        Me.GroupBoxInternet.PerformLayout()
        Me.GroupBoxName.ResumeLayout(False)
        Me.GroupBoxName.PerformLayout()
        Me.PanelVerdeckteFelder.ResumeLayout(False)
        Me.PanelVerdeckteFelder.PerformLayout()
        Me.TabPagePersonal.ResumeLayout(False)
        Me.TabPagePersonal.PerformLayout()
        Me.TabPageMisc.ResumeLayout(False)
        Me.TabPageMisc.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
