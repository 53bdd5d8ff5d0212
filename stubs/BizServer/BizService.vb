' Replacement for the application server: hosts, over WCF on the address it is given, the one operation
' that the client's WCFBiz calls, and hands each call on by type and method name to the class of that
' full name in this program. Its data is BizData.xml beside it.
<ServiceContract()> _
Public Interface IBizService
    <OperationContract()> _
    Function MethodCall(ByVal typeName As String, ByVal methodName As String, ByVal args As DataSet) As DataSet
End Interface

<ServiceBehavior(IncludeExceptionDetailInFaults:=True)> _
Public Class BizService
    Implements IBizService

    Public Shared ReadOnly Data As New DataSet

    Shared Sub New()
        Data.ReadXml(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BizData.xml"))
    End Sub

    Public Shared Function Host(ByVal url As String) As ServiceHost
        Dim server As New ServiceHost(GetType(BizService), New Uri(url))
        server.AddServiceEndpoint(GetType(IBizService), New BasicHttpBinding With {.MaxReceivedMessageSize = Integer.MaxValue}, "")
        server.Open()
        Return server
    End Function

    Public Function MethodCall(ByVal typeName As String, ByVal methodName As String, ByVal args As DataSet) As DataSet Implements IBizService.MethodCall
        Dim target = GetType(BizService).Assembly.GetType(typeName, True)
        Return target.GetMethod(methodName).Invoke(Activator.CreateInstance(target), New Object() {args})
    End Function

    ''' <summary>
    ''' The answer: the first row of KEY_VALUE_PAIRS holds Status (SUCCESS where there is no message) and
    ''' StatusMessage; the result tables follow.
    ''' </summary>
    Public Shared Function Answer(ByVal message As String, ByVal ParamArray tables() As DataTable) As DataSet
        Dim result As New DataSet
        Dim status = result.Tables.Add("KEY_VALUE_PAIRS")
        status.Columns.Add("Status")
        status.Columns.Add("StatusMessage")
        status.Rows.Add(If(message = "", "SUCCESS", "FAILURE"), message)
        result.Tables.AddRange(tables)
        Return result
    End Function

    Public Shared Sub Main(ByVal args() As String)
        Host(args(0))
        Console.WriteLine("Listening at " & args(0))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Class
