Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens the program's screens as the main window does, against the application-server replacement on
''' this machine, and answers the modal dialogs that they open.
''' </summary>
Public Module Screens
    Private server As Process

    Sub New()
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() If server IsNot Nothing Then StopServer()
    End Sub

    ' The replacement runs in a process of its own, as README starts it.
    Public Sub StartServer()
        If server IsNot Nothing Then Exit Sub
        server = Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" {1}", IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BizServer.exe"), ConfigurationManager.AppSettings("BizServerUrl"))) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        server.StandardOutput.ReadLine()
    End Sub

    Public Sub StopServer()
        server.Kill()
        server.WaitForExit()
        server = Nothing
    End Sub

    Public Function Find(Of T As Control)(ByVal screen As Control, ByVal name As String) As T
        Return screen.Controls.Find(name, True).Single()
    End Function

    ' Raises a control's event as the user's click, double-click, leaving or key would: OnClick, OnLeave, ...
    Public Sub Raise(ByVal target As Control, ByVal onEvent As String, Optional ByVal args As EventArgs = Nothing)
        GetType(Control).GetMethod(onEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, New Object() {If(args, EventArgs.Empty)})
    End Sub

    ''' <summary>
    ''' Runs action; the first modal dialog that it opens is handed to answer, each other one is closed. The
    ''' last one's message is returned.
    ''' </summary>
    Public Function Answering(ByVal action As Action, Optional ByVal answer As Action(Of Form) = Nothing) As String
        Dim message As String = Nothing
        Dim last As Form = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                   If dialog Is Nothing OrElse dialog Is last Then Exit Sub
                                   last = dialog
                                   Dim text = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                   message = If(text Is Nothing, dialog.Text, text.GetValue(dialog))
                                   If answer Is Nothing Then dialog.Close() Else answer(dialog)
                                   answer = Nothing
                               End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return message
    End Function
End Module

''' <summary>
''' Tariff Search as the main window opens it at start; closed after each test.
''' </summary>
Public MustInherit Class TariffSearchTest
    Implements IDisposable

    Protected ReadOnly Main As New MainForm
    Protected ReadOnly Screen As SeaTrf01L

    Protected Sub New()
        StartServer()
        Main.Show()
        Screen = Main.MdiChildren.Single()
    End Sub

    Protected Function Grid(ByVal name As String) As DataGridView
        Return Find(Of DataGridView)(Screen, name)
    End Function

    ' Column 0 of each row that the grid shows.
    Protected Function Listed(ByVal name As String) As String
        Return String.Join(",", Grid(name).Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(0).FormattedValue))
    End Function

    Protected Function Search(ByVal fromDate As String, ByVal endDate As String) As String
        Find(Of Control)(Screen, "FROM_DT").Text = fromDate
        Find(Of Control)(Screen, "END_DT").Text = endDate
        Return Answering(AddressOf Find(Of Button)(Screen, "btnSearch").PerformClick)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Close()
    End Sub
End Class
