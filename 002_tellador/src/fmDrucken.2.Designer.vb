Partial Class fmDrucken
    Inherits System.Windows.Forms.Form

    Friend WithEvents PageSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents liOrganizer As System.Windows.Forms.ListBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents garriMexDataSet As tellador.garrimexDataSet
    Friend WithEvents lbStatus As System.Windows.Forms.Label
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintPreviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBoxRange As System.Windows.Forms.GroupBox
    Friend WithEvents rbRangeSelect As System.Windows.Forms.RadioButton
    Friend WithEvents rbRangeFull As System.Windows.Forms.RadioButton
    Friend WithEvents liTabTo As System.Windows.Forms.ListBox
    Friend WithEvents liTabFrom As System.Windows.Forms.ListBox
    Friend WithEvents lbTabTo As System.Windows.Forms.Label
    Friend WithEvents lbTabFrom As System.Windows.Forms.Label
    Friend WithEvents viHerstellerDruckformBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents viHerstellerDruckformTableAdapter As tellador.garrimexDataSetTableAdapters.viHerstellerDruckformTableAdapter
    Friend WithEvents liRegisternamen As System.Windows.Forms.ListBox
    Friend WithEvents viHerstellerRegisternameBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents viHerstellerRegisternameTableAdapter As tellador.garrimexDataSetTableAdapters.viHerstellerRegisternameTableAdapter
    Friend WithEvents tbHerstellerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TbHerstellerTableAdapter As tellador.garrimexDataSetTableAdapters.tbHerstellerTableAdapter
    Friend WithEvents GroupBoxDuplexMode As System.Windows.Forms.GroupBox
    Friend WithEvents rbDuplexVorderseiten As System.Windows.Forms.RadioButton
    Friend WithEvents rbDuplexRueckseiten As System.Windows.Forms.RadioButton
    Friend WithEvents rbDuplexAuto As System.Windows.Forms.RadioButton
    Friend WithEvents SortVorderseitenDescCheck As System.Windows.Forms.CheckBox
    Friend WithEvents bnPrint As System.Windows.Forms.Button
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents tbFont As System.Windows.Forms.TextBox
End Class
