<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PageSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LabelMixerName = New System.Windows.Forms.Label()
        Me.TextBoxMixerName = New System.Windows.Forms.TextBox()
        Me.LabelConfiguration = New System.Windows.Forms.Label()
        Me.LabelCurrentConfig = New System.Windows.Forms.Label()
        Me.DataGridViewChannelTable = New System.Windows.Forms.DataGridView()
        Me.ColumnChannel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnLabel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnStereo = New A360ManagerCustomControls.DGV_RadioButtonGroupColumn()
        Me.ColumnSlot = New A360ManagerCustomControls.DGV_AudioInSlotSelectionComboBoxColumn()
        Me.DataGridViewPresetNames = New System.Windows.Forms.DataGridView()
        Me.ColumnPreset = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPresetName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewGroupNames = New System.Windows.Forms.DataGridView()
        Me.ColumnGroup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnGroupName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DataGridViewChannelTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewPresetNames, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewGroupNames, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(744, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PageSetupToolStripMenuItem, Me.PrintToolStripMenuItem, Me.ToolStripSeparator1, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'PageSetupToolStripMenuItem
        '
        Me.PageSetupToolStripMenuItem.Name = "PageSetupToolStripMenuItem"
        Me.PageSetupToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PageSetupToolStripMenuItem.Text = "Page Set&up..."
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PrintToolStripMenuItem.Text = "&Print..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(149, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.AboutToolStripMenuItem.Text = "&About ValroLor..."
        '
        'LabelMixerName
        '
        Me.LabelMixerName.AutoSize = True
        Me.LabelMixerName.Location = New System.Drawing.Point(12, 36)
        Me.LabelMixerName.Name = "LabelMixerName"
        Me.LabelMixerName.Size = New System.Drawing.Size(66, 13)
        Me.LabelMixerName.TabIndex = 1
        Me.LabelMixerName.Text = "Mixer Name:"
        '
        'TextBoxMixerName
        '
        Me.TextBoxMixerName.Location = New System.Drawing.Point(90, 33)
        Me.TextBoxMixerName.Name = "TextBoxMixerName"
        Me.TextBoxMixerName.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxMixerName.TabIndex = 2
        '
        'LabelConfiguration
        '
        Me.LabelConfiguration.AutoSize = True
        Me.LabelConfiguration.Location = New System.Drawing.Point(460, 36)
        Me.LabelConfiguration.Name = "LabelConfiguration"
        Me.LabelConfiguration.Size = New System.Drawing.Size(72, 13)
        Me.LabelConfiguration.TabIndex = 3
        Me.LabelConfiguration.Text = "Configuration:"
        '
        'LabelCurrentConfig
        '
        Me.LabelCurrentConfig.AutoSize = True
        Me.LabelCurrentConfig.Location = New System.Drawing.Point(540, 36)
        Me.LabelCurrentConfig.Name = "LabelCurrentConfig"
        Me.LabelCurrentConfig.Size = New System.Drawing.Size(41, 13)
        Me.LabelCurrentConfig.TabIndex = 4
        Me.LabelCurrentConfig.Text = "Default"
        '
        'DataGridViewChannelTable
        '
        Me.DataGridViewChannelTable.AllowUserToAddRows = False
        Me.DataGridViewChannelTable.AllowUserToDeleteRows = False
        Me.DataGridViewChannelTable.AllowUserToResizeRows = False
        Me.DataGridViewChannelTable.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewChannelTable.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnChannel, Me.ColumnLabel, Me.ColumnStereo, Me.ColumnSlot})
        Me.DataGridViewChannelTable.Location = New System.Drawing.Point(12, 66)
        Me.DataGridViewChannelTable.MultiSelect = False
        Me.DataGridViewChannelTable.Name = "DataGridViewChannelTable"
        Me.DataGridViewChannelTable.RowHeadersVisible = False
        Me.DataGridViewChannelTable.Size = New System.Drawing.Size(430, 420)
        Me.DataGridViewChannelTable.TabIndex = 5
        '
        'ColumnChannel
        '
        Me.ColumnChannel.HeaderText = "Channel"
        Me.ColumnChannel.Name = "ColumnChannel"
        Me.ColumnChannel.ReadOnly = True
        Me.ColumnChannel.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnChannel.Width = 60
        '
        'ColumnLabel
        '
        Me.ColumnLabel.HeaderText = "Label"
        Me.ColumnLabel.Name = "ColumnLabel"
        Me.ColumnLabel.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnLabel.Width = 150
        '
        'ColumnStereo
        '
        Me.ColumnStereo.HeaderText = "Stereo"
        Me.ColumnStereo.Name = "ColumnStereo"
        Me.ColumnStereo.ValueType = GetType(Boolean)
        Me.ColumnStereo.Width = 130
        '
        'ColumnSlot
        '
        Me.ColumnSlot.HeaderText = "Slot"
        Me.ColumnSlot.Name = "ColumnSlot"
        Me.ColumnSlot.Width = 70
        '
        'DataGridViewPresetNames
        '
        Me.DataGridViewPresetNames.AllowUserToAddRows = False
        Me.DataGridViewPresetNames.AllowUserToDeleteRows = False
        Me.DataGridViewPresetNames.AllowUserToResizeRows = False
        Me.DataGridViewPresetNames.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewPresetNames.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnPreset, Me.ColumnPresetName})
        Me.DataGridViewPresetNames.Location = New System.Drawing.Point(460, 66)
        Me.DataGridViewPresetNames.MultiSelect = False
        Me.DataGridViewPresetNames.Name = "DataGridViewPresetNames"
        Me.DataGridViewPresetNames.RowHeadersVisible = False
        Me.DataGridViewPresetNames.Size = New System.Drawing.Size(272, 230)
        Me.DataGridViewPresetNames.TabIndex = 6
        '
        'ColumnPreset
        '
        Me.ColumnPreset.HeaderText = "Preset"
        Me.ColumnPreset.Name = "ColumnPreset"
        Me.ColumnPreset.ReadOnly = True
        Me.ColumnPreset.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPreset.Width = 60
        '
        'ColumnPresetName
        '
        Me.ColumnPresetName.HeaderText = "Name"
        Me.ColumnPresetName.Name = "ColumnPresetName"
        Me.ColumnPresetName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnPresetName.Width = 190
        '
        'DataGridViewGroupNames
        '
        Me.DataGridViewGroupNames.AllowUserToAddRows = False
        Me.DataGridViewGroupNames.AllowUserToDeleteRows = False
        Me.DataGridViewGroupNames.AllowUserToResizeRows = False
        Me.DataGridViewGroupNames.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewGroupNames.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnGroup, Me.ColumnGroupName})
        Me.DataGridViewGroupNames.Location = New System.Drawing.Point(460, 310)
        Me.DataGridViewGroupNames.MultiSelect = False
        Me.DataGridViewGroupNames.Name = "DataGridViewGroupNames"
        Me.DataGridViewGroupNames.RowHeadersVisible = False
        Me.DataGridViewGroupNames.Size = New System.Drawing.Size(272, 120)
        Me.DataGridViewGroupNames.TabIndex = 7
        '
        'ColumnGroup
        '
        Me.ColumnGroup.HeaderText = "Group"
        Me.ColumnGroup.Name = "ColumnGroup"
        Me.ColumnGroup.ReadOnly = True
        Me.ColumnGroup.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnGroup.Width = 60
        '
        'ColumnGroupName
        '
        Me.ColumnGroupName.HeaderText = "Name"
        Me.ColumnGroupName.Name = "ColumnGroupName"
        Me.ColumnGroupName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnGroupName.Width = 190
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(744, 498)
        Me.Controls.Add(Me.DataGridViewGroupNames)
        Me.Controls.Add(Me.DataGridViewPresetNames)
        Me.Controls.Add(Me.DataGridViewChannelTable)
        Me.Controls.Add(Me.LabelCurrentConfig)
        Me.Controls.Add(Me.LabelConfiguration)
        Me.Controls.Add(Me.TextBoxMixerName)
        Me.Controls.Add(Me.LabelMixerName)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "ValroLor"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DataGridViewChannelTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewPresetNames, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewGroupNames, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PageSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelMixerName As System.Windows.Forms.Label
    Friend WithEvents TextBoxMixerName As System.Windows.Forms.TextBox
    Friend WithEvents LabelConfiguration As System.Windows.Forms.Label
    Friend WithEvents LabelCurrentConfig As System.Windows.Forms.Label
    Friend WithEvents DataGridViewChannelTable As System.Windows.Forms.DataGridView
    Friend WithEvents ColumnChannel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnLabel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnStereo As A360ManagerCustomControls.DGV_RadioButtonGroupColumn
    Friend WithEvents ColumnSlot As A360ManagerCustomControls.DGV_AudioInSlotSelectionComboBoxColumn
    Friend WithEvents DataGridViewPresetNames As System.Windows.Forms.DataGridView
    Friend WithEvents ColumnPreset As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPresetName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewGroupNames As System.Windows.Forms.DataGridView
    Friend WithEvents ColumnGroup As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnGroupName As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
