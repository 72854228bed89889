<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AudioInSlotSelectionForm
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
        Me._Slots = New System.Windows.Forms.GroupBox()
        Me._ButtonPanel = New AudioSlotIdButtonPanel()
        Me.AudioInSlotSelectorButton2 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton3 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButtonNone = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton63 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton62 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton61 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton60 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton59 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton58 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton57 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton56 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton55 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton54 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton53 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton52 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton51 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton50 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton49 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton48 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton47 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton46 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton45 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton44 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton43 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton42 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton41 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton40 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton39 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton38 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton37 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton36 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton35 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton34 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton33 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton32 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton31 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton30 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton29 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton28 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton27 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton26 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton25 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton24 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton23 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton22 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton21 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton20 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton19 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton18 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton17 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton16 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton15 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton14 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton13 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton12 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton11 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton10 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton9 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton8 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton7 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton6 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton5 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton4 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton0 = New AudioInSlotIdButton()
        Me.AudioInSlotSelectorButton1 = New AudioInSlotIdButton()
        Me.LabelChannel = New System.Windows.Forms.Label()
        Me._Slots.SuspendLayout()
        Me._ButtonPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        '_Slots
        '
        Me._Slots.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me._Slots.Controls.Add(Me._ButtonPanel)
        Me._Slots.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Slots.Location = New System.Drawing.Point(12, 36)
        Me._Slots.Name = "_Slots"
        Me._Slots.Size = New System.Drawing.Size(125, 358)
        Me._Slots.TabIndex = 4
        Me._Slots.TabStop = False
        Me._Slots.Text = "Slots"
        '
        '_ButtonPanel
        '
        Me._ButtonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer))
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton2)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton3)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButtonNone)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton63)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton62)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton61)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton60)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton59)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton58)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton57)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton56)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton55)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton54)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton53)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton52)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton51)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton50)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton49)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton48)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton47)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton46)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton45)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton44)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton43)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton42)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton41)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton40)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton39)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton38)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton37)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton36)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton35)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton34)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton33)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton32)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton31)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton30)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton29)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton28)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton27)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton26)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton25)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton24)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton23)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton22)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton21)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton20)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton19)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton18)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton17)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton16)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton15)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton14)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton13)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton12)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton11)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton10)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton9)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton8)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton7)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton6)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton5)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton4)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton0)
        Me._ButtonPanel.Controls.Add(Me.AudioInSlotSelectorButton1)
        Me._ButtonPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ButtonPanel.ForeColor = System.Drawing.SystemColors.ControlText
        Me._ButtonPanel.Location = New System.Drawing.Point(2, 15)
        Me._ButtonPanel.Margin = New System.Windows.Forms.Padding(0)
        Me._ButtonPanel.Name = "_ButtonPanel"
        Me._ButtonPanel.Size = New System.Drawing.Size(121, 341)
        Me._ButtonPanel.TabIndex = 0
        '
        'AudioInSlotSelectorButton2
        '
        Me.AudioInSlotSelectorButton2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton2.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton2.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton2.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton2.Location = New System.Drawing.Point(61, 21)
        Me.AudioInSlotSelectorButton2.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton2.Name = "AudioInSlotSelectorButton2"
        Me.AudioInSlotSelectorButton2.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton2.SlotId = 2
        Me.AudioInSlotSelectorButton2.SlotInUse = False
        Me.AudioInSlotSelectorButton2.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton2.TabIndex = 3
        Me.AudioInSlotSelectorButton2.Text = "3"
        Me.AudioInSlotSelectorButton2.UseMnemonic = False
        Me.AudioInSlotSelectorButton2.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton3
        '
        Me.AudioInSlotSelectorButton3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton3.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton3.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton3.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton3.Location = New System.Drawing.Point(91, 21)
        Me.AudioInSlotSelectorButton3.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton3.Name = "AudioInSlotSelectorButton3"
        Me.AudioInSlotSelectorButton3.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton3.SlotId = 3
        Me.AudioInSlotSelectorButton3.SlotInUse = False
        Me.AudioInSlotSelectorButton3.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton3.TabIndex = 4
        Me.AudioInSlotSelectorButton3.Text = "4"
        Me.AudioInSlotSelectorButton3.UseMnemonic = False
        Me.AudioInSlotSelectorButton3.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButtonNone
        '
        Me.AudioInSlotSelectorButtonNone.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButtonNone.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButtonNone.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButtonNone.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AudioInSlotSelectorButtonNone.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButtonNone.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButtonNone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButtonNone.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButtonNone.Location = New System.Drawing.Point(1, 1)
        Me.AudioInSlotSelectorButtonNone.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.AudioInSlotSelectorButtonNone.Name = "AudioInSlotSelectorButtonNone"
        Me.AudioInSlotSelectorButtonNone.Size = New System.Drawing.Size(119, 19)
        Me.AudioInSlotSelectorButtonNone.SlotId = 255
        Me.AudioInSlotSelectorButtonNone.SlotInUse = False
        Me.AudioInSlotSelectorButtonNone.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButtonNone.TabIndex = 0
        Me.AudioInSlotSelectorButtonNone.Text = "None"
        Me.AudioInSlotSelectorButtonNone.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.AudioInSlotSelectorButtonNone.UseMnemonic = False
        Me.AudioInSlotSelectorButtonNone.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton63
        '
        Me.AudioInSlotSelectorButton63.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton63.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton63.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton63.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton63.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton63.Location = New System.Drawing.Point(91, 321)
        Me.AudioInSlotSelectorButton63.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton63.Name = "AudioInSlotSelectorButton63"
        Me.AudioInSlotSelectorButton63.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton63.SlotId = 63
        Me.AudioInSlotSelectorButton63.SlotInUse = False
        Me.AudioInSlotSelectorButton63.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton63.TabIndex = 64
        Me.AudioInSlotSelectorButton63.Text = "64"
        Me.AudioInSlotSelectorButton63.UseMnemonic = False
        Me.AudioInSlotSelectorButton63.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton62
        '
        Me.AudioInSlotSelectorButton62.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton62.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton62.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton62.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton62.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton62.Location = New System.Drawing.Point(61, 321)
        Me.AudioInSlotSelectorButton62.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton62.Name = "AudioInSlotSelectorButton62"
        Me.AudioInSlotSelectorButton62.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton62.SlotId = 62
        Me.AudioInSlotSelectorButton62.SlotInUse = False
        Me.AudioInSlotSelectorButton62.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton62.TabIndex = 63
        Me.AudioInSlotSelectorButton62.Text = "63"
        Me.AudioInSlotSelectorButton62.UseMnemonic = False
        Me.AudioInSlotSelectorButton62.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton61
        '
        Me.AudioInSlotSelectorButton61.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton61.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton61.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton61.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton61.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton61.Location = New System.Drawing.Point(31, 321)
        Me.AudioInSlotSelectorButton61.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton61.Name = "AudioInSlotSelectorButton61"
        Me.AudioInSlotSelectorButton61.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton61.SlotId = 61
        Me.AudioInSlotSelectorButton61.SlotInUse = False
        Me.AudioInSlotSelectorButton61.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton61.TabIndex = 62
        Me.AudioInSlotSelectorButton61.Text = "62"
        Me.AudioInSlotSelectorButton61.UseMnemonic = False
        Me.AudioInSlotSelectorButton61.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton60
        '
        Me.AudioInSlotSelectorButton60.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton60.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton60.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton60.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton60.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton60.Location = New System.Drawing.Point(1, 321)
        Me.AudioInSlotSelectorButton60.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton60.Name = "AudioInSlotSelectorButton60"
        Me.AudioInSlotSelectorButton60.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton60.SlotId = 60
        Me.AudioInSlotSelectorButton60.SlotInUse = False
        Me.AudioInSlotSelectorButton60.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton60.TabIndex = 61
        Me.AudioInSlotSelectorButton60.Text = "61"
        Me.AudioInSlotSelectorButton60.UseMnemonic = False
        Me.AudioInSlotSelectorButton60.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton59
        '
        Me.AudioInSlotSelectorButton59.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton59.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton59.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton59.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton59.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton59.Location = New System.Drawing.Point(91, 301)
        Me.AudioInSlotSelectorButton59.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton59.Name = "AudioInSlotSelectorButton59"
        Me.AudioInSlotSelectorButton59.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton59.SlotId = 59
        Me.AudioInSlotSelectorButton59.SlotInUse = False
        Me.AudioInSlotSelectorButton59.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton59.TabIndex = 60
        Me.AudioInSlotSelectorButton59.Text = "60"
        Me.AudioInSlotSelectorButton59.UseMnemonic = False
        Me.AudioInSlotSelectorButton59.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton58
        '
        Me.AudioInSlotSelectorButton58.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton58.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton58.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton58.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton58.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton58.Location = New System.Drawing.Point(61, 301)
        Me.AudioInSlotSelectorButton58.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton58.Name = "AudioInSlotSelectorButton58"
        Me.AudioInSlotSelectorButton58.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton58.SlotId = 58
        Me.AudioInSlotSelectorButton58.SlotInUse = False
        Me.AudioInSlotSelectorButton58.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton58.TabIndex = 59
        Me.AudioInSlotSelectorButton58.Text = "59"
        Me.AudioInSlotSelectorButton58.UseMnemonic = False
        Me.AudioInSlotSelectorButton58.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton57
        '
        Me.AudioInSlotSelectorButton57.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton57.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton57.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton57.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton57.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton57.Location = New System.Drawing.Point(31, 301)
        Me.AudioInSlotSelectorButton57.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton57.Name = "AudioInSlotSelectorButton57"
        Me.AudioInSlotSelectorButton57.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton57.SlotId = 57
        Me.AudioInSlotSelectorButton57.SlotInUse = False
        Me.AudioInSlotSelectorButton57.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton57.TabIndex = 58
        Me.AudioInSlotSelectorButton57.Text = "58"
        Me.AudioInSlotSelectorButton57.UseMnemonic = False
        Me.AudioInSlotSelectorButton57.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton56
        '
        Me.AudioInSlotSelectorButton56.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton56.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton56.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton56.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton56.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton56.Location = New System.Drawing.Point(1, 301)
        Me.AudioInSlotSelectorButton56.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton56.Name = "AudioInSlotSelectorButton56"
        Me.AudioInSlotSelectorButton56.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton56.SlotId = 56
        Me.AudioInSlotSelectorButton56.SlotInUse = False
        Me.AudioInSlotSelectorButton56.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton56.TabIndex = 57
        Me.AudioInSlotSelectorButton56.Text = "57"
        Me.AudioInSlotSelectorButton56.UseMnemonic = False
        Me.AudioInSlotSelectorButton56.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton55
        '
        Me.AudioInSlotSelectorButton55.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton55.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton55.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton55.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton55.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton55.Location = New System.Drawing.Point(91, 281)
        Me.AudioInSlotSelectorButton55.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton55.Name = "AudioInSlotSelectorButton55"
        Me.AudioInSlotSelectorButton55.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton55.SlotId = 55
        Me.AudioInSlotSelectorButton55.SlotInUse = False
        Me.AudioInSlotSelectorButton55.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton55.TabIndex = 56
        Me.AudioInSlotSelectorButton55.Text = "56"
        Me.AudioInSlotSelectorButton55.UseMnemonic = False
        Me.AudioInSlotSelectorButton55.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton54
        '
        Me.AudioInSlotSelectorButton54.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton54.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton54.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton54.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton54.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton54.Location = New System.Drawing.Point(61, 281)
        Me.AudioInSlotSelectorButton54.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton54.Name = "AudioInSlotSelectorButton54"
        Me.AudioInSlotSelectorButton54.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton54.SlotId = 54
        Me.AudioInSlotSelectorButton54.SlotInUse = False
        Me.AudioInSlotSelectorButton54.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton54.TabIndex = 55
        Me.AudioInSlotSelectorButton54.Text = "55"
        Me.AudioInSlotSelectorButton54.UseMnemonic = False
        Me.AudioInSlotSelectorButton54.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton53
        '
        Me.AudioInSlotSelectorButton53.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton53.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton53.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton53.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton53.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton53.Location = New System.Drawing.Point(31, 281)
        Me.AudioInSlotSelectorButton53.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton53.Name = "AudioInSlotSelectorButton53"
        Me.AudioInSlotSelectorButton53.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton53.SlotId = 53
        Me.AudioInSlotSelectorButton53.SlotInUse = False
        Me.AudioInSlotSelectorButton53.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton53.TabIndex = 54
        Me.AudioInSlotSelectorButton53.Text = "54"
        Me.AudioInSlotSelectorButton53.UseMnemonic = False
        Me.AudioInSlotSelectorButton53.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton52
        '
        Me.AudioInSlotSelectorButton52.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton52.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton52.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton52.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton52.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton52.Location = New System.Drawing.Point(1, 281)
        Me.AudioInSlotSelectorButton52.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton52.Name = "AudioInSlotSelectorButton52"
        Me.AudioInSlotSelectorButton52.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton52.SlotId = 52
        Me.AudioInSlotSelectorButton52.SlotInUse = False
        Me.AudioInSlotSelectorButton52.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton52.TabIndex = 53
        Me.AudioInSlotSelectorButton52.Text = "53"
        Me.AudioInSlotSelectorButton52.UseMnemonic = False
        Me.AudioInSlotSelectorButton52.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton51
        '
        Me.AudioInSlotSelectorButton51.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton51.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton51.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton51.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton51.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton51.Location = New System.Drawing.Point(91, 261)
        Me.AudioInSlotSelectorButton51.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton51.Name = "AudioInSlotSelectorButton51"
        Me.AudioInSlotSelectorButton51.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton51.SlotId = 51
        Me.AudioInSlotSelectorButton51.SlotInUse = False
        Me.AudioInSlotSelectorButton51.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton51.TabIndex = 52
        Me.AudioInSlotSelectorButton51.Text = "52"
        Me.AudioInSlotSelectorButton51.UseMnemonic = False
        Me.AudioInSlotSelectorButton51.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton50
        '
        Me.AudioInSlotSelectorButton50.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton50.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton50.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton50.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton50.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton50.Location = New System.Drawing.Point(61, 261)
        Me.AudioInSlotSelectorButton50.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton50.Name = "AudioInSlotSelectorButton50"
        Me.AudioInSlotSelectorButton50.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton50.SlotId = 50
        Me.AudioInSlotSelectorButton50.SlotInUse = False
        Me.AudioInSlotSelectorButton50.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton50.TabIndex = 51
        Me.AudioInSlotSelectorButton50.Text = "51"
        Me.AudioInSlotSelectorButton50.UseMnemonic = False
        Me.AudioInSlotSelectorButton50.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton49
        '
        Me.AudioInSlotSelectorButton49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton49.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton49.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton49.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton49.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton49.Location = New System.Drawing.Point(31, 261)
        Me.AudioInSlotSelectorButton49.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton49.Name = "AudioInSlotSelectorButton49"
        Me.AudioInSlotSelectorButton49.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton49.SlotId = 49
        Me.AudioInSlotSelectorButton49.SlotInUse = False
        Me.AudioInSlotSelectorButton49.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton49.TabIndex = 50
        Me.AudioInSlotSelectorButton49.Text = "50"
        Me.AudioInSlotSelectorButton49.UseMnemonic = False
        Me.AudioInSlotSelectorButton49.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton48
        '
        Me.AudioInSlotSelectorButton48.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton48.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton48.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton48.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton48.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton48.Location = New System.Drawing.Point(1, 261)
        Me.AudioInSlotSelectorButton48.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton48.Name = "AudioInSlotSelectorButton48"
        Me.AudioInSlotSelectorButton48.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton48.SlotId = 48
        Me.AudioInSlotSelectorButton48.SlotInUse = False
        Me.AudioInSlotSelectorButton48.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton48.TabIndex = 49
        Me.AudioInSlotSelectorButton48.Text = "49"
        Me.AudioInSlotSelectorButton48.UseMnemonic = False
        Me.AudioInSlotSelectorButton48.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton47
        '
        Me.AudioInSlotSelectorButton47.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton47.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton47.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton47.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton47.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton47.Location = New System.Drawing.Point(91, 241)
        Me.AudioInSlotSelectorButton47.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton47.Name = "AudioInSlotSelectorButton47"
        Me.AudioInSlotSelectorButton47.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton47.SlotId = 47
        Me.AudioInSlotSelectorButton47.SlotInUse = False
        Me.AudioInSlotSelectorButton47.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton47.TabIndex = 48
        Me.AudioInSlotSelectorButton47.Text = "48"
        Me.AudioInSlotSelectorButton47.UseMnemonic = False
        Me.AudioInSlotSelectorButton47.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton46
        '
        Me.AudioInSlotSelectorButton46.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton46.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton46.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton46.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton46.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton46.Location = New System.Drawing.Point(61, 241)
        Me.AudioInSlotSelectorButton46.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton46.Name = "AudioInSlotSelectorButton46"
        Me.AudioInSlotSelectorButton46.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton46.SlotId = 46
        Me.AudioInSlotSelectorButton46.SlotInUse = False
        Me.AudioInSlotSelectorButton46.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton46.TabIndex = 47
        Me.AudioInSlotSelectorButton46.Text = "47"
        Me.AudioInSlotSelectorButton46.UseMnemonic = False
        Me.AudioInSlotSelectorButton46.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton45
        '
        Me.AudioInSlotSelectorButton45.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton45.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton45.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton45.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton45.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton45.Location = New System.Drawing.Point(31, 241)
        Me.AudioInSlotSelectorButton45.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton45.Name = "AudioInSlotSelectorButton45"
        Me.AudioInSlotSelectorButton45.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton45.SlotId = 45
        Me.AudioInSlotSelectorButton45.SlotInUse = False
        Me.AudioInSlotSelectorButton45.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton45.TabIndex = 46
        Me.AudioInSlotSelectorButton45.Text = "46"
        Me.AudioInSlotSelectorButton45.UseMnemonic = False
        Me.AudioInSlotSelectorButton45.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton44
        '
        Me.AudioInSlotSelectorButton44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton44.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton44.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton44.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton44.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton44.Location = New System.Drawing.Point(1, 241)
        Me.AudioInSlotSelectorButton44.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton44.Name = "AudioInSlotSelectorButton44"
        Me.AudioInSlotSelectorButton44.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton44.SlotId = 44
        Me.AudioInSlotSelectorButton44.SlotInUse = False
        Me.AudioInSlotSelectorButton44.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton44.TabIndex = 45
        Me.AudioInSlotSelectorButton44.Text = "45"
        Me.AudioInSlotSelectorButton44.UseMnemonic = False
        Me.AudioInSlotSelectorButton44.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton43
        '
        Me.AudioInSlotSelectorButton43.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton43.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton43.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton43.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton43.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton43.Location = New System.Drawing.Point(91, 221)
        Me.AudioInSlotSelectorButton43.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton43.Name = "AudioInSlotSelectorButton43"
        Me.AudioInSlotSelectorButton43.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton43.SlotId = 43
        Me.AudioInSlotSelectorButton43.SlotInUse = False
        Me.AudioInSlotSelectorButton43.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton43.TabIndex = 44
        Me.AudioInSlotSelectorButton43.Text = "44"
        Me.AudioInSlotSelectorButton43.UseMnemonic = False
        Me.AudioInSlotSelectorButton43.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton42
        '
        Me.AudioInSlotSelectorButton42.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton42.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton42.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton42.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton42.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton42.Location = New System.Drawing.Point(61, 221)
        Me.AudioInSlotSelectorButton42.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton42.Name = "AudioInSlotSelectorButton42"
        Me.AudioInSlotSelectorButton42.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton42.SlotId = 42
        Me.AudioInSlotSelectorButton42.SlotInUse = False
        Me.AudioInSlotSelectorButton42.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton42.TabIndex = 43
        Me.AudioInSlotSelectorButton42.Text = "43"
        Me.AudioInSlotSelectorButton42.UseMnemonic = False
        Me.AudioInSlotSelectorButton42.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton41
        '
        Me.AudioInSlotSelectorButton41.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton41.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton41.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton41.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton41.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton41.Location = New System.Drawing.Point(31, 221)
        Me.AudioInSlotSelectorButton41.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton41.Name = "AudioInSlotSelectorButton41"
        Me.AudioInSlotSelectorButton41.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton41.SlotId = 41
        Me.AudioInSlotSelectorButton41.SlotInUse = False
        Me.AudioInSlotSelectorButton41.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton41.TabIndex = 42
        Me.AudioInSlotSelectorButton41.Text = "42"
        Me.AudioInSlotSelectorButton41.UseMnemonic = False
        Me.AudioInSlotSelectorButton41.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton40
        '
        Me.AudioInSlotSelectorButton40.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton40.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton40.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton40.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton40.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton40.Location = New System.Drawing.Point(1, 221)
        Me.AudioInSlotSelectorButton40.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton40.Name = "AudioInSlotSelectorButton40"
        Me.AudioInSlotSelectorButton40.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton40.SlotId = 40
        Me.AudioInSlotSelectorButton40.SlotInUse = False
        Me.AudioInSlotSelectorButton40.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton40.TabIndex = 41
        Me.AudioInSlotSelectorButton40.Text = "41"
        Me.AudioInSlotSelectorButton40.UseMnemonic = False
        Me.AudioInSlotSelectorButton40.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton39
        '
        Me.AudioInSlotSelectorButton39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton39.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton39.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton39.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton39.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton39.Location = New System.Drawing.Point(91, 201)
        Me.AudioInSlotSelectorButton39.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton39.Name = "AudioInSlotSelectorButton39"
        Me.AudioInSlotSelectorButton39.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton39.SlotId = 39
        Me.AudioInSlotSelectorButton39.SlotInUse = False
        Me.AudioInSlotSelectorButton39.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton39.TabIndex = 40
        Me.AudioInSlotSelectorButton39.Text = "40"
        Me.AudioInSlotSelectorButton39.UseMnemonic = False
        Me.AudioInSlotSelectorButton39.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton38
        '
        Me.AudioInSlotSelectorButton38.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton38.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton38.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton38.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton38.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton38.Location = New System.Drawing.Point(61, 201)
        Me.AudioInSlotSelectorButton38.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton38.Name = "AudioInSlotSelectorButton38"
        Me.AudioInSlotSelectorButton38.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton38.SlotId = 38
        Me.AudioInSlotSelectorButton38.SlotInUse = False
        Me.AudioInSlotSelectorButton38.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton38.TabIndex = 39
        Me.AudioInSlotSelectorButton38.Text = "39"
        Me.AudioInSlotSelectorButton38.UseMnemonic = False
        Me.AudioInSlotSelectorButton38.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton37
        '
        Me.AudioInSlotSelectorButton37.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton37.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton37.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton37.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton37.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton37.Location = New System.Drawing.Point(31, 201)
        Me.AudioInSlotSelectorButton37.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton37.Name = "AudioInSlotSelectorButton37"
        Me.AudioInSlotSelectorButton37.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton37.SlotId = 37
        Me.AudioInSlotSelectorButton37.SlotInUse = False
        Me.AudioInSlotSelectorButton37.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton37.TabIndex = 38
        Me.AudioInSlotSelectorButton37.Text = "38"
        Me.AudioInSlotSelectorButton37.UseMnemonic = False
        Me.AudioInSlotSelectorButton37.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton36
        '
        Me.AudioInSlotSelectorButton36.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton36.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton36.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton36.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton36.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton36.Location = New System.Drawing.Point(1, 201)
        Me.AudioInSlotSelectorButton36.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton36.Name = "AudioInSlotSelectorButton36"
        Me.AudioInSlotSelectorButton36.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton36.SlotId = 36
        Me.AudioInSlotSelectorButton36.SlotInUse = False
        Me.AudioInSlotSelectorButton36.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton36.TabIndex = 37
        Me.AudioInSlotSelectorButton36.Text = "37"
        Me.AudioInSlotSelectorButton36.UseMnemonic = False
        Me.AudioInSlotSelectorButton36.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton35
        '
        Me.AudioInSlotSelectorButton35.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton35.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton35.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton35.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton35.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton35.Location = New System.Drawing.Point(91, 181)
        Me.AudioInSlotSelectorButton35.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton35.Name = "AudioInSlotSelectorButton35"
        Me.AudioInSlotSelectorButton35.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton35.SlotId = 35
        Me.AudioInSlotSelectorButton35.SlotInUse = False
        Me.AudioInSlotSelectorButton35.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton35.TabIndex = 36
        Me.AudioInSlotSelectorButton35.Text = "36"
        Me.AudioInSlotSelectorButton35.UseMnemonic = False
        Me.AudioInSlotSelectorButton35.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton34
        '
        Me.AudioInSlotSelectorButton34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton34.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton34.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton34.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton34.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton34.Location = New System.Drawing.Point(61, 181)
        Me.AudioInSlotSelectorButton34.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton34.Name = "AudioInSlotSelectorButton34"
        Me.AudioInSlotSelectorButton34.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton34.SlotId = 34
        Me.AudioInSlotSelectorButton34.SlotInUse = False
        Me.AudioInSlotSelectorButton34.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton34.TabIndex = 35
        Me.AudioInSlotSelectorButton34.Text = "35"
        Me.AudioInSlotSelectorButton34.UseMnemonic = False
        Me.AudioInSlotSelectorButton34.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton33
        '
        Me.AudioInSlotSelectorButton33.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton33.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton33.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton33.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton33.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton33.Location = New System.Drawing.Point(31, 181)
        Me.AudioInSlotSelectorButton33.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton33.Name = "AudioInSlotSelectorButton33"
        Me.AudioInSlotSelectorButton33.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton33.SlotId = 33
        Me.AudioInSlotSelectorButton33.SlotInUse = False
        Me.AudioInSlotSelectorButton33.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton33.TabIndex = 34
        Me.AudioInSlotSelectorButton33.Text = "34"
        Me.AudioInSlotSelectorButton33.UseMnemonic = False
        Me.AudioInSlotSelectorButton33.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton32
        '
        Me.AudioInSlotSelectorButton32.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton32.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton32.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton32.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton32.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton32.Location = New System.Drawing.Point(1, 181)
        Me.AudioInSlotSelectorButton32.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton32.Name = "AudioInSlotSelectorButton32"
        Me.AudioInSlotSelectorButton32.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton32.SlotId = 32
        Me.AudioInSlotSelectorButton32.SlotInUse = False
        Me.AudioInSlotSelectorButton32.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton32.TabIndex = 33
        Me.AudioInSlotSelectorButton32.Text = "33"
        Me.AudioInSlotSelectorButton32.UseMnemonic = False
        Me.AudioInSlotSelectorButton32.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton31
        '
        Me.AudioInSlotSelectorButton31.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton31.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton31.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton31.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton31.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton31.Location = New System.Drawing.Point(91, 161)
        Me.AudioInSlotSelectorButton31.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton31.Name = "AudioInSlotSelectorButton31"
        Me.AudioInSlotSelectorButton31.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton31.SlotId = 31
        Me.AudioInSlotSelectorButton31.SlotInUse = False
        Me.AudioInSlotSelectorButton31.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton31.TabIndex = 32
        Me.AudioInSlotSelectorButton31.Text = "32"
        Me.AudioInSlotSelectorButton31.UseMnemonic = False
        Me.AudioInSlotSelectorButton31.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton30
        '
        Me.AudioInSlotSelectorButton30.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton30.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton30.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton30.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton30.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton30.Location = New System.Drawing.Point(61, 161)
        Me.AudioInSlotSelectorButton30.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton30.Name = "AudioInSlotSelectorButton30"
        Me.AudioInSlotSelectorButton30.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton30.SlotId = 30
        Me.AudioInSlotSelectorButton30.SlotInUse = False
        Me.AudioInSlotSelectorButton30.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton30.TabIndex = 31
        Me.AudioInSlotSelectorButton30.Text = "31"
        Me.AudioInSlotSelectorButton30.UseMnemonic = False
        Me.AudioInSlotSelectorButton30.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton29
        '
        Me.AudioInSlotSelectorButton29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton29.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton29.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton29.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton29.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton29.Location = New System.Drawing.Point(31, 161)
        Me.AudioInSlotSelectorButton29.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton29.Name = "AudioInSlotSelectorButton29"
        Me.AudioInSlotSelectorButton29.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton29.SlotId = 29
        Me.AudioInSlotSelectorButton29.SlotInUse = False
        Me.AudioInSlotSelectorButton29.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton29.TabIndex = 30
        Me.AudioInSlotSelectorButton29.Text = "30"
        Me.AudioInSlotSelectorButton29.UseMnemonic = False
        Me.AudioInSlotSelectorButton29.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton28
        '
        Me.AudioInSlotSelectorButton28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton28.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton28.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton28.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton28.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton28.Location = New System.Drawing.Point(1, 161)
        Me.AudioInSlotSelectorButton28.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton28.Name = "AudioInSlotSelectorButton28"
        Me.AudioInSlotSelectorButton28.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton28.SlotId = 28
        Me.AudioInSlotSelectorButton28.SlotInUse = False
        Me.AudioInSlotSelectorButton28.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton28.TabIndex = 29
        Me.AudioInSlotSelectorButton28.Text = "29"
        Me.AudioInSlotSelectorButton28.UseMnemonic = False
        Me.AudioInSlotSelectorButton28.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton27
        '
        Me.AudioInSlotSelectorButton27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton27.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton27.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton27.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton27.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton27.Location = New System.Drawing.Point(91, 141)
        Me.AudioInSlotSelectorButton27.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton27.Name = "AudioInSlotSelectorButton27"
        Me.AudioInSlotSelectorButton27.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton27.SlotId = 27
        Me.AudioInSlotSelectorButton27.SlotInUse = False
        Me.AudioInSlotSelectorButton27.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton27.TabIndex = 28
        Me.AudioInSlotSelectorButton27.Text = "28"
        Me.AudioInSlotSelectorButton27.UseMnemonic = False
        Me.AudioInSlotSelectorButton27.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton26
        '
        Me.AudioInSlotSelectorButton26.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton26.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton26.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton26.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton26.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton26.Location = New System.Drawing.Point(61, 141)
        Me.AudioInSlotSelectorButton26.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton26.Name = "AudioInSlotSelectorButton26"
        Me.AudioInSlotSelectorButton26.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton26.SlotId = 26
        Me.AudioInSlotSelectorButton26.SlotInUse = False
        Me.AudioInSlotSelectorButton26.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton26.TabIndex = 27
        Me.AudioInSlotSelectorButton26.Text = "27"
        Me.AudioInSlotSelectorButton26.UseMnemonic = False
        Me.AudioInSlotSelectorButton26.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton25
        '
        Me.AudioInSlotSelectorButton25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton25.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton25.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton25.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton25.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton25.Location = New System.Drawing.Point(31, 141)
        Me.AudioInSlotSelectorButton25.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton25.Name = "AudioInSlotSelectorButton25"
        Me.AudioInSlotSelectorButton25.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton25.SlotId = 25
        Me.AudioInSlotSelectorButton25.SlotInUse = False
        Me.AudioInSlotSelectorButton25.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton25.TabIndex = 26
        Me.AudioInSlotSelectorButton25.Text = "26"
        Me.AudioInSlotSelectorButton25.UseMnemonic = False
        Me.AudioInSlotSelectorButton25.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton24
        '
        Me.AudioInSlotSelectorButton24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton24.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton24.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton24.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton24.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton24.Location = New System.Drawing.Point(1, 141)
        Me.AudioInSlotSelectorButton24.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton24.Name = "AudioInSlotSelectorButton24"
        Me.AudioInSlotSelectorButton24.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton24.SlotId = 24
        Me.AudioInSlotSelectorButton24.SlotInUse = False
        Me.AudioInSlotSelectorButton24.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton24.TabIndex = 25
        Me.AudioInSlotSelectorButton24.Text = "25"
        Me.AudioInSlotSelectorButton24.UseMnemonic = False
        Me.AudioInSlotSelectorButton24.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton23
        '
        Me.AudioInSlotSelectorButton23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton23.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton23.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton23.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton23.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton23.Location = New System.Drawing.Point(91, 121)
        Me.AudioInSlotSelectorButton23.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton23.Name = "AudioInSlotSelectorButton23"
        Me.AudioInSlotSelectorButton23.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton23.SlotId = 23
        Me.AudioInSlotSelectorButton23.SlotInUse = False
        Me.AudioInSlotSelectorButton23.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton23.TabIndex = 24
        Me.AudioInSlotSelectorButton23.Text = "24"
        Me.AudioInSlotSelectorButton23.UseMnemonic = False
        Me.AudioInSlotSelectorButton23.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton22
        '
        Me.AudioInSlotSelectorButton22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton22.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton22.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton22.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton22.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton22.Location = New System.Drawing.Point(61, 121)
        Me.AudioInSlotSelectorButton22.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton22.Name = "AudioInSlotSelectorButton22"
        Me.AudioInSlotSelectorButton22.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton22.SlotId = 22
        Me.AudioInSlotSelectorButton22.SlotInUse = False
        Me.AudioInSlotSelectorButton22.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton22.TabIndex = 23
        Me.AudioInSlotSelectorButton22.Text = "23"
        Me.AudioInSlotSelectorButton22.UseMnemonic = False
        Me.AudioInSlotSelectorButton22.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton21
        '
        Me.AudioInSlotSelectorButton21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton21.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton21.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton21.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton21.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton21.Location = New System.Drawing.Point(31, 121)
        Me.AudioInSlotSelectorButton21.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton21.Name = "AudioInSlotSelectorButton21"
        Me.AudioInSlotSelectorButton21.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton21.SlotId = 21
        Me.AudioInSlotSelectorButton21.SlotInUse = False
        Me.AudioInSlotSelectorButton21.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton21.TabIndex = 22
        Me.AudioInSlotSelectorButton21.Text = "22"
        Me.AudioInSlotSelectorButton21.UseMnemonic = False
        Me.AudioInSlotSelectorButton21.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton20
        '
        Me.AudioInSlotSelectorButton20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton20.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton20.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton20.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton20.Location = New System.Drawing.Point(1, 121)
        Me.AudioInSlotSelectorButton20.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton20.Name = "AudioInSlotSelectorButton20"
        Me.AudioInSlotSelectorButton20.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton20.SlotId = 20
        Me.AudioInSlotSelectorButton20.SlotInUse = False
        Me.AudioInSlotSelectorButton20.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton20.TabIndex = 21
        Me.AudioInSlotSelectorButton20.Text = "21"
        Me.AudioInSlotSelectorButton20.UseMnemonic = False
        Me.AudioInSlotSelectorButton20.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton19
        '
        Me.AudioInSlotSelectorButton19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton19.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton19.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton19.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton19.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton19.Location = New System.Drawing.Point(91, 101)
        Me.AudioInSlotSelectorButton19.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton19.Name = "AudioInSlotSelectorButton19"
        Me.AudioInSlotSelectorButton19.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton19.SlotId = 19
        Me.AudioInSlotSelectorButton19.SlotInUse = False
        Me.AudioInSlotSelectorButton19.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton19.TabIndex = 20
        Me.AudioInSlotSelectorButton19.Text = "20"
        Me.AudioInSlotSelectorButton19.UseMnemonic = False
        Me.AudioInSlotSelectorButton19.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton18
        '
        Me.AudioInSlotSelectorButton18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton18.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton18.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton18.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton18.Location = New System.Drawing.Point(61, 101)
        Me.AudioInSlotSelectorButton18.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton18.Name = "AudioInSlotSelectorButton18"
        Me.AudioInSlotSelectorButton18.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton18.SlotId = 18
        Me.AudioInSlotSelectorButton18.SlotInUse = False
        Me.AudioInSlotSelectorButton18.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton18.TabIndex = 19
        Me.AudioInSlotSelectorButton18.Text = "19"
        Me.AudioInSlotSelectorButton18.UseMnemonic = False
        Me.AudioInSlotSelectorButton18.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton17
        '
        Me.AudioInSlotSelectorButton17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton17.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton17.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton17.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton17.Location = New System.Drawing.Point(31, 101)
        Me.AudioInSlotSelectorButton17.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton17.Name = "AudioInSlotSelectorButton17"
        Me.AudioInSlotSelectorButton17.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton17.SlotId = 17
        Me.AudioInSlotSelectorButton17.SlotInUse = False
        Me.AudioInSlotSelectorButton17.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton17.TabIndex = 18
        Me.AudioInSlotSelectorButton17.Text = "18"
        Me.AudioInSlotSelectorButton17.UseMnemonic = False
        Me.AudioInSlotSelectorButton17.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton16
        '
        Me.AudioInSlotSelectorButton16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton16.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton16.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton16.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton16.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton16.Location = New System.Drawing.Point(1, 101)
        Me.AudioInSlotSelectorButton16.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton16.Name = "AudioInSlotSelectorButton16"
        Me.AudioInSlotSelectorButton16.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton16.SlotId = 16
        Me.AudioInSlotSelectorButton16.SlotInUse = False
        Me.AudioInSlotSelectorButton16.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton16.TabIndex = 17
        Me.AudioInSlotSelectorButton16.Text = "17"
        Me.AudioInSlotSelectorButton16.UseMnemonic = False
        Me.AudioInSlotSelectorButton16.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton15
        '
        Me.AudioInSlotSelectorButton15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton15.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton15.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton15.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton15.Location = New System.Drawing.Point(91, 81)
        Me.AudioInSlotSelectorButton15.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton15.Name = "AudioInSlotSelectorButton15"
        Me.AudioInSlotSelectorButton15.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton15.SlotId = 15
        Me.AudioInSlotSelectorButton15.SlotInUse = False
        Me.AudioInSlotSelectorButton15.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton15.TabIndex = 16
        Me.AudioInSlotSelectorButton15.Text = "16"
        Me.AudioInSlotSelectorButton15.UseMnemonic = False
        Me.AudioInSlotSelectorButton15.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton14
        '
        Me.AudioInSlotSelectorButton14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton14.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton14.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton14.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton14.Location = New System.Drawing.Point(61, 81)
        Me.AudioInSlotSelectorButton14.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton14.Name = "AudioInSlotSelectorButton14"
        Me.AudioInSlotSelectorButton14.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton14.SlotId = 14
        Me.AudioInSlotSelectorButton14.SlotInUse = False
        Me.AudioInSlotSelectorButton14.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton14.TabIndex = 15
        Me.AudioInSlotSelectorButton14.Text = "15"
        Me.AudioInSlotSelectorButton14.UseMnemonic = False
        Me.AudioInSlotSelectorButton14.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton13
        '
        Me.AudioInSlotSelectorButton13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton13.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton13.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton13.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton13.Location = New System.Drawing.Point(31, 81)
        Me.AudioInSlotSelectorButton13.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton13.Name = "AudioInSlotSelectorButton13"
        Me.AudioInSlotSelectorButton13.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton13.SlotId = 13
        Me.AudioInSlotSelectorButton13.SlotInUse = False
        Me.AudioInSlotSelectorButton13.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton13.TabIndex = 14
        Me.AudioInSlotSelectorButton13.Text = "14"
        Me.AudioInSlotSelectorButton13.UseMnemonic = False
        Me.AudioInSlotSelectorButton13.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton12
        '
        Me.AudioInSlotSelectorButton12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton12.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton12.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton12.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton12.Location = New System.Drawing.Point(1, 81)
        Me.AudioInSlotSelectorButton12.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton12.Name = "AudioInSlotSelectorButton12"
        Me.AudioInSlotSelectorButton12.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton12.SlotId = 12
        Me.AudioInSlotSelectorButton12.SlotInUse = False
        Me.AudioInSlotSelectorButton12.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton12.TabIndex = 13
        Me.AudioInSlotSelectorButton12.Text = "13"
        Me.AudioInSlotSelectorButton12.UseMnemonic = False
        Me.AudioInSlotSelectorButton12.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton11
        '
        Me.AudioInSlotSelectorButton11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton11.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton11.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton11.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton11.Location = New System.Drawing.Point(91, 61)
        Me.AudioInSlotSelectorButton11.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton11.Name = "AudioInSlotSelectorButton11"
        Me.AudioInSlotSelectorButton11.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton11.SlotId = 11
        Me.AudioInSlotSelectorButton11.SlotInUse = False
        Me.AudioInSlotSelectorButton11.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton11.TabIndex = 12
        Me.AudioInSlotSelectorButton11.Text = "12"
        Me.AudioInSlotSelectorButton11.UseMnemonic = False
        Me.AudioInSlotSelectorButton11.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton10
        '
        Me.AudioInSlotSelectorButton10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton10.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton10.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton10.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton10.Location = New System.Drawing.Point(61, 61)
        Me.AudioInSlotSelectorButton10.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton10.Name = "AudioInSlotSelectorButton10"
        Me.AudioInSlotSelectorButton10.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton10.SlotId = 10
        Me.AudioInSlotSelectorButton10.SlotInUse = False
        Me.AudioInSlotSelectorButton10.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton10.TabIndex = 11
        Me.AudioInSlotSelectorButton10.Text = "11"
        Me.AudioInSlotSelectorButton10.UseMnemonic = False
        Me.AudioInSlotSelectorButton10.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton9
        '
        Me.AudioInSlotSelectorButton9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton9.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton9.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton9.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton9.Location = New System.Drawing.Point(31, 61)
        Me.AudioInSlotSelectorButton9.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton9.Name = "AudioInSlotSelectorButton9"
        Me.AudioInSlotSelectorButton9.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton9.SlotId = 9
        Me.AudioInSlotSelectorButton9.SlotInUse = False
        Me.AudioInSlotSelectorButton9.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton9.TabIndex = 10
        Me.AudioInSlotSelectorButton9.Text = "10"
        Me.AudioInSlotSelectorButton9.UseMnemonic = False
        Me.AudioInSlotSelectorButton9.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton8
        '
        Me.AudioInSlotSelectorButton8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton8.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton8.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton8.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton8.Location = New System.Drawing.Point(1, 61)
        Me.AudioInSlotSelectorButton8.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton8.Name = "AudioInSlotSelectorButton8"
        Me.AudioInSlotSelectorButton8.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton8.SlotId = 8
        Me.AudioInSlotSelectorButton8.SlotInUse = False
        Me.AudioInSlotSelectorButton8.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton8.TabIndex = 9
        Me.AudioInSlotSelectorButton8.Text = "9"
        Me.AudioInSlotSelectorButton8.UseMnemonic = False
        Me.AudioInSlotSelectorButton8.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton7
        '
        Me.AudioInSlotSelectorButton7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton7.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton7.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton7.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton7.Location = New System.Drawing.Point(91, 41)
        Me.AudioInSlotSelectorButton7.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton7.Name = "AudioInSlotSelectorButton7"
        Me.AudioInSlotSelectorButton7.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton7.SlotId = 7
        Me.AudioInSlotSelectorButton7.SlotInUse = False
        Me.AudioInSlotSelectorButton7.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton7.TabIndex = 8
        Me.AudioInSlotSelectorButton7.Text = "8"
        Me.AudioInSlotSelectorButton7.UseMnemonic = False
        Me.AudioInSlotSelectorButton7.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton6
        '
        Me.AudioInSlotSelectorButton6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton6.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton6.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton6.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton6.Location = New System.Drawing.Point(61, 41)
        Me.AudioInSlotSelectorButton6.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton6.Name = "AudioInSlotSelectorButton6"
        Me.AudioInSlotSelectorButton6.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton6.SlotId = 6
        Me.AudioInSlotSelectorButton6.SlotInUse = False
        Me.AudioInSlotSelectorButton6.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton6.TabIndex = 7
        Me.AudioInSlotSelectorButton6.Text = "7"
        Me.AudioInSlotSelectorButton6.UseMnemonic = False
        Me.AudioInSlotSelectorButton6.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton5
        '
        Me.AudioInSlotSelectorButton5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton5.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton5.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton5.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton5.Location = New System.Drawing.Point(31, 41)
        Me.AudioInSlotSelectorButton5.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton5.Name = "AudioInSlotSelectorButton5"
        Me.AudioInSlotSelectorButton5.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton5.SlotId = 5
        Me.AudioInSlotSelectorButton5.SlotInUse = False
        Me.AudioInSlotSelectorButton5.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton5.TabIndex = 6
        Me.AudioInSlotSelectorButton5.Text = "6"
        Me.AudioInSlotSelectorButton5.UseMnemonic = False
        Me.AudioInSlotSelectorButton5.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton4
        '
        Me.AudioInSlotSelectorButton4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton4.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton4.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton4.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton4.Location = New System.Drawing.Point(1, 41)
        Me.AudioInSlotSelectorButton4.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton4.Name = "AudioInSlotSelectorButton4"
        Me.AudioInSlotSelectorButton4.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton4.SlotId = 4
        Me.AudioInSlotSelectorButton4.SlotInUse = False
        Me.AudioInSlotSelectorButton4.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton4.TabIndex = 5
        Me.AudioInSlotSelectorButton4.Text = "5"
        Me.AudioInSlotSelectorButton4.UseMnemonic = False
        Me.AudioInSlotSelectorButton4.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton0
        '
        Me.AudioInSlotSelectorButton0.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton0.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton0.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton0.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton0.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton0.Location = New System.Drawing.Point(1, 21)
        Me.AudioInSlotSelectorButton0.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton0.Name = "AudioInSlotSelectorButton0"
        Me.AudioInSlotSelectorButton0.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton0.SlotId = 0
        Me.AudioInSlotSelectorButton0.SlotInUse = False
        Me.AudioInSlotSelectorButton0.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton0.TabIndex = 1
        Me.AudioInSlotSelectorButton0.Text = "1"
        Me.AudioInSlotSelectorButton0.UseMnemonic = False
        Me.AudioInSlotSelectorButton0.UseVisualStyleBackColor = False
        '
        'AudioInSlotSelectorButton1
        '
        Me.AudioInSlotSelectorButton1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AudioInSlotSelectorButton1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AudioInSlotSelectorButton1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.AudioInSlotSelectorButton1.FlatAppearance.BorderSize = 0
        Me.AudioInSlotSelectorButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AudioInSlotSelectorButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AudioInSlotSelectorButton1.ForeColor = System.Drawing.Color.Black
        Me.AudioInSlotSelectorButton1.Location = New System.Drawing.Point(31, 21)
        Me.AudioInSlotSelectorButton1.Margin = New System.Windows.Forms.Padding(1, 1, 0, 0)
        Me.AudioInSlotSelectorButton1.Name = "AudioInSlotSelectorButton1"
        Me.AudioInSlotSelectorButton1.Size = New System.Drawing.Size(29, 19)
        Me.AudioInSlotSelectorButton1.SlotId = 1
        Me.AudioInSlotSelectorButton1.SlotInUse = False
        Me.AudioInSlotSelectorButton1.SlotOwnerDescription = ""
        Me.AudioInSlotSelectorButton1.TabIndex = 2
        Me.AudioInSlotSelectorButton1.Text = "2"
        Me.AudioInSlotSelectorButton1.UseMnemonic = False
        Me.AudioInSlotSelectorButton1.UseVisualStyleBackColor = False
        '
        'LabelChannel
        '
        Me.LabelChannel.AutoSize = True
        Me.LabelChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelChannel.Location = New System.Drawing.Point(9, 10)
        Me.LabelChannel.Name = "LabelChannel"
        Me.LabelChannel.Size = New System.Drawing.Size(65, 13)
        Me.LabelChannel.TabIndex = 5
        Me.LabelChannel.Text = "Channel Z"
        '
        'AudioInSlotSelectionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(150, 406)
        Me.Controls.Add(Me.LabelChannel)
        Me.Controls.Add(Me._Slots)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AudioInSlotSelectionForm"
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = " Select Slot"
        Me._Slots.ResumeLayout(False)
        Me._ButtonPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _ButtonPanel As AudioSlotIdButtonPanel
    Friend WithEvents AudioInSlotSelectorButton2 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton3 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButtonNone As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton63 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton62 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton61 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton60 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton59 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton58 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton57 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton56 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton55 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton54 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton53 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton52 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton51 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton50 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton49 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton48 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton47 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton46 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton45 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton44 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton43 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton42 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton41 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton40 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton39 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton38 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton37 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton36 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton35 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton34 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton33 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton32 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton31 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton30 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton29 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton28 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton27 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton26 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton25 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton24 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton23 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton22 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton21 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton20 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton19 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton18 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton17 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton16 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton15 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton14 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton13 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton12 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton11 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton10 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton9 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton8 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton7 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton6 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton5 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton4 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton0 As AudioInSlotIdButton
    Friend WithEvents AudioInSlotSelectorButton1 As AudioInSlotIdButton
    Friend WithEvents _Slots As System.Windows.Forms.GroupBox
    Friend WithEvents LabelChannel As System.Windows.Forms.Label
End Class
