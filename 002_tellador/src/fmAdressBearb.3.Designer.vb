Partial Class fmAdressBearb
    Inherits System.Windows.Forms.Form

    Friend WithEvents StrassePrivatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LandGeschaeftTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OrtGeschaeftTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PLZGeschaeftTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RegionGeschaeftTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StrasseGeschaeft2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents StrasseGeschaeftTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AdrId2 As System.Windows.Forms.TextBox
    Friend WithEvents VertraulichkeitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrioritaetTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KinderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HobbyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JahrestagTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GeschlechtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InitialenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BerufTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GeburtstagTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPageMisc As System.Windows.Forms.TabPage
    Friend WithEvents Benutzer4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Benutzer3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Benutzer2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Benutzer1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents AdrId3 As System.Windows.Forms.TextBox
    Friend WithEvents adraxUsrDataSet As tellador.adraxusrDataSet
    Friend WithEvents TbSuccAdrTableAdapter As tellador.adraxusrDataSetTableAdapters.tbSuccAdrTableAdapter
    Friend WithEvents AdrIdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrivatCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TSFilterButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSShowAllButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents bnFilter2 As System.Windows.Forms.Button
    Friend WithEvents TSFilterComboBox As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents PartnerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ISDNTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HauptTelefonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxName As System.Windows.Forms.GroupBox
    Friend WithEvents WeitereVornamenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VornameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NachnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxInternet As System.Windows.Forms.GroupBox
    Friend WithEvents AnredeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SuffixComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TSStartAddModeItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSStopAddModeItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents gbPhoneNumbers As System.Windows.Forms.GroupBox
    Friend WithEvents cbTelefon4 As System.Windows.Forms.ComboBox
    Friend WithEvents cbTelefon3 As System.Windows.Forms.ComboBox
    Friend WithEvents cbTelefon2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbTelefon1 As System.Windows.Forms.ComboBox
    Friend WithEvents tbTelefon4 As System.Windows.Forms.TextBox
    Friend WithEvents tbTelefon3 As System.Windows.Forms.TextBox
    Friend WithEvents tbTelefon2 As System.Windows.Forms.TextBox
    Friend WithEvents tbTelefon1 As System.Windows.Forms.TextBox

End Class
