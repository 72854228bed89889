' Range checks used by the formatter, the parser and key handlers. IsSlotIdValid tests a
' zero-based slot id against inclusive data store bounds. IsKeyCodeNumeric decides whether a
' keystroke may reach a numeric field.
Imports A360.ChannelManager.DataStore

Module Limits
    Public Function IsSlotIdValid(ByVal slotId As Int32) As Boolean
        If (slotId < MIN_AUDIO_SLOT_VALUE OrElse slotId > MAX_AUDIO_SLOT_VALUE) Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Accepts top-row and keypad digits, OemMinus, Subtract, Back, Delete and Space.
    ''' </summary>
    Public Function IsKeyCodeNumeric(ByVal keyCode As System.Windows.Forms.Keys) As Boolean
        Dim result As Boolean = True
        If (keyCode < System.Windows.Forms.Keys.D0 OrElse keyCode > System.Windows.Forms.Keys.D9) Then
            If (keyCode < System.Windows.Forms.Keys.NumPad0 OrElse keyCode > System.Windows.Forms.Keys.NumPad9) Then
                ' Visual Basic Case branches do not fall through. Empty branches such as OemMinus,
                ' Back and Space therefore leave result True, exactly like the Exit Select
                ' branches.
                Select Case keyCode
                    Case System.Windows.Forms.Keys.OemMinus
                    Case System.Windows.Forms.Keys.Subtract
                        Exit Select
                    Case Else
                        Select Case keyCode
                            Case Keys.Back
                            Case Keys.Delete
                                Exit Select
                            Case Else
                                Select keyCode
                                    Case System.Windows.Forms.Keys.Space
                                    Case Else
                                        result = False
                                End Select
                                Exit Select
                        End Select
                End Select
            End If
        End If

        'disable default WindowsForm control ReadOnly numeric up / down operations if user presses SHIFT,ALT, or CTRL key
        If (Control.ModifierKeys = (Keys.Shift) OrElse Control.ModifierKeys = (Keys.Alt) OrElse Control.ModifierKeys = (Keys.Control)) Then
            ' Only a single modifier held alone matches. Shift+Ctrl together equals none of the
            ' three, so that key is not rejected here.
            result = False
        End If

        Return result
    End Function
End Module
