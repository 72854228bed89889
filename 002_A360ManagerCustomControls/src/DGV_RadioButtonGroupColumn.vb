' Supplies a DataGridView column whose cells are DGV_RadioButtonGroupCell. The constructor passes
' a new cell to the base class as the template, and the CellTemplate setter guards that type.
' SetEnabled reaches one row's cell through the grid and changes only that cell's Enabled flag, so
' it works only once the column belongs to a grid.
Imports System.Text
Imports System.ComponentModel
Imports System.Globalization
Imports System.Security.Permissions
Imports System.Windows.Forms

Public Class DGV_RadioButtonGroupColumn
    Inherits DataGridViewColumn

#Region "Properties"

    Public Sub New()
        MyBase.New(New DGV_RadioButtonGroupCell())
    End Sub

    <Browsable(False)>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
    Public Overrides Property CellTemplate() As DataGridViewCell
        Get
            Return MyBase.CellTemplate
        End Get
        Set(ByVal value As DataGridViewCell)
            ' Ensure that the cell used for the template is a DGV_RadioButtonGroupCell.
            Dim radioButtonGroupCell As DGV_RadioButtonGroupCell = TryCast(value, DGV_RadioButtonGroupCell)
            ' Nothing is let through so the template can be cleared. Any other cell type throws
            ' before the base template is replaced.
            If (Not value Is Nothing And radioButtonGroupCell Is Nothing) Then
                Throw New InvalidCastException("Value provided for CellTemplate must be of type DataGridViewCheckBoxElements.DataGridViewCheckBoxCell or derive from it.")
            End If
            MyBase.CellTemplate = value
        End Set
    End Property

    Private ReadOnly Property RadioButtonGroupCellTemplate() As DGV_RadioButtonGroupCell
        Get
            Return TryCast(CellTemplate, DGV_RadioButtonGroupCell)
        End Get
    End Property

#End Region


#Region "Methods"
    Public Sub SetEnabled(ByVal row As Integer, ByVal value As Boolean)
        Dim radioButtonGroupCell As DGV_RadioButtonGroupCell

        If DataGridView IsNot Nothing Then
            Dim dataGridViewRows As DataGridViewRowCollection = DataGridView.Rows
            Dim rowCount As Integer = dataGridViewRows.Count

            ' Silently does nothing when the column is not attached to a grid or the row is
            ' outside 0 to Count - 1, e.g. row 5 in a grid of 5 rows.
            If row >= 0 AndAlso row < rowCount Then

                ' The row is unshared, so that only this row's cell changes.
                Dim dataGridViewRow As DataGridViewRow = dataGridViewRows(row)
                radioButtonGroupCell = TryCast(dataGridViewRow.Cells(Index), DGV_RadioButtonGroupCell)
                ' If the cell at this column index is some other cell type, TryCast gives Nothing
                ' and no cell changes.
                If radioButtonGroupCell IsNot Nothing Then
                    radioButtonGroupCell.Enabled = value
                End If


            End If
        End If
    End Sub
    ''' <summary>
    ''' Builds text from Name and Index, e.g. "DGV_RadioButtonGroupCell { Name=Mode, Index=2 }".
    ''' </summary>
    Public Overrides Function ToString() As String
        Dim sb As StringBuilder = New StringBuilder(100)
        sb.Append("DGV_RadioButtonGroupCell { Name=")
        sb.Append(Name)
        sb.Append(", Index=")
        sb.Append(Index.ToString(CultureInfo.CurrentCulture))
        sb.Append(" }")
        Return sb.ToString()
    End Function

#End Region

End Class
