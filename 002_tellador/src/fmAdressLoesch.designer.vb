Partial Class fmAdressLoesch
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmAdressLoesch))
        Me.TbSuccAdrBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.TbSuccAdrBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdraxusrDataSet = New tellador.adraxusrDataSet
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorDeleteCustomItem = New System.Windows.Forms.ToolStripButton
        Me.TbSuccAdrBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripFilterComboBox = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripFilterButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripShowAllButton = New System.Windows.Forms.ToolStripButton
        Me.TbSuccAdrDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.TbSuccAdrTableAdapter = New tellador.adraxusrDataSetTableAdapters.tbSuccAdrTableAdapter
        Me.TableAdapterManager = New tellador.adraxusrDataSetTableAdapters.TableAdapterManager
        Me.bnFilter2 = New System.Windows.Forms.Button
        Me.AdrIdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SuchbegriffDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NachnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VornameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WeitereVornamenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SuffixDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FirmaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AnredeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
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
        CType(Me.TbSuccAdrBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TbSuccAdrBindingNavigator.SuspendLayout()
        CType(Me.TbSuccAdrBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdraxusrDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbSuccAdrDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TbSuccAdrBindingNavigator
        '
        Me.TbSuccAdrBindingNavigator.AddNewItem = Nothing
        Me.TbSuccAdrBindingNavigator.BindingSource = Me.TbSuccAdrBindingSource
        Me.TbSuccAdrBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TbSuccAdrBindingNavigator.DeleteItem = Nothing
        Me.TbSuccAdrBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorDeleteCustomItem, Me.TbSuccAdrBindingNavigatorSaveItem, Me.ToolStripFilterComboBox, Me.ToolStripFilterButton, Me.ToolStripShowAllButton})
        resources.ApplyResources(Me.TbSuccAdrBindingNavigator, "TbSuccAdrBindingNavigator")
        Me.TbSuccAdrBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TbSuccAdrBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TbSuccAdrBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TbSuccAdrBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TbSuccAdrBindingNavigator.Name = "TbSuccAdrBindingNavigator"
        Me.TbSuccAdrBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        '
        'TbSuccAdrBindingSource
        '
        Me.TbSuccAdrBindingSource.DataMember = "tbSuccAdr"
        Me.TbSuccAdrBindingSource.DataSource = Me.AdraxusrDataSet
        Me.TbSuccAdrBindingSource.Sort = ""
        '
        'AdraxusrDataSet
        '
        Me.AdraxusrDataSet.DataSetName = "adraxusrDataSet"
        Me.AdraxusrDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        resources.ApplyResources(Me.BindingNavigatorCountItem, "BindingNavigatorCountItem")
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem, "BindingNavigatorMoveFirstItem")
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem, "BindingNavigatorMovePreviousItem")
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        resources.ApplyResources(Me.BindingNavigatorSeparator, "BindingNavigatorSeparator")
        '
        'BindingNavigatorPositionItem
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem, "BindingNavigatorPositionItem")
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        resources.ApplyResources(Me.BindingNavigatorSeparator1, "BindingNavigatorSeparator1")
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem, "BindingNavigatorMoveNextItem")
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem, "BindingNavigatorMoveLastItem")
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        resources.ApplyResources(Me.BindingNavigatorSeparator2, "BindingNavigatorSeparator2")
        '
        'BindingNavigatorDeleteCustomItem
        '
        Me.BindingNavigatorDeleteCustomItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorDeleteCustomItem, "BindingNavigatorDeleteCustomItem")
        Me.BindingNavigatorDeleteCustomItem.Name = "BindingNavigatorDeleteCustomItem"
        '
        'TbSuccAdrBindingNavigatorSaveItem
        '
        Me.TbSuccAdrBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.TbSuccAdrBindingNavigatorSaveItem, "TbSuccAdrBindingNavigatorSaveItem")
        Me.TbSuccAdrBindingNavigatorSaveItem.Name = "TbSuccAdrBindingNavigatorSaveItem"
        '
        'ToolStripFilterComboBox
        '
        resources.ApplyResources(Me.ToolStripFilterComboBox, "ToolStripFilterComboBox")
        Me.ToolStripFilterComboBox.Name = "ToolStripFilterComboBox"
        '
        'ToolStripFilterButton
        '
        Me.ToolStripFilterButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripFilterButton.Image = My.Resources.Resources.search
        resources.ApplyResources(Me.ToolStripFilterButton, "ToolStripFilterButton")
        Me.ToolStripFilterButton.Name = "ToolStripFilterButton"
        '
        'ToolStripShowAllButton
        '
        Me.ToolStripShowAllButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripShowAllButton, "ToolStripShowAllButton")
        Me.ToolStripShowAllButton.Name = "ToolStripShowAllButton"
        '
        'TbSuccAdrDataGridView
        '
        Me.TbSuccAdrDataGridView.AllowUserToAddRows = False
        Me.TbSuccAdrDataGridView.AllowUserToOrderColumns = True
        Me.TbSuccAdrDataGridView.AutoGenerateColumns = False
        Me.TbSuccAdrDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TbSuccAdrDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69})
        Me.TbSuccAdrDataGridView.DataSource = Me.TbSuccAdrBindingSource
        resources.ApplyResources(Me.TbSuccAdrDataGridView, "TbSuccAdrDataGridView")
        Me.TbSuccAdrDataGridView.Name = "TbSuccAdrDataGridView"
        Me.TbSuccAdrDataGridView.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "AdrId"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Suchbegriff"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Nachname"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Vorname"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "WeitereVornamen"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Suffix"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn6, "DataGridViewTextBoxColumn6")
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Firma"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn7, "DataGridViewTextBoxColumn7")
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Anrede"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn8, "DataGridViewTextBoxColumn8")
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "StrasseGeschaeft"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn9, "DataGridViewTextBoxColumn9")
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "StrasseGeschaeft2"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn10, "DataGridViewTextBoxColumn10")
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "StrasseGeschaeft3"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn11, "DataGridViewTextBoxColumn11")
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "RegionGeschaeft"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn12, "DataGridViewTextBoxColumn12")
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "PLZGeschaeft"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn13, "DataGridViewTextBoxColumn13")
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "OrtGeschaeft"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn14, "DataGridViewTextBoxColumn14")
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "LandGeschaeft"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn15, "DataGridViewTextBoxColumn15")
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "StrassePrivat"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn16, "DataGridViewTextBoxColumn16")
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "StrassePrivat2"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn17, "DataGridViewTextBoxColumn17")
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "StrassePrivat3"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn18, "DataGridViewTextBoxColumn18")
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "RegionPrivat"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn19, "DataGridViewTextBoxColumn19")
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "PLZPrivat"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn20, "DataGridViewTextBoxColumn20")
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "OrtPrivat"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn21, "DataGridViewTextBoxColumn21")
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "LandPrivat"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn22, "DataGridViewTextBoxColumn22")
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "WeitereStrasse"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn23, "DataGridViewTextBoxColumn23")
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "WeitereStrasse2"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn24, "DataGridViewTextBoxColumn24")
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "WeitereStrasse3"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn25, "DataGridViewTextBoxColumn25")
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "WeitereRegion"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn26, "DataGridViewTextBoxColumn26")
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "WeiterePLZ"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn27, "DataGridViewTextBoxColumn27")
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "WeitererOrt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn28, "DataGridViewTextBoxColumn28")
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "WeiteresLand"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn29, "DataGridViewTextBoxColumn29")
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "Privat"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn30, "DataGridViewTextBoxColumn30")
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "ZusatzSucheMitglied"
        resources.ApplyResources(Me.DataGridViewCheckBoxColumn1, "DataGridViewCheckBoxColumn1")
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "Abteilung"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn31, "DataGridViewTextBoxColumn31")
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "Position"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn32, "DataGridViewTextBoxColumn32")
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "Vorgesetzter"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn33, "DataGridViewTextBoxColumn33")
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "TelefonPrivat"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn34, "DataGridViewTextBoxColumn34")
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "TelefonPrivat2"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn35, "DataGridViewTextBoxColumn35")
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "FaxPrivat"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn36, "DataGridViewTextBoxColumn36")
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "TelefonGeschaeft"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn37, "DataGridViewTextBoxColumn37")
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "TelefonGeschaeft2"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn38, "DataGridViewTextBoxColumn38")
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "TelefonZentraleGeschaeft"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn39, "DataGridViewTextBoxColumn39")
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "FaxGeschaeft"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn40, "DataGridViewTextBoxColumn40")
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "TelefonAssistent"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn41, "DataGridViewTextBoxColumn41")
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "WeiteresFax"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn42, "DataGridViewTextBoxColumn42")
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "WeiteresTelefon"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn43, "DataGridViewTextBoxColumn43")
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "Mobiltelefon"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn44, "DataGridViewTextBoxColumn44")
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "Mobiltelefon2"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn45, "DataGridViewTextBoxColumn45")
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "Pager"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn46, "DataGridViewTextBoxColumn46")
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "Autotelefon"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn47, "DataGridViewTextBoxColumn47")
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "Benutzer1"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn48, "DataGridViewTextBoxColumn48")
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "Benutzer2"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn49, "DataGridViewTextBoxColumn49")
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "Benutzer3"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn50, "DataGridViewTextBoxColumn50")
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "Benutzer4"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn51, "DataGridViewTextBoxColumn51")
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "Beruf"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn52, "DataGridViewTextBoxColumn52")
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "EmailAdresse"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn53, "DataGridViewTextBoxColumn53")
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "Email2Adresse"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn54, "DataGridViewTextBoxColumn54")
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.ReadOnly = True
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "Email3Adresse"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn55, "DataGridViewTextBoxColumn55")
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "Initialen"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn56, "DataGridViewTextBoxColumn56")
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "Geburtstag"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn57, "DataGridViewTextBoxColumn57")
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "Geschlecht"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn58, "DataGridViewTextBoxColumn58")
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "Jahrestag"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn59, "DataGridViewTextBoxColumn59")
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.ReadOnly = True
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "Hobby"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn60, "DataGridViewTextBoxColumn60")
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.ReadOnly = True
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "Kinder"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn61, "DataGridViewTextBoxColumn61")
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.ReadOnly = True
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "PostfachPLZGeschaeft"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn62, "DataGridViewTextBoxColumn62")
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.ReadOnly = True
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "PostfachGeschaeft"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn63, "DataGridViewTextBoxColumn63")
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.ReadOnly = True
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "PostfachPLZPrivat"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn64, "DataGridViewTextBoxColumn64")
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.ReadOnly = True
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "PostfachPrivat"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn65, "DataGridViewTextBoxColumn65")
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.ReadOnly = True
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "Prioritaet"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn66, "DataGridViewTextBoxColumn66")
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.ReadOnly = True
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "Sprache"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn67, "DataGridViewTextBoxColumn67")
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.ReadOnly = True
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "Webseite"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn68, "DataGridViewTextBoxColumn68")
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.ReadOnly = True
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "Vertraulichkeit"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn69, "DataGridViewTextBoxColumn69")
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.ReadOnly = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AdrIdDataGridViewTextBoxColumn, Me.SuchbegriffDataGridViewTextBoxColumn, Me.NachnameDataGridViewTextBoxColumn, Me.VornameDataGridViewTextBoxColumn, Me.WeitereVornamenDataGridViewTextBoxColumn, Me.SuffixDataGridViewTextBoxColumn, Me.FirmaDataGridViewTextBoxColumn, Me.AnredeDataGridViewTextBoxColumn, Me.StrasseGeschaeftDataGridViewTextBoxColumn, Me.StrasseGeschaeft2DataGridViewTextBoxColumn, Me.StrasseGeschaeft3DataGridViewTextBoxColumn, Me.RegionGeschaeftDataGridViewTextBoxColumn, Me.PLZGeschaeftDataGridViewTextBoxColumn, Me.OrtGeschaeftDataGridViewTextBoxColumn, Me.LandGeschaeftDataGridViewTextBoxColumn, Me.StrassePrivatDataGridViewTextBoxColumn, Me.StrassePrivat2DataGridViewTextBoxColumn, Me.StrassePrivat3DataGridViewTextBoxColumn, Me.RegionPrivatDataGridViewTextBoxColumn, Me.PLZPrivatDataGridViewTextBoxColumn, Me.OrtPrivatDataGridViewTextBoxColumn, Me.LandPrivatDataGridViewTextBoxColumn, Me.WeitereStrasseDataGridViewTextBoxColumn, Me.WeitereStrasse2DataGridViewTextBoxColumn, Me.WeitereStrasse3DataGridViewTextBoxColumn, Me.WeitereRegionDataGridViewTextBoxColumn, Me.WeiterePLZDataGridViewTextBoxColumn, Me.WeitererOrtDataGridViewTextBoxColumn, Me.WeiteresLandDataGridViewTextBoxColumn, Me.PrivatDataGridViewCheckBoxColumn, Me.AbteilungDataGridViewTextBoxColumn, Me.PositionDataGridViewTextBoxColumn, Me.VorgesetzterDataGridViewTextBoxColumn, Me.TelefonPrivatDataGridViewTextBoxColumn, Me.TelefonPrivat2DataGridViewTextBoxColumn, Me.FaxPrivatDataGridViewTextBoxColumn, Me.TelefonGeschaeftDataGridViewTextBoxColumn, Me.TelefonGeschaeft2DataGridViewTextBoxColumn, Me.TelefonZentraleGeschaeftDataGridViewTextBoxColumn, Me.FaxGeschaeftDataGridViewTextBoxColumn, Me.TelefonAssistentDataGridViewTextBoxColumn, Me.WeiteresFaxDataGridViewTextBoxColumn, Me.WeiteresTelefonDataGridViewTextBoxColumn, Me.MobiltelefonDataGridViewTextBoxColumn, Me.Mobiltelefon2DataGridViewTextBoxColumn, Me.PagerDataGridViewTextBoxColumn, Me.AutotelefonDataGridViewTextBoxColumn, Me.Benutzer1DataGridViewTextBoxColumn, Me.Benutzer2DataGridViewTextBoxColumn, Me.Benutzer3DataGridViewTextBoxColumn, Me.Benutzer4DataGridViewTextBoxColumn, Me.BerufDataGridViewTextBoxColumn, Me.EmailAdresseDataGridViewTextBoxColumn, Me.Email2AdresseDataGridViewTextBoxColumn, Me.Email3AdresseDataGridViewTextBoxColumn, Me.InitialenDataGridViewTextBoxColumn, Me.GeburtstagDataGridViewTextBoxColumn, Me.GeschlechtDataGridViewTextBoxColumn, Me.JahrestagDataGridViewTextBoxColumn, Me.HobbyDataGridViewTextBoxColumn, Me.KinderDataGridViewTextBoxColumn, Me.PostfachPLZGeschaeftDataGridViewTextBoxColumn, Me.PostfachGeschaeftDataGridViewTextBoxColumn, Me.PostfachPLZPrivatDataGridViewTextBoxColumn, Me.PostfachPrivatDataGridViewTextBoxColumn, Me.PrioritaetDataGridViewTextBoxColumn, Me.SpracheDataGridViewTextBoxColumn, Me.WebseiteDataGridViewTextBoxColumn, Me.VertraulichkeitDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.TbSuccAdrBindingSource
        resources.ApplyResources(Me.DataGridView1, "DataGridView1")
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        '
        'TbSuccAdrTableAdapter
        '
        Me.TbSuccAdrTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tbPrintLinesTableAdapter = Nothing
        Me.TableAdapterManager.tbSuccAdrTableAdapter = Me.TbSuccAdrTableAdapter
        Me.TableAdapterManager.UpdateOrder = tellador.adraxusrDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'bnFilter2
        '
        resources.ApplyResources(Me.bnFilter2, "bnFilter2")
        Me.bnFilter2.Name = "bnFilter2"
        Me.bnFilter2.UseVisualStyleBackColor = True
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
        'AnredeDataGridViewTextBoxColumn
        '
        Me.AnredeDataGridViewTextBoxColumn.DataPropertyName = "Anrede"
        resources.ApplyResources(Me.AnredeDataGridViewTextBoxColumn, "AnredeDataGridViewTextBoxColumn")
        Me.AnredeDataGridViewTextBoxColumn.Name = "AnredeDataGridViewTextBoxColumn"
        Me.AnredeDataGridViewTextBoxColumn.ReadOnly = True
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
        'fmAdressLoesch
        '
        Me.AcceptButton = Me.bnFilter2
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.TbSuccAdrDataGridView)
        Me.Controls.Add(Me.TbSuccAdrBindingNavigator)
        Me.Controls.Add(Me.bnFilter2)
        Me.KeyPreview = True
        Me.Name = "fmAdressLoesch"
        CType(Me.TbSuccAdrBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TbSuccAdrBindingNavigator.ResumeLayout(False)
        Me.TbSuccAdrBindingNavigator.PerformLayout()
        CType(Me.TbSuccAdrBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdraxusrDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbSuccAdrDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
