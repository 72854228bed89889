Imports System.Runtime.InteropServices


''' <summary>
''' CheckBox-derived control; the LED colours are only stored by the properties below and are
''' not read anywhere in this class.
''' </summary>
Public Class DGV_RadioButtonGroupControl
    Inherits Windows.Forms.CheckBox

#Region "System Constants and Variables"

    ''' <summary>
    ''' wParam and lParam are pointer-sized, so the same declaration works in both 32-bit and
    ''' 64-bit processes.
    ''' </summary>
    <DllImport("USER32.DLL", EntryPoint:="SendMessage", CharSet:=CharSet.Auto)> _
    Public Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal msg As Int32, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
    End Function

#End Region

#Region "Declarations"

    Private dataGridView As Windows.Forms.DataGridView
    Private myValueChanged As Boolean
    Private rowIndex As Integer
    Private myLedOnColor As Color                                       'Color used for ON state of the LED - or the color that is active i.e. selected
    Private myLedOffColor As Color                                      'Color used for OFF state of the LED - color that is inactive i.e. the other non selected item
    Private myLedDisabledColor As Color                                 'Color used for DISABLED state of the LED - boxes that are disabled - typically due button not present in UI (i. e. no Aux buttons in mobile UI but are needed in MIX UI - so the are always drawn, but Hidden from the user via setting the Enabled = False)
    Private myLedEnabledBorderColor As Color                            'Color used for ENABLED state of the LED - Border around all boxes that make the entire LED
    Private myLedDisabledBorderColor As Color                           'Color used for DISABLED state of the LED - Border around all boxes that make the entire LED


#End Region


#Region "Constructor"

    Public Sub New()
        MyBase.New()

        ' Keeps the control out of the Tab order; it can still be clicked with the mouse.
        Me.TabStop = False

    End Sub

#End Region


#Region "Properties"

    Public Property LEDOnColor() As Color
        Get
            Return myLedOnColor
        End Get
        Set(ByVal value As Color)
            myLedOnColor = value
        End Set
    End Property

    Public Property LEDOffColor() As Color
        Get
            Return myLedOffColor
        End Get
        Set(ByVal value As Color)
            myLedOffColor = value
        End Set
    End Property

    Public Property LEDDisabledColor() As Color
        Get
            Return myLedDisabledColor
        End Get
        Set(ByVal value As Color)
            myLedDisabledColor = value
        End Set
    End Property

    Public Property LEDEnabledBorderColor() As Color
        Get
            Return myLedEnabledBorderColor
        End Get
        Set(ByVal value As Color)
            myLedEnabledBorderColor = value
        End Set
    End Property

    Public Property LEDDisabledBorderColor() As Color
        Get
            Return myLedDisabledBorderColor
        End Get
        Set(ByVal value As Color)
            myLedDisabledBorderColor = value
        End Set
    End Property

#End Region

#Region "Private Methods "
    ''' <summary>
    ''' Sets the flag the first time; repeated calls leave it True and nothing here ever resets
    ''' it.
    ''' </summary>
    Private Sub NotifyDataGridViewOfValueChange()
        If myValueChanged = False Then
            myValueChanged = True
        End If
    End Sub

#End Region
End Class
