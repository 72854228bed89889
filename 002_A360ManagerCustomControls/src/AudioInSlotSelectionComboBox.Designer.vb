<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AudioInSlotSelectionComboBox
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me._FlyOutButton = New FlyOutButton()
        Me._SlotTextEntryBox = New AudioInSlotTextBox()
        Me.SuspendLayout()
        '
        '_FlyOutButton
        '
        Me._FlyOutButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._FlyOutButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FlyOutButton.FlatAppearance.BorderSize = 0
        Me._FlyOutButton.Image = Global.A360ManagerCustomControls.My.Resources.Resources.flyout_arrow
        Me._FlyOutButton.Location = New System.Drawing.Point(63, 0)
        Me._FlyOutButton.Margin = New System.Windows.Forms.Padding(0)
        Me._FlyOutButton.Name = "_FlyOutButton"
        Me._FlyOutButton.Size = New System.Drawing.Size(17, 20)
        Me._FlyOutButton.TabIndex = 1
        Me._FlyOutButton.TabStop = False
        Me._FlyOutButton.UseVisualStyleBackColor = False
        '
        '_SlotTextEntryBox
        '
        Me._SlotTextEntryBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._SlotTextEntryBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._SlotTextEntryBox.Location = New System.Drawing.Point(0, 3)
        Me._SlotTextEntryBox.Margin = New System.Windows.Forms.Padding(0)
        Me._SlotTextEntryBox.Name = "_SlotTextEntryBox"
        Me._SlotTextEntryBox.Size = New System.Drawing.Size(63, 13)
        Me._SlotTextEntryBox.TabIndex = 0
        '
        'AudioInSlotSelectionComboBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me._FlyOutButton)
        Me.Controls.Add(Me._SlotTextEntryBox)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "AudioInSlotSelectionComboBox"
        Me.Size = New System.Drawing.Size(80, 20)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _FlyOutButton As FlyOutButton
    Friend WithEvents _SlotTextEntryBox As AudioInSlotTextBox

End Class
