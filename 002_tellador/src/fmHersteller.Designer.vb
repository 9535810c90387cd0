<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmHersteller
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmHersteller))
        Me.blManufacturer = New System.Windows.Forms.Label
        Me.TbHerstellerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GarrimexDataSet = New tellador.garrimexDataSet
        Me.TbHerstellerTableAdapter = New tellador.garrimexDataSetTableAdapters.tbHerstellerTableAdapter
        Me.TableAdapterManager = New tellador.garrimexDataSetTableAdapters.TableAdapterManager
        Me.liHersteller = New System.Windows.Forms.ListBox
        Me.bnClose = New System.Windows.Forms.Button
        Me.bnCancel = New System.Windows.Forms.Button
        CType(Me.TbHerstellerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarrimexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'blManufacturer
        '
        resources.ApplyResources(Me.blManufacturer, "blManufacturer")
        Me.blManufacturer.Name = "blManufacturer"
        '
        'TbHerstellerBindingSource
        '
        Me.TbHerstellerBindingSource.DataMember = "tbHersteller"
        Me.TbHerstellerBindingSource.DataSource = Me.GarrimexDataSet
        '
        'GarrimexDataSet
        '
        Me.GarrimexDataSet.DataSetName = "garrimexDataSet"
        Me.GarrimexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TbHerstellerTableAdapter
        '
        Me.TbHerstellerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tbDruckFormSubTableAdapter = Nothing
        Me.TableAdapterManager.tbDruckFormTableAdapter = Nothing
        Me.TableAdapterManager.tbHerstellerDruckformTableAdapter = Nothing
        Me.TableAdapterManager.tbHerstellerRegisterTableAdapter = Nothing
        Me.TableAdapterManager.tbHerstellerTableAdapter = Me.TbHerstellerTableAdapter
        Me.TableAdapterManager.tbRegisterBuchstabeTableAdapter = Nothing
        Me.TableAdapterManager.tbRegisterNameTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = tellador.garrimexDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'liHersteller
        '
        Me.liHersteller.DataSource = Me.TbHerstellerBindingSource
        Me.liHersteller.DisplayMember = "HerstellerName"
        resources.ApplyResources(Me.liHersteller, "liHersteller")
        Me.liHersteller.FormattingEnabled = True
        Me.liHersteller.Name = "liHersteller"
        Me.liHersteller.ValueMember = "HerstellerNr"
        '
        'bnClose
        '
        Me.bnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.bnClose, "bnClose")
        Me.bnClose.Name = "bnClose"
        Me.bnClose.UseVisualStyleBackColor = True
        '
        'bnCancel
        '
        Me.bnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.bnCancel, "bnCancel")
        Me.bnCancel.Name = "bnCancel"
        Me.bnCancel.UseVisualStyleBackColor = True
        '
        'fmHersteller
        '
        Me.AcceptButton = Me.bnClose
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.bnClose
        Me.Controls.Add(Me.bnCancel)
        Me.Controls.Add(Me.bnClose)
        Me.Controls.Add(Me.liHersteller)
        Me.Controls.Add(Me.blManufacturer)
        Me.KeyPreview = True
        Me.Name = "fmHersteller"
        CType(Me.TbHerstellerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarrimexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents blManufacturer As System.Windows.Forms.Label
    Friend WithEvents GarrimexDataSet As tellador.garrimexDataSet
    Friend WithEvents TbHerstellerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TbHerstellerTableAdapter As tellador.garrimexDataSetTableAdapters.tbHerstellerTableAdapter
    Friend WithEvents TableAdapterManager As tellador.garrimexDataSetTableAdapters.TableAdapterManager
    Friend WithEvents liHersteller As System.Windows.Forms.ListBox
    Friend WithEvents bnClose As System.Windows.Forms.Button
    Friend WithEvents bnCancel As System.Windows.Forms.Button
End Class
