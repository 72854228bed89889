Imports System.Drawing.Printing
Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices

''' <summary>
''' The program part: the main window that the program shows (Form1's default instance), its
''' printout, About box and crash log.
''' </summary>
Public Class ProgramTests

    ''' <summary>
    ''' My.Application describes the entry assembly, which in a test run is the test host's: it is
    ''' pointed at the program's, as when the program runs.
    ''' </summary>
    Private Shared Function ProgramApplication() As ValroLor.My.MyApplication
        Dim app As ValroLor.My.MyApplication = ValroLor.My.MyProject.Application
        Dim info As FieldInfo = GetType(ApplicationBase).GetFields(BindingFlags.Instance Or BindingFlags.NonPublic).Single(Function(f) f.FieldType Is GetType(AssemblyInfo))
        info.SetValue(app, New AssemblyInfo(GetType(ValroLor.Form1).Assembly))
        Return app
    End Function

    Private Shared Function ShowMainForm() As ValroLor.Form1
        Dim form As ValroLor.Form1 = ValroLor.My.MyProject.Forms.Form1
        form.Show()
        Pump()
        Return form
    End Function

    ''' <summary>
    ''' Runs the action while a timer hands each open form of the given type to inspect and closes
    ''' it, so that a modal dialog or message box can't stop the test run.
    ''' </summary>
    Private Shared Sub WhileClosing(Of T As Form)(ByVal inspect As Action(Of T), ByVal action As Action)
        Using closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick, Sub()
                                        For Each open As T In Application.OpenForms.OfType(Of T)().Where(Function(f) f.Visible).ToList()
                                            inspect(open)
                                            open.Close()
                                        Next
                                    End Sub
            closer.Start()
            action()
        End Using
    End Sub

    <Fact>
    Public Sub EveryChannelRowCarriesTheColumnsResourcesAndItsSlotPopUpNamesItsChannel()
        Dim form As ValroLor.Form1 = ShowMainForm()
        Try
            Dim table As DataGridView = form.DataGridViewChannelTable
            Assert.Equal(16, table.RowCount)
            Assert.NotNull(form.ColumnSlot.DeviceResources)
            For row As Integer = 0 To 15
                Dim cell As DGV_AudioInSlotSelectionComboBoxCell = DirectCast(table(form.ColumnSlot.Index, row), DGV_AudioInSlotSelectionComboBoxCell)
                Assert.Same(form.ColumnSlot.DeviceResources, cell.DeviceResources)
                Assert.Equal(row + 1, table(0, row).Value)
            Next
            Assert.Equal(8, form.DataGridViewPresetNames.RowCount)
            Assert.Equal(4, form.DataGridViewGroupNames.RowCount)
            ' All rows paint through one off-screen slot box and one pair of radio buttons.
            Assert.Single(table.Controls.OfType(Of AudioInSlotSelectionComboBox)())
            Assert.Equal(2, table.Controls.OfType(Of RadioButton)().Count())

            ClickCell(table, form.ColumnStereo.Index, 2, -5)
            Assert.Equal(True, table(form.ColumnStereo.Index, 2).Value)
            ClickCell(table, form.ColumnSlot.Index, 0, -3)
            Assert.Equal("Channel 1", OpenSlotForm().LabelChannel.Text)
            SlotButton(OpenSlotForm(), 4).PerformClick()
            Pump()
            Assert.Equal("5", table(form.ColumnSlot.Index, 0).Value)
            ClickCell(table, form.ColumnSlot.Index, 15, -3)
            Assert.Equal("Channel 16", OpenSlotForm().LabelChannel.Text)
            SlotButton(OpenSlotForm(), 0).PerformClick()
            Pump()
        Finally
            form.Dispose()
        End Try
    End Sub

    Private Shared Function PrintedPage(ByVal landscape As Boolean) As Bitmap
        Dim printer As New ValroLor.DGV_Printer With {.PrintController = New PreviewPrintController}
        printer.DefaultPageSettings.Landscape = landscape
        Dim messages As New List(Of String)
        WhileClosing(Of Form)(Sub(open) If open.GetType().Name = "MessageBoxForm" Then messages.Add(open.Text), AddressOf printer.Print)
        Assert.Empty(messages)
        Dim pages As PreviewPageInfo() = DirectCast(printer.PrintController, PreviewPrintController).GetPreviewPageInfo()
        Assert.Single(pages)
        Return DirectCast(pages(0).Image, Bitmap)
    End Function

    ''' <summary>
    ''' The bounds of the page's ink below the given line.
    ''' </summary>
    Private Shared Function InkBounds(ByVal page As Bitmap, ByVal fromY As Integer) As Rectangle
        Dim left As Integer = page.Width, right As Integer = -1, bottom As Integer = -1, top As Integer = -1
        For y As Integer = fromY To page.Height - 1
            For x As Integer = 0 To page.Width - 1
                If page.GetPixel(x, y).GetBrightness() < 0.5 Then
                    If top < 0 Then top = y
                    left = Math.Min(left, x)
                    right = Math.Max(right, x)
                    bottom = y
                End If
            Next
        Next
        Return Rectangle.FromLTRB(left, top, right + 1, bottom + 1)
    End Function

    <Fact>
    Public Sub PrintingTheMainWindowGivesOnePageWithTheHeaderAndTheTables()
        ProgramApplication()
        Dim form As ValroLor.Form1 = ShowMainForm()
        Try
            form.TextBoxMixerName.Text = "Desk A"
            form.DataGridViewChannelTable(1, 0).Value = "Vox"
            form.DataGridViewChannelTable(2, 1).Value = True
            form.DataGridViewChannelTable(3, 0).Value = "10"
            form.DataGridViewPresetNames(1, 0).Value = "Show"
            form.DataGridViewGroupNames(1, 3).Value = "Drums"

            Dim portrait As Bitmap = PrintedPage(False)
            Dim landscape As Bitmap = PrintedPage(True)
            ' The header sits on the top margin: product name on the left, mixer name on the right.
            Dim header As Rectangle = InkBounds(portrait, 0)
            Assert.InRange(header.Top, 100, 110)
            Assert.InRange(header.Left, 100, 110)
            Assert.InRange(header.Right, 690, 727)

            ' In portrait the preset and group tables stand below the channel table, the group
            ' table's right edge on the channel table's. In landscape the tables stand side by side
            ' from the same line, the preset table centred in the width that the page's long side
            ' leaves. (Mono's preview page keeps the paper's portrait size, which cuts off the
            ' landscape page's right part, the group table there among it.)
            Dim portraitTables As Rectangle = InkBounds(portrait, 130)
            Dim landscapeTables As Rectangle = InkBounds(landscape, 130)
            Assert.Equal(portraitTables.Top, landscapeTables.Top)
            Assert.True(portraitTables.Right < 400)
            Assert.True(landscapeTables.Right > 600)
            Assert.True(portraitTables.Bottom > landscapeTables.Bottom + 100)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub TheAboutBoxShowsTheAssemblyInformation()
        ProgramApplication()
        Dim form As ValroLor.Form1 = ShowMainForm()
        Try
            Dim shown As String() = Nothing
            WhileClosing(Of ValroLor.AboutBox1)(Sub(about) shown = {about.Text, about.LabelProductName.Text, about.LabelVersion.Text, about.LabelCopyright.Text, about.LabelWebsite.Text},
                                                AddressOf form.AboutToolStripMenuItem.PerformClick)
            Assert.Equal({"About ValroLor", "ValroLor", "v1.0.1.0", "© 2013 Garvavik, Inc.  All rights reserved.", "http://www.garvavik.example/"}, shown)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub AnUnhandledExceptionIsLoggedToTheTempFolderAndRethrown()
        Dim failure As New InvalidOperationException("slot table lost")
        Dim text As String = failure.ToString()
        Dim started As DateTime = DateTime.Now.AddSeconds(-1)
        Dim thrown As Exception = Assert.Throws(Of InvalidOperationException)(Sub() Raise(ProgramApplication(), "OnUnhandledException", New UnhandledExceptionEventArgs(True, failure)))
        Assert.Same(failure, thrown)
        Dim log As IO.FileInfo = New IO.DirectoryInfo(IO.Path.GetTempPath()).GetFiles("GarvavikValroLor-*.txt").Where(Function(f) f.LastWriteTime >= started).Single()
        Assert.Equal(text, IO.File.ReadAllText(log.FullName))
    End Sub

End Class
