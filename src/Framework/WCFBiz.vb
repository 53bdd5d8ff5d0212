Namespace Global.CALRENOR.SC.WCF
    ''' <summary>
    ''' The application server's operation: calls the named method of the named Biz or code-service class.
    ''' </summary>
    <ServiceContract()> _
    Public Interface IBizService
        <OperationContract()> _
        Function MethodCall(ByVal typeName As String, ByVal methodName As String, ByVal args As DataSet) As DataSet
    End Interface

    ''' <summary>
    ''' The client of the application server at App.config's BizServerUrl.
    ''' </summary>
    Public Class WCFBiz
        Public Shared ReadOnly Property Instance As New WCFBiz

        ' args is a DataSet, or an Object array that goes as the one row of table ARGS.
        Public Function MethodCall(ByVal typeName As String, ByVal methodName As String, ByVal args As Object, ByVal useTransaction As Boolean) As DataSet
            Dim data As DataSet = TryCast(args, DataSet)
            If data Is Nothing Then
                data = New DataSet
                Dim table = data.Tables.Add("ARGS")
                Dim values As Object() = args
                For i = 0 To values.Length - 1
                    table.Columns.Add("ARG" & i)
                Next
                table.Rows.Add(values)
            End If
            Dim factory As New ChannelFactory(Of IBizService)(New BasicHttpBinding With {.MaxReceivedMessageSize = Integer.MaxValue}, ConfigurationManager.AppSettings("BizServerUrl"))
            Try
                ' Called off the UI thread's synchronization context, which Mono's HTTP client would wait on.
                Return Threading.Tasks.Task.Run(Function() factory.CreateChannel().MethodCall(typeName, methodName, data)).GetAwaiter().GetResult()
            Finally
                factory.Abort()
            End Try
        End Function
    End Class
End Namespace
