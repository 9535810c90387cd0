Partial Class fmDrucken
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmDrucken))
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DruckerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PageSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.liOrganizer = New System.Windows.Forms.ListBox()
        Me.viHerstellerDruckformBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.garriMexDataSet = New tellador.garrimexDataSet()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbStatus = New System.Windows.Forms.Label()
        Me.GroupBoxRange = New System.Windows.Forms.GroupBox()
        Me.lbTabTo = New System.Windows.Forms.Label()
        Me.lbTabFrom = New System.Windows.Forms.Label()
        Me.liTabTo = New System.Windows.Forms.ListBox()
        Me.liTabFrom = New System.Windows.Forms.ListBox()
        Me.rbRangeSelect = New System.Windows.Forms.RadioButton()
        Me.rbRangeFull = New System.Windows.Forms.RadioButton()
        Me.liRegisternamen = New System.Windows.Forms.ListBox()
        Me.viHerstellerRegisternameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBoxDuplexMode = New System.Windows.Forms.GroupBox()
        Me.PrintDuplexCheck = New System.Windows.Forms.CheckBox()
        Me.SortVorderseitenDescCheck = New System.Windows.Forms.CheckBox()
        Me.rbDuplexVorderseiten = New System.Windows.Forms.RadioButton()
        Me.rbDuplexRueckseiten = New System.Windows.Forms.RadioButton()
        Me.rbDuplexAuto = New System.Windows.Forms.RadioButton()
        Me.bnPrint = New System.Windows.Forms.Button()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.tbFont = New System.Windows.Forms.TextBox()
        Me.bnFont = New System.Windows.Forms.Button()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.bnColor = New System.Windows.Forms.Button()
        Me.GroupBoxFont = New System.Windows.Forms.GroupBox()
        Me.bnColorBlack = New System.Windows.Forms.Button()
        Me.GroupBoxFooting = New System.Windows.Forms.GroupBox()
        Me.PrintFootFontCheck = New System.Windows.Forms.CheckBox()
        Me.rbPrintFootDateonly = New System.Windows.Forms.RadioButton()
        Me.rbPrintFootDateTime = New System.Windows.Forms.RadioButton()
        Me.PrintFootTimeStampCheck = New System.Windows.Forms.CheckBox()
        Me.GroupBoxOptions = New System.Windows.Forms.GroupBox()
        Me.PrintSystemInfoCheck = New System.Windows.Forms.CheckBox()
        Me.PrintNameCheck = New System.Windows.Forms.CheckBox()
        Me.PrintAdrIdCheck = New System.Windows.Forms.CheckBox()
        Me.viHerstellerDruckformTableAdapter = New tellador.garrimexDataSetTableAdapters.viHerstellerDruckformTableAdapter()
        Me.viHerstellerRegisternameTableAdapter = New tellador.garrimexDataSetTableAdapters.viHerstellerRegisternameTableAdapter()
        Me.tbHerstellerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TbHerstellerTableAdapter = New tellador.garrimexDataSetTableAdapters.tbHerstellerTableAdapter()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.viHerstellerDruckformBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.garriMexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxRange.SuspendLayout()
        CType(Me.viHerstellerRegisternameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxDuplexMode.SuspendLayout()
        Me.GroupBoxFont.SuspendLayout()
        Me.GroupBoxFooting.SuspendLayout()
        Me.GroupBoxOptions.SuspendLayout()
        CType(Me.tbHerstellerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PrintDocument1
        '
        Me.PrintDocument1.DocumentName = ""
        '
        'PrintDialog1
        '
        Me.PrintDialog1.AllowSelection = True
        Me.PrintDialog1.AllowSomePages = True
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        resources.ApplyResources(Me.PrintPreviewDialog1, "PrintPreviewDialog1")
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DruckerToolStripMenuItem, Me.PrintToolStripMenuItem, Me.PrintPreviewToolStripMenuItem})
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'DruckerToolStripMenuItem
        '
        Me.DruckerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PageSetupToolStripMenuItem, Me.BeendenToolStripMenuItem})
        Me.DruckerToolStripMenuItem.Name = "DruckerToolStripMenuItem"
        resources.ApplyResources(Me.DruckerToolStripMenuItem, "DruckerToolStripMenuItem")
        '
        'PageSetupToolStripMenuItem
        '
        Me.PageSetupToolStripMenuItem.Name = "PageSetupToolStripMenuItem"
        resources.ApplyResources(Me.PageSetupToolStripMenuItem, "PageSetupToolStripMenuItem")
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        resources.ApplyResources(Me.BeendenToolStripMenuItem, "BeendenToolStripMenuItem")
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        resources.ApplyResources(Me.PrintToolStripMenuItem, "PrintToolStripMenuItem")
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        resources.ApplyResources(Me.PrintPreviewToolStripMenuItem, "PrintPreviewToolStripMenuItem")
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'liOrganizer
        '
        Me.liOrganizer.DataSource = Me.viHerstellerDruckformBindingSource
        Me.liOrganizer.DisplayMember = "FormName"
        resources.ApplyResources(Me.liOrganizer, "liOrganizer")
        Me.liOrganizer.FormattingEnabled = True
        Me.liOrganizer.Name = "liOrganizer"
        Me.liOrganizer.ValueMember = "FormNr"
        '
        'viHerstellerDruckformBindingSource
        '
        Me.viHerstellerDruckformBindingSource.DataMember = "viHerstellerDruckform"
        Me.viHerstellerDruckformBindingSource.DataSource = Me.garriMexDataSet
        '
        'garriMexDataSet
        '
        Me.garriMexDataSet.DataSetName = "garrimexDataSet"
        Me.garriMexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'lbStatus
        '
        resources.ApplyResources(Me.lbStatus, "lbStatus")
        Me.lbStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbStatus.Name = "lbStatus"
        '
        'GroupBoxRange
        '
        Me.GroupBoxRange.Controls.Add(Me.lbTabTo)
        Me.GroupBoxRange.Controls.Add(Me.lbTabFrom)
        Me.GroupBoxRange.Controls.Add(Me.liTabTo)
        Me.GroupBoxRange.Controls.Add(Me.liTabFrom)
        Me.GroupBoxRange.Controls.Add(Me.rbRangeSelect)
        Me.GroupBoxRange.Controls.Add(Me.rbRangeFull)
        resources.ApplyResources(Me.GroupBoxRange, "GroupBoxRange")
        Me.GroupBoxRange.Name = "GroupBoxRange"
        Me.GroupBoxRange.TabStop = False
        '
        'lbTabTo
        '
        resources.ApplyResources(Me.lbTabTo, "lbTabTo")
        Me.lbTabTo.Name = "lbTabTo"
        '
        'lbTabFrom
        '
        resources.ApplyResources(Me.lbTabFrom, "lbTabFrom")
        Me.lbTabFrom.Name = "lbTabFrom"
        '
        'liTabTo
        '
        resources.ApplyResources(Me.liTabTo, "liTabTo")
        Me.liTabTo.FormattingEnabled = True
        Me.liTabTo.Name = "liTabTo"
        '
        'liTabFrom
        '
        resources.ApplyResources(Me.liTabFrom, "liTabFrom")
        Me.liTabFrom.FormattingEnabled = True
        Me.liTabFrom.Name = "liTabFrom"
        '
        'rbRangeSelect
        '
        resources.ApplyResources(Me.rbRangeSelect, "rbRangeSelect")
        Me.rbRangeSelect.Name = "rbRangeSelect"
        Me.rbRangeSelect.TabStop = True
        Me.rbRangeSelect.UseVisualStyleBackColor = True
        '
        'rbRangeFull
        '
        resources.ApplyResources(Me.rbRangeFull, "rbRangeFull")
        Me.rbRangeFull.Name = "rbRangeFull"
        Me.rbRangeFull.TabStop = True
        Me.rbRangeFull.UseVisualStyleBackColor = True
        '
        'liRegisternamen
        '
        Me.liRegisternamen.DataSource = Me.viHerstellerRegisternameBindingSource
        Me.liRegisternamen.DisplayMember = "RegisterName"
        resources.ApplyResources(Me.liRegisternamen, "liRegisternamen")
        Me.liRegisternamen.FormattingEnabled = True
        Me.liRegisternamen.Name = "liRegisternamen"
        Me.liRegisternamen.ValueMember = "RegisterNr"
        '
        'viHerstellerRegisternameBindingSource
        '
        Me.viHerstellerRegisternameBindingSource.DataMember = "viHerstellerRegistername"
        Me.viHerstellerRegisternameBindingSource.DataSource = Me.garriMexDataSet
        '
        'GroupBoxDuplexMode
        '
        Me.GroupBoxDuplexMode.Controls.Add(Me.PrintDuplexCheck)
        Me.GroupBoxDuplexMode.Controls.Add(Me.SortVorderseitenDescCheck)
        Me.GroupBoxDuplexMode.Controls.Add(Me.rbDuplexVorderseiten)
        Me.GroupBoxDuplexMode.Controls.Add(Me.rbDuplexRueckseiten)
        Me.GroupBoxDuplexMode.Controls.Add(Me.rbDuplexAuto)
        resources.ApplyResources(Me.GroupBoxDuplexMode, "GroupBoxDuplexMode")
        Me.GroupBoxDuplexMode.Name = "GroupBoxDuplexMode"
        Me.GroupBoxDuplexMode.TabStop = False
        '
        'PrintDuplexCheck
        '
        resources.ApplyResources(Me.PrintDuplexCheck, "PrintDuplexCheck")
        Me.PrintDuplexCheck.Name = "PrintDuplexCheck"
        Me.PrintDuplexCheck.UseVisualStyleBackColor = True
        '
        'SortVorderseitenDescCheck
        '
        resources.ApplyResources(Me.SortVorderseitenDescCheck, "SortVorderseitenDescCheck")
        Me.SortVorderseitenDescCheck.Name = "SortVorderseitenDescCheck"
        Me.SortVorderseitenDescCheck.UseVisualStyleBackColor = True
        '
        'rbDuplexVorderseiten
        '
        resources.ApplyResources(Me.rbDuplexVorderseiten, "rbDuplexVorderseiten")
        Me.rbDuplexVorderseiten.Name = "rbDuplexVorderseiten"
        Me.rbDuplexVorderseiten.TabStop = True
        Me.rbDuplexVorderseiten.UseVisualStyleBackColor = True
        '
        'rbDuplexRueckseiten
        '
        resources.ApplyResources(Me.rbDuplexRueckseiten, "rbDuplexRueckseiten")
        Me.rbDuplexRueckseiten.Name = "rbDuplexRueckseiten"
        Me.rbDuplexRueckseiten.TabStop = True
        Me.rbDuplexRueckseiten.UseVisualStyleBackColor = True
        '
        'rbDuplexAuto
        '
        resources.ApplyResources(Me.rbDuplexAuto, "rbDuplexAuto")
        Me.rbDuplexAuto.Name = "rbDuplexAuto"
        Me.rbDuplexAuto.TabStop = True
        Me.rbDuplexAuto.UseVisualStyleBackColor = True
        '
        'bnPrint
        '
        Me.bnPrint.BackColor = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(255, Byte), Integer))
        resources.ApplyResources(Me.bnPrint, "bnPrint")
        Me.bnPrint.Name = "bnPrint"
        Me.bnPrint.UseVisualStyleBackColor = False
        '
        'FontDialog1
        '
        Me.FontDialog1.AllowScriptChange = False
        Me.FontDialog1.AllowVerticalFonts = False
        Me.FontDialog1.FontMustExist = True
        Me.FontDialog1.MaxSize = 14
        Me.FontDialog1.MinSize = 6
        Me.FontDialog1.ScriptsOnly = True
        Me.FontDialog1.ShowColor = True
        Me.FontDialog1.ShowEffects = False
        '
        'tbFont
        '
        Me.tbFont.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.tbFont, "tbFont")
        Me.tbFont.MaximumSize = New System.Drawing.Size(209, 28)
        Me.tbFont.Name = "tbFont"
        Me.tbFont.ReadOnly = True
        '
        'bnFont
        '
        resources.ApplyResources(Me.bnFont, "bnFont")
        Me.bnFont.Name = "bnFont"
        Me.bnFont.UseVisualStyleBackColor = True
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AnyColor = True
        '
        'bnColor
        '
        resources.ApplyResources(Me.bnColor, "bnColor")
        Me.bnColor.Name = "bnColor"
        Me.bnColor.UseVisualStyleBackColor = True
        '
        'GroupBoxFont
        '
        Me.GroupBoxFont.Controls.Add(Me.bnColorBlack)
        Me.GroupBoxFont.Controls.Add(Me.bnColor)
        Me.GroupBoxFont.Controls.Add(Me.bnFont)
        Me.GroupBoxFont.Controls.Add(Me.tbFont)
        resources.ApplyResources(Me.GroupBoxFont, "GroupBoxFont")
        Me.GroupBoxFont.Name = "GroupBoxFont"
        Me.GroupBoxFont.TabStop = False
        '
        'bnColorBlack
        '
        Me.bnColorBlack.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.bnColorBlack, "bnColorBlack")
        Me.bnColorBlack.Name = "bnColorBlack"
        Me.bnColorBlack.UseVisualStyleBackColor = False
        '
        'GroupBoxFooting
        '
        Me.GroupBoxFooting.Controls.Add(Me.PrintFootFontCheck)
        Me.GroupBoxFooting.Controls.Add(Me.rbPrintFootDateonly)
        Me.GroupBoxFooting.Controls.Add(Me.rbPrintFootDateTime)
        Me.GroupBoxFooting.Controls.Add(Me.PrintFootTimeStampCheck)
        resources.ApplyResources(Me.GroupBoxFooting, "GroupBoxFooting")
        Me.GroupBoxFooting.Name = "GroupBoxFooting"
        Me.GroupBoxFooting.TabStop = False
        '
        'PrintFootFontCheck
        '
        resources.ApplyResources(Me.PrintFootFontCheck, "PrintFootFontCheck")
        Me.PrintFootFontCheck.Name = "PrintFootFontCheck"
        Me.PrintFootFontCheck.UseVisualStyleBackColor = True
        '
        'rbPrintFootDateonly
        '
        resources.ApplyResources(Me.rbPrintFootDateonly, "rbPrintFootDateonly")
        Me.rbPrintFootDateonly.Checked = True
        Me.rbPrintFootDateonly.Name = "rbPrintFootDateonly"
        Me.rbPrintFootDateonly.TabStop = True
        Me.rbPrintFootDateonly.UseVisualStyleBackColor = True
        '
        'rbPrintFootDateTime
        '
        resources.ApplyResources(Me.rbPrintFootDateTime, "rbPrintFootDateTime")
        Me.rbPrintFootDateTime.Name = "rbPrintFootDateTime"
        Me.rbPrintFootDateTime.UseVisualStyleBackColor = True
        '
        'PrintFootTimeStampCheck
        '
        resources.ApplyResources(Me.PrintFootTimeStampCheck, "PrintFootTimeStampCheck")
        Me.PrintFootTimeStampCheck.Name = "PrintFootTimeStampCheck"
        Me.PrintFootTimeStampCheck.UseVisualStyleBackColor = True
        '
        'GroupBoxOptions
        '
        Me.GroupBoxOptions.Controls.Add(Me.PrintSystemInfoCheck)
        Me.GroupBoxOptions.Controls.Add(Me.PrintNameCheck)
        Me.GroupBoxOptions.Controls.Add(Me.PrintAdrIdCheck)
        resources.ApplyResources(Me.GroupBoxOptions, "GroupBoxOptions")
        Me.GroupBoxOptions.Name = "GroupBoxOptions"
        Me.GroupBoxOptions.TabStop = False
        '
        'PrintSystemInfoCheck
        '
        resources.ApplyResources(Me.PrintSystemInfoCheck, "PrintSystemInfoCheck")
        Me.PrintSystemInfoCheck.Name = "PrintSystemInfoCheck"
        Me.PrintSystemInfoCheck.UseVisualStyleBackColor = True
        '
        'PrintNameCheck
        '
        resources.ApplyResources(Me.PrintNameCheck, "PrintNameCheck")
        Me.PrintNameCheck.Name = "PrintNameCheck"
        Me.PrintNameCheck.UseVisualStyleBackColor = True
        '
        'PrintAdrIdCheck
        '
        resources.ApplyResources(Me.PrintAdrIdCheck, "PrintAdrIdCheck")
        Me.PrintAdrIdCheck.Name = "PrintAdrIdCheck"
        Me.PrintAdrIdCheck.UseVisualStyleBackColor = True
        '
        'viHerstellerDruckformTableAdapter
        '
        Me.viHerstellerDruckformTableAdapter.ClearBeforeFill = True
        '
        'viHerstellerRegisternameTableAdapter
        '
        Me.viHerstellerRegisternameTableAdapter.ClearBeforeFill = True
        '
        'tbHerstellerBindingSource
        '
        Me.tbHerstellerBindingSource.DataMember = "tbHersteller"
        Me.tbHerstellerBindingSource.DataSource = Me.garriMexDataSet
        '
        'TbHerstellerTableAdapter
        '
        Me.TbHerstellerTableAdapter.ClearBeforeFill = True
        '
        'ProgressBar1
        '
        resources.ApplyResources(Me.ProgressBar1, "ProgressBar1")
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        '
        'fmDrucken
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.GroupBoxOptions)
        Me.Controls.Add(Me.GroupBoxFooting)
        Me.Controls.Add(Me.GroupBoxFont)
        Me.Controls.Add(Me.bnPrint)
        Me.Controls.Add(Me.GroupBoxDuplexMode)
        Me.Controls.Add(Me.liRegisternamen)
        Me.Controls.Add(Me.GroupBoxRange)
        Me.Controls.Add(Me.lbStatus)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.liOrganizer)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "fmDrucken"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.viHerstellerDruckformBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.garriMexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxRange.ResumeLayout(False)
        CType(Me.viHerstellerRegisternameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxDuplexMode.ResumeLayout(False)
        Me.GroupBoxFont.ResumeLayout(False)
        Me.GroupBoxFont.PerformLayout()
        Me.GroupBoxFooting.ResumeLayout(False)
        Me.GroupBoxFooting.PerformLayout()
        Me.GroupBoxOptions.ResumeLayout(False)
        CType(Me.tbHerstellerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DruckerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
