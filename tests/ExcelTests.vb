Imports NPOI.HSSF.UserModel
Imports Xunit

Public Class ExcelTests
    Inherits TariffSearchTest

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own temporary path.
    ''' </summary>
    Private ReadOnly file As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".xls")

    ' Presses Excel after a search, types the file name into the save dialog and presses its Save or Cancel.
    Private Function Export(ByVal save As Boolean) As String
        Search("20261101", "20261231")
        Return Answering(AddressOf Find(Of Button)(Screen, "btnExcel").PerformClick, _
            Sub(dialog)
                ' The file name goes into the dialog's first editable combo box, the one that is
                ' not a fixed drop-down list.
                dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle <> ComboBoxStyle.DropDownList).Text = file
                ' AcceptButton and CancelButton are the dialog's Save and Cancel, so the choice is
                ' made by pressing the button rather than by closing the form.
                CType(If(save, dialog.AcceptButton, dialog.CancelButton), Button).PerformClick()
            End Sub)
    End Function

    <Fact()> _
    Public Sub ExcelWritesTheListedTariffsUnderTheGridsCaptions()
        Assert.Equal("Save complete.", Export(True))
        ' NPOI's HSSF reader opens only the binary .xls format. Row 0 holds the grid's captions,
        ' and every cell must be a string cell for StringCellValue, dates included as yyyy-MM-dd.
        Dim sheet = New HSSFWorkbook(IO.File.OpenRead(file)).GetSheetAt(0)
        Assert.Equal({"Tariff No,Start Date,End Date,Service Type,Tariff Type,Customer,Customer Name,Liner,Liner Name", _
                      "T2612001,2026-12-01,2026-12-31,FCL,S,C001,HANA TRADING,L001,BLUE OCEAN LINE", _
                      "T2611003,2026-11-15,2026-12-15,LCL,S,C001,HANA TRADING,L002,EASTERN STAR SHIPPING", _
                      "T2611004,2026-11-01,2026-11-30,FCL,S,C002,MIRAE EXPORT,L001,BLUE OCEAN LINE"}, _
                     Enumerable.Range(0, sheet.PhysicalNumberOfRows).Select(Function(i) String.Join(",", sheet.GetRow(i).Cells.Select(Function(c) c.StringCellValue))))
        IO.File.Delete(file)
    End Sub

    <Fact()> _
    Public Sub CancellingTheDialogWritesNothing()
        ' After a cancel the save message must not appear, and no file exists at the chosen path.
        Assert.NotEqual("Save complete.", Export(False))
        Assert.False(IO.File.Exists(file))
    End Sub
End Class
