Partial Class FlyOutButton
    Inherits System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'FlyOutButton
        '
        'the below line is added to prevent button text from changing focus
        Me.UseMnemonic = False
        Me.ResumeLayout(False)

    End Sub

End Class
