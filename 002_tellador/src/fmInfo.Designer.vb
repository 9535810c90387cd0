<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmInfo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmInfo))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.txVersion = New System.Windows.Forms.TextBox
        Me.txLbVersion = New System.Windows.Forms.TextBox
        Me.txLbBuild = New System.Windows.Forms.TextBox
        Me.txBuild = New System.Windows.Forms.TextBox
        Me.bnOK = New System.Windows.Forms.Button
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.txVersion, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txLbVersion, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txLbBuild, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txBuild, 1, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(66, 75)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(232, 65)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'txVersion
        '
        Me.txVersion.BackColor = System.Drawing.SystemColors.Control
        Me.txVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txVersion.Location = New System.Drawing.Point(119, 3)
        Me.txVersion.Name = "txVersion"
        Me.txVersion.ReadOnly = True
        Me.txVersion.Size = New System.Drawing.Size(110, 22)
        Me.txVersion.TabIndex = 0
        Me.txVersion.TabStop = False
        Me.txVersion.Text = ""
        '
        'txLbVersion
        '
        Me.txLbVersion.BackColor = System.Drawing.SystemColors.Control
        Me.txLbVersion.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txLbVersion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txLbVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txLbVersion.Location = New System.Drawing.Point(3, 3)
        Me.txLbVersion.Name = "txLbVersion"
        Me.txLbVersion.ReadOnly = True
        Me.txLbVersion.Size = New System.Drawing.Size(110, 15)
        Me.txLbVersion.TabIndex = 0
        Me.txLbVersion.TabStop = False
        Me.txLbVersion.Text = "Version"
        '
        'txLbBuild
        '
        Me.txLbBuild.BackColor = System.Drawing.SystemColors.Control
        Me.txLbBuild.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txLbBuild.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txLbBuild.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txLbBuild.Location = New System.Drawing.Point(3, 35)
        Me.txLbBuild.Name = "txLbBuild"
        Me.txLbBuild.ReadOnly = True
        Me.txLbBuild.Size = New System.Drawing.Size(110, 15)
        Me.txLbBuild.TabIndex = 0
        Me.txLbBuild.TabStop = False
        Me.txLbBuild.Text = "Build"
        '
        'txBuild
        '
        Me.txBuild.BackColor = System.Drawing.SystemColors.Control
        Me.txBuild.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txBuild.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txBuild.Location = New System.Drawing.Point(119, 35)
        Me.txBuild.Name = "txBuild"
        Me.txBuild.ReadOnly = True
        Me.txBuild.Size = New System.Drawing.Size(110, 22)
        Me.txBuild.TabIndex = 0
        Me.txBuild.TabStop = False
        Me.txBuild.Text = ""
        '
        'bnOK
        '
        Me.bnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bnOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bnOK.Location = New System.Drawing.Point(206, 155)
        Me.bnOK.Name = "bnOK"
        Me.bnOK.Size = New System.Drawing.Size(92, 32)
        Me.bnOK.TabIndex = 1
        Me.bnOK.Text = "OK"
        Me.bnOK.UseVisualStyleBackColor = True
        '
        'fmInfo
        '
        Me.AcceptButton = Me.bnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.bnOK
        Me.ClientSize = New System.Drawing.Size(381, 262)
        Me.Controls.Add(Me.bnOK)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.KeyPreview = True
        Me.Name = "fmInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Info"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txVersion As System.Windows.Forms.TextBox
    Friend WithEvents txLbVersion As System.Windows.Forms.TextBox
    Friend WithEvents txLbBuild As System.Windows.Forms.TextBox
    Friend WithEvents bnOK As System.Windows.Forms.Button
    Friend WithEvents txBuild As System.Windows.Forms.TextBox
End Class
