' Editing control that the grid hosts while an audio-slot cell is edited; it adds the
' IDataGridViewEditingControl contract to the slot combo box. The cell's InitializeEditingControl
' fills in the channel, resources and text and subscribes to SlotSelected, and its
' DetachEditingControl unsubscribes and calls Cleanup. EditingControlWantsInputKey decides which
' keys stay with the control rather than the grid, and ProcessKeyEventArgs passes each key message
' straight to the inner slot text box. A selected slot marks the cell dirty once per edit and ends
' the edit; PrepareEditingControlForEdit resets the two flags involved.
Imports System.Windows.Forms
Public Class DGV_AudioInSlotSelectionComboBoxControl
  Inherits AudioInSlotSelectionComboBox
  Implements IDataGridViewEditingControl

  ' Members of IDataGridViewEditingControl 
  Private dataGridView As DataGridView
  ''' <summary>
  ''' This is True once the current edit has told the grid the cell is dirty, and the grid reads it
  ''' through EditingControlValueChanged.
  ''' </summary>
  Private myValueChanged As Boolean
  Private rowIndex As Integer
  '  this member is used to communicate the value changed to the grid. Set after wiring into the grid handler
  Private reportChange As Boolean = False

  Public Sub New()
    MyBase.New()
  End Sub

  ' Method called by DataGridView to see if the keydata message is 
  ' one that the control wants. 
  Public Function EditingControlWantsInputKey(ByVal keyData As System.Windows.Forms.Keys, ByVal dataGridViewWantsInputKey As Boolean) As Boolean Implements System.Windows.Forms.IDataGridViewEditingControl.EditingControlWantsInputKey

    Select Case keyData
      ' Returning True stops the arrows from moving the grid's current row, so the control can use
      ' them.
      Case Keys.Down, Keys.Up
        ' capture dropdown keys
        Return True
      Case Keys.Enter
        Return True
      Case Keys.Right
        ' if forward selection is not at text end, eat the Right keystroke
        Dim slotTextBox As System.Windows.Forms.TextBox = DirectCast(Me.Controls.Item(1), System.Windows.Forms.TextBox)
        If Not slotTextBox Is Nothing Then
          ' The key is kept while the caret can still move forward. Left to right, with text "12"
          ' and the caret at 1, the key is kept; at 2 with no selection it falls through to the
          ' default rule below.
          If (Me.RightToLeft = Windows.Forms.RightToLeft.No And Not (slotTextBox.SelectionLength() = 0 And slotTextBox.SelectionStart() = slotTextBox.Text.Length))  _
              Or (Me.RightToLeft = Windows.Forms.RightToLeft.Yes And Not (slotTextBox.SelectionLength() = 0 And slotTextBox.SelectionStart() = 0)) Then
            Return True
          End If
        End If
        Exit Select
      Case Keys.Left
        ' if backward selection is not at text start, eat the Left keystroke
        Dim slotTextBox As System.Windows.Forms.TextBox = DirectCast(Me.Controls.Item(1), System.Windows.Forms.TextBox)
        If Not slotTextBox Is Nothing Then
          If (Me.RightToLeft = Windows.Forms.RightToLeft.No And Not (slotTextBox.SelectionLength() = 0 And slotTextBox.SelectionStart() = 0)) _
              Or (Me.RightToLeft = Windows.Forms.RightToLeft.Yes And Not (slotTextBox.SelectionLength() = 0 And slotTextBox.SelectionStart() = slotTextBox.Text.Length)) Then
            Return True
          End If
        End If
        Exit Select
      Case Keys.Home, Keys.End
        ' eat Home and End keystrokes unless at entirely selected
        Dim slotTextBox As System.Windows.Forms.TextBox = DirectCast(Me.Controls.Item(1), System.Windows.Forms.TextBox)
        If Not slotTextBox Is Nothing Then
          ' The key is kept unless the selection spans the whole text. An empty box with nothing
          ' selected counts as fully selected (0 = 0), so the key falls through.
          If slotTextBox.SelectionLength() <> slotTextBox.Text.Length Then
            Return True
          End If
        End If
        Exit Select
      Case Keys.Delete
        ' eat Delete keystroke unless combobox is empty or entirely selected
        Dim slotTextBox As System.Windows.Forms.TextBox = DirectCast(Me.Controls.Item(1), System.Windows.Forms.TextBox)
        If Not slotTextBox Is Nothing Then
          ' Any selection, including a full one, or a caret before the end keeps the key. Only a
          ' caret at the end with nothing selected, as in an empty box, falls through.
          If slotTextBox.SelectionLength() > 0 Or slotTextBox.SelectionStart() < slotTextBox.Text.Length Then
            Return True
          End If
        End If
        Exit Select
      Case Else
        ' Do nothing
    End Select

    ' Other keys go to the control exactly when the grid does not claim them.
    Return Not dataGridViewWantsInputKey
  End Function

  ' Perform the required cleanup. Break all references to
  '  the potentially disposable objects. 
  Public Sub Cleanup()
    MyBase.disposeDropDown()
  End Sub

  Protected Overrides Function ProcessKeyEventArgs(ByRef m As System.Windows.Forms.Message) As Boolean

    ' Every key message is re-sent raw to the inner text box through Win32 SendMessage and
    ' reported as processed, so the combo box's own key handling never runs for it.
    DGV_AudioInSlotSelectionComboBoxControl.SendMessage(MyBase._SlotTextEntryBox.Handle, m.Msg, m.WParam, m.LParam)
    Return True

  End Function

  <System.Runtime.InteropServices.DllImport("USER32.DLL", EntryPoint:="SendMessage", CharSet:=Runtime.InteropServices.CharSet.Auto)> _
  Public Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
  End Function

