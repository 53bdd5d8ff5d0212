Imports CALRENOR.SC.UI

''' <summary>
''' The program's main window: it opens the screens inside itself, Tariff Search first.
''' </summary>
Public Class MainForm
    Inherits Form
    Implements IMainForm

    Public Sub New()
        IsMdiContainer = True
        Text = "Sea Freight"
        Size = New Size(1300, 760)
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        NavigateTo("SeaTrf01L", NavigatedWindowModes.ReturnNewInstance, True)
    End Sub

    ''' <summary>
    ''' A new instance of this program's screen of that name, inside this window; Nothing where no screen has that name.
    ''' </summary>
    Public Function NavigateTo(ByVal formName As String, ByVal mode As NavigatedWindowModes, ByVal show As Boolean) As Form Implements IMainForm.NavigateTo
        Dim screenType = GetType(MainForm).Assembly.GetType(GetType(MainForm).Namespace & "." & formName)
        If screenType Is Nothing Then Return Nothing
        Dim screen As Form = Activator.CreateInstance(screenType)
        screen.MdiParent = Me
        If show Then screen.Show()
        Return screen
    End Function
End Class

Public Module Program
    Public Sub Main()
        Application.Run(New MainForm)
    End Sub
End Module
