Imports Xunit

Public Class CodeBoxTests
    Inherits TariffSearchTest

    ' Types a code into the box and leaves it; the message shown, if any.
    Private Function Enter(ByVal box As String, ByVal code As String) As String
        ' The code is written before leaving, because the leave handler is what looks it up.
        ' Answering returns Nothing when no dialog opens during the leave.
        Find(Of Control)(Screen, box).Text = code
        Return Answering(Sub() Raise(Find(Of Control)(Screen, box), "OnLeave"))
    End Function

    <Fact()> _
    Public Sub PortBoxesTakeThePortsOfTheOfficesCountryOfTheirType()
        ' KRPUS is accepted and fills the name box. USLAX is refused with a message, which clears
        ' the name but keeps the typed code in the box.
        Assert.Null(Enter("DPT_AR_CD", "KRPUS"))
        Assert.Equal("BUSAN", Find(Of Control)(Screen, "DPT_AR_NM").Text)
        Assert.Equal("Code USLAX was not found.", Enter("DPT_AR_CD", "USLAX"))
        Assert.Equal("", Find(Of Control)(Screen, "DPT_AR_NM").Text)
        Assert.Equal("USLAX", Find(Of Control)(Screen, "DPT_AR_CD").Text)
        ' An empty destination opens no message and clears its name. KRPUS, accepted by the
        ' departure box above, is refused here, so each box looks codes up in a list of its own.
        Assert.Null(Enter("DEST_CD", "KRSEL"))
        Assert.Equal("SEOUL", Find(Of Control)(Screen, "DEST_NM").Text)
        Assert.Null(Enter("DEST_CD", ""))
        Assert.Equal("", Find(Of Control)(Screen, "DEST_NM").Text)
        Assert.Equal("Code KRPUS was not found.", Enter("DEST_CD", "KRPUS"))
    End Sub

    <Fact()> _
    Public Sub CustomerAndCarrierBoxesFillTheirNames()
        ' The customer and carrier names are checked together, joined by a space. A carrier code
        ' typed into the customer box is refused, so each box searches its own set of codes.
        Enter("CUST_CD", "C002")
        Enter("LINER_CD", "L002")
        Assert.Equal("MIRAE EXPORT EASTERN STAR SHIPPING", Find(Of Control)(Screen, "CUST_NM").Text & " " & Find(Of Control)(Screen, "LINER_NM").Text)
        Assert.Equal("Code L002 was not found.", Enter("CUST_CD", "L002"))
        Assert.Equal("", Find(Of Control)(Screen, "CUST_NM").Text)
    End Sub

    <Fact()> _
    Public Sub TheIconListsTheServicesRowsAndThePickedOneFillsTheBoxes()
        Dim listed As String = Nothing
        ' The search icon is the carrier box's first child control. The popup is answered by
        ' reading column 0 of every row, making the second row current and closing with OK, and
        ' the picked row's code and name then fill the boxes.
        Answering(Sub() Raise(Find(Of Control)(Screen, "LINER_CD").Controls(0), "OnClick"), _
                  Sub(popup)
                      Dim list = popup.Controls.OfType(Of DataGridView)().Single()
                      listed = String.Join(",", list.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(0).Value))
                      list.CurrentCell = list.Rows(1).Cells(0)
                      popup.DialogResult = DialogResult.OK
                  End Sub)
        Assert.Equal("L001,L002", listed)
        Assert.Equal("L002 EASTERN STAR SHIPPING", Find(Of Control)(Screen, "LINER_CD").Text & " " & Find(Of Control)(Screen, "LINER_NM").Text)
    End Sub

    <Fact()> _
    Public Sub ComboBoxesListTheServiceTypesAndStartAtSell()
        Dim serviceTypes = Find(Of ComboBox)(Screen, "SVC_TYPE")
        ' GetItemText gives each item's display caption. The placeholder comes first, and its
        ' SelectedValue is an empty string rather than Nothing.
        Assert.Equal("--Select--,Full Container,Less than Container,Bulk", String.Join(",", serviceTypes.Items.Cast(Of Object)().Select(Function(i) serviceTypes.GetItemText(i))))
        Assert.Equal("", serviceTypes.SelectedValue)
        ' The tariff type starts on SELL, which is why searches meant to cover both types first
        ' set its value to an empty string.
        Assert.Equal("SELL", Find(Of ComboBox)(Screen, "SELL_BUY_TYPE").Text)
    End Sub

    <Fact()> _
    Public Sub ASearchWithAServiceTypeAndACarrierListsOnlyTheirTariffs()
        ' Clearing the tariff type keeps the SELL default out, so only the service type and
        ' carrier narrow the list.
        Find(Of ComboBox)(Screen, "SELL_BUY_TYPE").SelectedValue = ""
        Find(Of ComboBox)(Screen, "SVC_TYPE").SelectedValue = "FCL"
        Enter("LINER_CD", "L001")
        Search("20261101", "20261231")
        Assert.Equal("T2612001,T2611004", Listed("WG1"))
    End Sub

    <Fact()> _
    Public Sub EnterMovesTheFocusToTheNextFocusControl()
        ' Enter moves the focus from TRF_NO to SVC_TYPE to DPT_AR_CD, while Tab raised the same
        ' way leaves it where it is.
        Find(Of Control)(Screen, "TRF_NO").Focus()
        Raise(Screen, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Assert.Equal("SVC_TYPE", Screen.ActiveControl.Name)
        Raise(Screen, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Assert.Equal("DPT_AR_CD", Screen.ActiveControl.Name)
        Raise(Screen, "OnKeyDown", New KeyEventArgs(Keys.Tab))
        Assert.Equal("DPT_AR_CD", Screen.ActiveControl.Name)
    End Sub
End Class
