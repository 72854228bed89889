''' <summary>
''' A control whose ShowFocusCues override always returns False, hiding focus cues.
''' </summary>
Public Class FlyOutButton
#Region "Declarations"
    Protected Overrides ReadOnly Property ShowFocusCues As Boolean
        Get
            Return False
        End Get
    End Property

#End Region
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