#Region "IDataGridViewEditingControl Interface members"
  Public Property EditingControlDataGridView() As System.Windows.Forms.DataGridView Implements System.Windows.Forms.IDataGridViewEditingControl.EditingControlDataGridView
    Get
      Return dataGridView
    End Get
    Set(ByVal value As System.Windows.Forms.DataGridView)
      dataGridView = value
    End Set
  End Property

  Public Property EditingControlFormattedValue() As Object Implements System.Windows.Forms.IDataGridViewEditingControl.EditingControlFormattedValue
    Get
      Return GetEditingControlFormattedValue(DataGridViewDataErrorContexts.Formatting)
    End Get
    Set(ByVal value As Object)
      ' Mono's BeginEdit hands back the text the control already shows. A commit ends the edit, so
      ' only a new text is committed.
      If Me.Text <> value.ToString() Then
        Me.Text = value.ToString()
        CommitText()
      End If
    End Set
  End Property

  Public Property EditingControlRowIndex() As Integer Implements System.Windows.Forms.IDataGridViewEditingControl.EditingControlRowIndex
    Get
      Return rowIndex
    End Get
    Set(ByVal value As Integer)
      rowIndex = value
    End Set
  End Property

  Public Property EditingControlValueChanged() As Boolean Implements System.Windows.Forms.IDataGridViewEditingControl.EditingControlValueChanged
    Get
      Return myValueChanged
    End Get
    Set(ByVal value As Boolean)
      myValueChanged = value
    End Set
  End Property

  Public ReadOnly Property EditingPanelCursor() As System.Windows.Forms.Cursor Implements System.Windows.Forms.IDataGridViewEditingControl.EditingPanelCursor
    Get
      Return System.Windows.Forms.Cursors.Default
    End Get
  End Property

  Public ReadOnly Property RepositionEditingControlOnValueChange() As Boolean Implements System.Windows.Forms.IDataGridViewEditingControl.RepositionEditingControlOnValueChange
    Get
      Return False
    End Get
  End Property


  ''' <summary>
  ''' Only the normal colours are copied; the style's selection colours are not applied.
  ''' </summary>
  Public Sub ApplyCellStyleToEditingControl(ByVal dataGridViewCellStyle As System.Windows.Forms.DataGridViewCellStyle) Implements System.Windows.Forms.IDataGridViewEditingControl.ApplyCellStyleToEditingControl
    Font = dataGridViewCellStyle.Font
    BackColor = dataGridViewCellStyle.BackColor
    ForeColor = dataGridViewCellStyle.ForeColor
  End Sub


  Public Function GetEditingControlFormattedValue(ByVal context As System.Windows.Forms.DataGridViewDataErrorContexts) As Object Implements System.Windows.Forms.IDataGridViewEditingControl.GetEditingControlFormattedValue
    ' The raw display text is the formatted value in every context, which matches the cell's
    ' String value type.
    Return Me.Text
  End Function

  Public Sub PrepareEditingControlForEdit(ByVal selectAll As Boolean) Implements System.Windows.Forms.IDataGridViewEditingControl.PrepareEditingControlForEdit
    ' reportChange is off while the text is selected and the flag is reset. Any OnSlotSelected
    ' reached in between therefore ends the edit without marking the cell dirty.
    reportChange = False
    If selectAll Then
      Me._SlotTextEntryBox.SelectAll()
    End If
    myValueChanged = False
    reportChange = True
  End Sub

#End Region

  Private Sub NotifyDataGridViewOfValueChange()

  End Sub

  Protected Overrides Sub OnSlotSelected(ByVal slot As Integer)
    If dataGridView IsNot Nothing Then
      ' On the first selection after PrepareEditingControlForEdit, reportChange is True and
      ' myValueChanged is False, so the cell is marked dirty. Later selections in the same edit
      ' only call EndEdit. Until the grid sets EditingControlDataGridView, only the base handler
      ' runs.
      If reportChange AndAlso Not myValueChanged Then
        myValueChanged = True
        dataGridView.NotifyCurrentCellDirty(True)
      End If
      dataGridView.EndEdit()
    End If
    MyBase.OnSlotSelected(slot)

  End Sub

End Class
