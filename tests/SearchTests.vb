Imports Xunit

Public Class SearchTests
    Inherits TariffSearchTest

    <Fact()> _
    Public Sub SearchListsTheTariffsOfTheRangeAndEachFilterNarrowsThem()
        ' The tariff type starts on SELL, so clearing it lets the first search cover both types. A
        ' search that opens no dialog makes Search return Nothing.
        Find(Of ComboBox)(Screen, "SELL_BUY_TYPE").SelectedValue = ""
        Assert.Null(Search("20261201", "20261231"))
        Assert.Equal("T2612001,T2612002,T2611003,T2612005", Listed("WG1"))
        ' The range is typed as yyyyMMdd, but column 1 shows the start date with dashes, and
        ' column 8 shows the carrier name.
        Assert.Equal("2026-12-01", Grid("WG1").Rows(0).Cells(1).FormattedValue)
        Assert.Equal("BLUE OCEAN LINE", Grid("WG1").Rows(0).Cells(8).FormattedValue)
        ' Each later search keeps the filters set before it. S keeps only the sell tariffs, and
        ' with the type cleared again, departure USLAX and then destination KRDJN narrow the list
        ' further.
        Find(Of ComboBox)(Screen, "SELL_BUY_TYPE").SelectedValue = "S"
        Search("20261201", "20261231")
        Assert.Equal("T2612001,T2611003", Listed("WG1"))
        Find(Of ComboBox)(Screen, "SELL_BUY_TYPE").SelectedValue = ""
        Find(Of Control)(Screen, "DPT_AR_CD").Text = "USLAX"
        Search("20261201", "20261231")
        Assert.Equal("T2612002,T2612005", Listed("WG1"))
        Find(Of Control)(Screen, "DEST_CD").Text = "KRDJN"
        Search("20261201", "20261231")
        Assert.Equal("T2612005", Listed("WG1"))
    End Sub

    <Fact()> _
    Public Sub ClickingATariffListsItsCharges()
        Search("20261101", "20261231")
        ' Clicking row 1 loads T2611003's charges into WG2: one row, whose column 6, captioned
        ' Amount, shows 450.
        Grid("WG1").CurrentCell = Grid("WG1").Rows(1).Cells(0)
        Raise(Grid("WG1"), "OnClick")
        Assert.Equal("T2611003", Grid("WG1").Rows(1).Cells(0).Value)
        Assert.Equal("KRINC", Listed("WG2"))
        Assert.Equal("450", Grid("WG2").Rows(0).Cells(6).FormattedValue)
        Assert.Equal("Loading Amount", Grid("WG2").Columns(0).HeaderText & " " & Grid("WG2").Columns(6).HeaderText)
    End Sub

    <Fact()> _
    Public Sub AReversedRangeEmptiesBothGridsAndShowsTheServersMessage()
        Search("20261101", "20261231")
        ' This click fills WG2 before the reversed search, so the check that follows proves both
        ' grids are emptied.
        Raise(Grid("WG1"), "OnClick")
        Assert.NotEqual("", Listed("WG2"))
        Assert.Equal("The date range is empty or reversed.", Search("20261231", "20261101"))
        Assert.Equal("", Listed("WG1") & Listed("WG2"))
    End Sub

    <Fact()> _
    Public Sub AnUnreachableServerShowsTheCallsError()
        ' With the server process killed, only the presence of a dialog is checked, because its
        ' text comes from the failed call.
        StopServer()
        Assert.NotNull(Search("20261201", "20261231"))
    End Sub

    <Fact()> _
    Public Sub ClickingWithNoListAsksForASearchFirst()
        ' Before any search, a click on the empty list opens a dialog with this text instead of
        ' loading charges.
        Assert.Equal("Search fisrt!", Answering(Sub() Raise(Grid("WG1"), "OnClick")))
    End Sub
End Class
