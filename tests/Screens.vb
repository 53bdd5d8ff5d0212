Imports CALRENOR.SC.WCF
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)> 

''' <summary>
''' Opens the program's screens as the main window does, against the application-server replacement on
''' this machine, and answers the modal dialogs that they open.
''' </summary>
Public Module Screens
    Private server As ServiceModel.ServiceHost

    Public Sub StartServer()
        If server Is Nothing Then server = BizService.Host(ConfigurationManager.AppSettings("BizServerUrl"))
    End Sub

    Public Function OpenTariffSearch() As MainForm
        StartServer()
        Dim main As New MainForm
        main.Show()
        Return main
    End Function

    Public Function Find(Of T As Control)(ByVal screen As Control, ByVal name As String) As T
        Return screen.Controls.Find(name, True).Single()
    End Function

    ''' <summary>
    ''' Runs action; the first modal dialog it opens is handed to answer, or closed, and its message is returned.
    ''' </summary>
    Public Function Answering(ByVal action As Action, Optional ByVal answer As Action(Of Form) = Nothing) As String
        Dim message As String = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                   If dialog Is Nothing Then Exit Sub
                                   timer.Stop()
                                   Dim text = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                   message = If(text Is Nothing, dialog.Text, text.GetValue(dialog))
                                   If answer Is Nothing Then dialog.Close() Else answer(dialog)
                               End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return message
    End Function
End Module
