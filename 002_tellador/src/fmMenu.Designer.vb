<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmMenu
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmMenu))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.MenuItemFile = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.MenuItemSettings = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.MenuItemExit = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemAddressBook = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemExtras = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemImport = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemDelete = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItemHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.MenuItemRegister = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuItemInfo = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FAQToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VisitWwwtelladordeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.lbStatus = New System.Windows.Forms.Label
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItemFile, Me.MenuItemPrint, Me.MenuItemAddressBook, Me.MenuItemExtras, Me.ToolStripMenuItemHelp})
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'MenuItemFile
        '
        Me.MenuItemFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator1, Me.MenuItemSettings, Me.ToolStripSeparator2, Me.MenuItemExit})
        Me.MenuItemFile.Name = "MenuItemFile"
        resources.ApplyResources(Me.MenuItemFile, "MenuItemFile")
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'MenuItemSettings
        '
        Me.MenuItemSettings.Image = Global.tellador.My.Resources.Resources.Settings1
        Me.MenuItemSettings.Name = "MenuItemSettings"
        resources.ApplyResources(Me.MenuItemSettings, "MenuItemSettings")
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'MenuItemExit
        '
        Me.MenuItemExit.Name = "MenuItemExit"
        resources.ApplyResources(Me.MenuItemExit, "MenuItemExit")
        '
        'MenuItemPrint
        '
        Me.MenuItemPrint.Image = Global.tellador.My.Resources.Resources.PrintHS
        Me.MenuItemPrint.Name = "MenuItemPrint"
        resources.ApplyResources(Me.MenuItemPrint, "MenuItemPrint")
        '
        'MenuItemAddressBook
        '
        Me.MenuItemAddressBook.Image = Global.tellador.My.Resources.Resources.gnome_calendar
        Me.MenuItemAddressBook.Name = "MenuItemAddressBook"
        resources.ApplyResources(Me.MenuItemAddressBook, "MenuItemAddressBook")
        '
        'MenuItemExtras
        '
        Me.MenuItemExtras.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItemImport, Me.MenuItemDelete})
        Me.MenuItemExtras.Name = "MenuItemExtras"
        resources.ApplyResources(Me.MenuItemExtras, "MenuItemExtras")
        '
        'MenuItemImport
        '
        Me.MenuItemImport.Image = Global.tellador.My.Resources.Resources.NavForward
        Me.MenuItemImport.Name = "MenuItemImport"
        resources.ApplyResources(Me.MenuItemImport, "MenuItemImport")
        '
        'MenuItemDelete
        '
        Me.MenuItemDelete.Image = Global.tellador.My.Resources.Resources.delete
        Me.MenuItemDelete.Name = "MenuItemDelete"
        resources.ApplyResources(Me.MenuItemDelete, "MenuItemDelete")
        '
        'ToolStripMenuItemHelp
        '
        Me.ToolStripMenuItemHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator3, Me.MenuItemRegister, Me.MenuItemInfo, Me.HelpToolStripMenuItem, Me.FAQToolStripMenuItem, Me.VisitWwwtelladordeToolStripMenuItem})
        Me.ToolStripMenuItemHelp.Name = "ToolStripMenuItemHelp"
        resources.ApplyResources(Me.ToolStripMenuItemHelp, "ToolStripMenuItemHelp")
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'MenuItemRegister
        '
        Me.MenuItemRegister.Name = "MenuItemRegister"
        resources.ApplyResources(Me.MenuItemRegister, "MenuItemRegister")
        '
        'MenuItemInfo
        '
        Me.MenuItemInfo.Name = "MenuItemInfo"
        resources.ApplyResources(Me.MenuItemInfo, "MenuItemInfo")
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        resources.ApplyResources(Me.HelpToolStripMenuItem, "HelpToolStripMenuItem")
        '
        'FAQToolStripMenuItem
        '
        Me.FAQToolStripMenuItem.Name = "FAQToolStripMenuItem"
        resources.ApplyResources(Me.FAQToolStripMenuItem, "FAQToolStripMenuItem")
        '
        'VisitWwwtelladordeToolStripMenuItem
        '
        Me.VisitWwwtelladordeToolStripMenuItem.Name = "VisitWwwtelladordeToolStripMenuItem"
        resources.ApplyResources(Me.VisitWwwtelladordeToolStripMenuItem, "VisitWwwtelladordeToolStripMenuItem")
        '
        'lbStatus
        '
        resources.ApplyResources(Me.lbStatus, "lbStatus")
        Me.lbStatus.Name = "lbStatus"
        '
        'fmMenu
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.lbStatus)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "fmMenu"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuItemFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemExtras As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemImport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuItemRegister As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lbStatus As System.Windows.Forms.Label
    Friend WithEvents MenuItemDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemAddressBook As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FAQToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisitWwwtelladordeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
