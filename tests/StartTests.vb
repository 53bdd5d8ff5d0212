Imports Xunit

Public Class StartTests
    <Fact()> _
    Public Sub StartOpensTariffSearchWithTheLastSevenDays()
        Dim shown As String = Nothing
        ' The entry point is expected to block until the main window closes. So this timer,
        ' started beforehand, stops itself, reads the opened screen, and closes the main window to
        ' let the entry point return.
        Dim timer As New Timer With {.Interval = 500}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   Dim screen = Application.OpenForms.OfType(Of MainForm)().Single().MdiChildren.Single()
                                   shown = String.Join(" ", screen.Name, Find(Of Control)(screen, "FROM_DT").Text, Find(Of Control)(screen, "END_DT").Text)
                                   screen.MdiParent.Close()
                               End Sub
        timer.Start()
        StartServer()
        GetType(MainForm).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        ' Six days back through today counts seven days with both ends included; for example, the
        ' 10th gives the 4th to the 10th.
        Assert.Equal(String.Join(" ", "SeaTrf01L", Today.AddDays(-6).ToString("yyyyMMdd"), Today.ToString("yyyyMMdd")), shown)
    End Sub
End Class
