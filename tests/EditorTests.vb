Imports CALRENOR.SC.UI
Imports Xunit

Public Class EditorTests
    Inherits TariffSearchTest

    <Fact()> _
    Public Sub DoubleClickingATariffOpensItInTheEditorInsideTheMainWindow()
        ' In this range row 1 is T2611003 and row 0 is T2612001. Opening row 1 first makes it
        ' editors(0), as the assertions below read them back.
        Search("20261101", "20261231")
        Grid("WG1").CurrentCell = Grid("WG1").Rows(1).Cells(0)
        Raise(Grid("WG1"), "OnDoubleClick")
        Grid("WG1").CurrentCell = Grid("WG1").Rows(0).Cells(0)
        Raise(Grid("WG1"), "OnDoubleClick")
        Dim editors = Main.MdiChildren.OfType(Of SeaStf01M)().ToList()
        ' The editor's header boxes and its charge grid hold the opened tariff's data: one charge
        ' row, KRINC, as the search screen's WG2 shows for it.
        Assert.Equal("T2611003 20261115 20261215 LCL S C001 HANA TRADING L002 EASTERN STAR SHIPPING", _
                     String.Join(" ", {"TRF_NO", "APLY_STRT_YMD", "APLY_END_YMD", "SVC_TYPE", "SELL_BUY_TYPE", "CUST_CD", "CUST_NM", "LINER_CD", "LINE_NM"}.Select(Function(n) Find(Of Control)(editors(0), n).Text)))
        Assert.Equal("KRINC", String.Join(",", Find(Of DataGridView)(editors(0), "WG1").Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(0).Value)))
        Assert.Equal("T2612001", editors(1).TRF_NO.Text)
        Assert.Equal(2, Find(Of DataGridView)(editors(1), "WG1").RowCount)
    End Sub

    <Fact()> _
    Public Sub DoubleClickingTheEmptyListOpensNoEditor()
        ' No search has run, so the grid has no current row, and the double-click opens nothing.
        Raise(Grid("WG1"), "OnDoubleClick")
        Assert.Empty(Main.MdiChildren.OfType(Of SeaStf01M)())
    End Sub

    <Fact()> _
    Public Sub AnUnknownScreenOrTariffNumberIsRefused()
        ' NavigateTo returns Nothing for a screen name it does not know. For a known one it
        ' returns a new editor, whose SearchData reports an unknown tariff number in a dialog.
        Assert.Null(Main.NavigateTo("SeaXxx01M", NavigatedWindowModes.ReturnNewInstance, True))
        Dim editor As SeaStf01M = Main.NavigateTo("SeaStf01M", NavigatedWindowModes.ReturnNewInstance, True)
        editor.TRF_NO.Text = "T0000000"
        Assert.Equal("Tariff T0000000 was not found.", Answering(AddressOf editor.SearchData))
    End Sub
End Class
