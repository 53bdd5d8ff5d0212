Namespace Global.CALRENOR.SC.UI
    Public Enum DataStates
        Browse
    End Enum

    Public Enum ComboBoxItemLoadingModes
        AjaxReflection
    End Enum

    Public Enum TextCasings
        NoChange
    End Enum

    Public Enum ButtonTypes
        View
        Excel
    End Enum

    Public Enum NavigatedWindowModes
        ReturnNewInstance
    End Enum

    ''' <summary>
    ''' The main window, which opens the screens inside itself.
    ''' </summary>
    Public Interface IMainForm
        Function NavigateTo(ByVal formName As String, ByVal mode As NavigatedWindowModes, ByVal show As Boolean) As Form
    End Interface

    Public Class SCUtility
        ''' <summary>
        ''' The office of the signed-in user, as App.config names it.
        ''' </summary>
        Public Class ClientSessionOfficeInfo
            Public Shared ReadOnly Property CountryCode As String
                Get
                    Return ConfigurationManager.AppSettings("OfficeCountryCode")
                End Get
            End Property
        End Class
    End Class
End Namespace
