' Grid column whose cells are DGV_AudioInSlotSelectionComboBoxCell instances. The constructor
' installs one as the template, and the CellTemplate setter refuses any other cell type while
' still allowing Nothing. The column holds a DeviceResources reference and copies it into the
' template cell. The cell's Clone then carries it, with the channel index, to the cells the grid
' creates.
Imports System.Windows.Forms
Imports System.Text
Imports System.Globalization
Imports System.ComponentModel

Public Class DGV_AudioInSlotSelectionComboBoxColumn
  Inherits DataGridViewColumn
  Implements IDeviceResources

#Region "Private Fields"


#End Region


  Private _resources As DeviceResources
  Public Property DeviceResources() As DeviceResources Implements IDeviceResources.DeviceResources
    '' // When ever object is set, set stuff for the combo box
    Set(ByVal value As DeviceResources)
      _resources = value
      ' Only the template present at this moment receives the resources, and a template assigned
      ' later keeps whatever it had, so set DeviceResources after CellTemplate.
      If (Not CellTemplate Is Nothing) Then
        Dim tmpCell As DGV_AudioInSlotSelectionComboBoxCell
        tmpCell = CType(CellTemplate, DGV_AudioInSlotSelectionComboBoxCell)
        If (Not tmpCell Is Nothing) Then
          tmpCell.DeviceResources = Me.DeviceResources
        End If
      End If
    End Set
    Get
      Return _resources
    End Get
  End Property

#Region "Constructors"

  Public Sub New()
    MyBase.New(New DGV_AudioInSlotSelectionComboBoxCell())
  End Sub

#End Region

  <Browsable(False)> _
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public Overrides Property CellTemplate() As DataGridViewCell

    Get
      Return MyBase.CellTemplate
    End Get
    Set(ByVal value As DataGridViewCell)
      '  Ensure that the cell used for the template is a 
      '  DGV_AudioInSlotSelectionComboBoxCell.

      Dim tmpCell As DGV_AudioInSlotSelectionComboBoxCell

      tmpCell = TryCast(value, DGV_AudioInSlotSelectionComboBoxCell)
      ' TryCast gives Nothing for a foreign cell type, so a non-Nothing value of the wrong type
      ' throws, while Nothing itself passes through.
      If (value IsNot Nothing) And (tmpCell Is Nothing) Then
        Throw New InvalidCastException("Value provided for CellTemplate must be of type DataGridViewNumericUpDownElements.DataGridViewNumericUpDownCell or derive from it.")
      End If

      MyBase.CellTemplate = value

    End Set
  End Property

  Public Overrides Function ToString() As String
    Dim sb As StringBuilder
    sb = New StringBuilder(100)
    sb.Append("AudioInSlotSelectionComboBoxColumn { Name=")
    sb.Append(Me.Name)
    sb.Append(", Index=")
    sb.Append(Me.Index.ToString(CultureInfo.CurrentCulture))
    sb.Append(" }")
    Return sb.ToString()

  End Function


End Class
