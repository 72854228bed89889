''' <summary>
''' Panel that ignores the mouse wheel, because the override never calls the base handler and so
''' never raises MouseWheel.
''' </summary>
Public Class AudioSlotIdButtonPanel
  Inherits Panel


  Protected Overrides Sub OnMouseWheel(ByVal e As System.Windows.Forms.MouseEventArgs)
  End Sub

End Class
