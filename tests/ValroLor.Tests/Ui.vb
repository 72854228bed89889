Imports System.Reflection
Imports System.Runtime.ExceptionServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives controls as a user's input does, through the protected handlers that Windows Forms calls
''' for a key, a click or the wheel, and pumps the messages that showing a form queues.
''' </summary>
Friend Module Ui

    Friend Function Raise(ByVal target As Object, ByVal handler As String, ParamArray args As Object()) As Object
        Dim method As MethodInfo = target.GetType().GetMethods(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).First(Function(m) m.Name = handler AndAlso m.GetParameters().Length = args.Length)
        Try
            Return method.Invoke(target, args)
        Catch ex As TargetInvocationException
            ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
            Return Nothing
        End Try
    End Function

    Friend Sub Pump()
        For i As Integer = 1 To 10
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub

    Friend Function ShowOnForm(ParamArray controls As Control()) As Form
        Dim form As New Form With {.ClientSize = New Size(600, 500)}
        form.Controls.AddRange(controls)
        form.Show()
        Pump()
        Return form
    End Function

    ''' <summary>
    ''' Makes the cell current and clicks it x pixels from its left edge, or from its right edge
    ''' where x is negative.
    ''' </summary>
    Friend Sub ClickCell(ByVal grid As DataGridView, ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal x As Integer)
        Dim cell As DataGridViewCell = grid(columnIndex, rowIndex)
        grid.CurrentCell = cell
        If x < 0 Then
            x += grid.GetCellDisplayRectangle(columnIndex, rowIndex, False).Width
        End If
        Raise(cell, "OnMouseClick", New DataGridViewCellMouseEventArgs(columnIndex, rowIndex, x, 5, New MouseEventArgs(MouseButtons.Left, 1, x, 5, 0)))
        Pump()
    End Sub

    Friend Function OpenSlotForm() As AudioInSlotSelectionForm
        Return Application.OpenForms.OfType(Of AudioInSlotSelectionForm)().SingleOrDefault()
    End Function

    Friend Function SlotButton(ByVal form As AudioInSlotSelectionForm, ByVal slotId As Integer) As AudioInSlotIdButton
        Return form._ButtonPanel.Controls.OfType(Of AudioInSlotIdButton)().Single(Function(b) b.SlotId = slotId)
    End Function

End Module
