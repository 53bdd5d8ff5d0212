' Replacement for the application server's Biz classes and code services that the client names,
' each answering from BizData.xml.
Imports BizService

Namespace CALRENOR.Biz
    Public Class SeaTrf01L
        ''' <summary>
        ''' Table WG1: the tariffs valid on some day of FROM_DT..END_DT, narrowed by each other filter given.
        ''' </summary>
        Public Function Search(ByVal args As DataSet) As DataSet
            Dim filter = args.Tables(0).Rows(0)
            Dim fromDate = filter("FROM_DT") & "", endDate = filter("END_DT") & ""
            If fromDate = "" OrElse endDate = "" OrElse fromDate > endDate Then Return Answer("The date range is empty or reversed.")
            Return Answer("", Tariffs.Listed("WG1", Function(t) _
                CStr(t("APLY_STRT_YMD")) <= endDate AndAlso CStr(t("APLY_END_YMD")) >= fromDate AndAlso _
                {"TRF_NO", "SVC_TYPE", "SELL_BUY_TYPE", "CUST_CD", "LINER_CD"}.All(Function(c) filter(c) & "" = "" OrElse filter(c) = t(c)) AndAlso _
                {"DPT_AR_CD", "DEST_CD"}.All(Function(c) filter(c) & "" = "" OrElse Tariffs.Charges(t("TRF_NO"), "").Rows.Cast(Of DataRow)().Any(Function(r) r(c) = filter(c)))))
        End Function

        ''' <summary>
        ''' Table WG2: the charges of the tariff in the first argument.
        ''' </summary>
        Public Function Search_Dtl(ByVal args As DataSet) As DataSet
            Dim trfNo = args.Tables(0).Rows(0)(0) & ""
            If Tariffs.Listed("", Function(t) t("TRF_NO") = trfNo).Rows.Count = 0 Then Return Answer(Tariffs.NotFound(trfNo))
            Return Answer("", Tariffs.Charges(trfNo, "WG2"))
        End Function
    End Class

    Public Class SeaStf01M
        ''' <summary>
        ''' The tariff numbered TRF_NO: its header as table Data and its charges as table WG1.
        ''' </summary>
        Public Function Search(ByVal args As DataSet) As DataSet
            Dim trfNo = args.Tables(0).Rows(0)("TRF_NO") & ""
            Dim header = Tariffs.Listed("Data", Function(t) t("TRF_NO") = trfNo)
            If header.Rows.Count = 0 Then Return Answer(Tariffs.NotFound(trfNo))
            Return Answer("", header, Tariffs.Charges(trfNo, "WG1"))
        End Function
    End Class

    Friend Module Tariffs
        ' The tariffs that match, with their customer's and carrier's names.
        Function Listed(ByVal tableName As String, ByVal match As Func(Of DataRow, Boolean)) As DataTable
            Dim result = Data.Tables("TARIFF").Clone()
            result.TableName = tableName
            result.Columns.Add("CUST_NM")
            result.Columns.Add("LINE_NM")
            For Each t As DataRow In Data.Tables("TARIFF").Rows
                If match(t) Then
                    result.ImportRow(t)
                    result.Rows(result.Rows.Count - 1)("CUST_NM") = CustomerName(t("CUST_CD"))
                    result.Rows(result.Rows.Count - 1)("LINE_NM") = CustomerName(t("LINER_CD"))
                End If
            Next
            Return result
        End Function

        Function Charges(ByVal trfNo As String, ByVal tableName As String) As DataTable
            Dim result = Data.Tables("CHARGE").Clone()
            result.TableName = tableName
            For Each c As DataRow In Data.Tables("CHARGE").Rows
                If c("TRF_NO") = trfNo Then result.ImportRow(c)
            Next
            Return result
        End Function

        Function CustomerName(ByVal code As String) As String
            Return Data.Tables("CUSTOMER").Rows.Cast(Of DataRow)().First(Function(r) r("CODE") = code)("NAME")
        End Function

        Function NotFound(ByVal trfNo As String) As String
            Return String.Format("Tariff {0} was not found.", trfNo)
        End Function
    End Module
End Namespace

Namespace CALRENOR.CodeService
    ''' <summary>
    ''' The ports, narrowed by Type, SeaAir, Country and PortCode where given.
    ''' </summary>
    Public Class Port
        Public Function Search(ByVal args As DataSet) As DataSet
            Return Codes.Matching("PORT", args, "PortCode")
        End Function
    End Class

    ''' <summary>
    ''' The customers, narrowed by Type and CustomerCode where given.
    ''' </summary>
    Public Class Customer
        Public Function Search(ByVal args As DataSet) As DataSet
            Return Codes.Matching("CUSTOMER", args, "CustomerCode")
        End Function
    End Class

    Public Class SeaServiceType
        Public Function Search(ByVal args As DataSet) As DataSet
            Return Codes.Matching("SVC_TYPE", args, "")
        End Function
    End Class

    Friend Module Codes
        ' Table Data: CODE and NAME of each row whose columns equal every argument given; codeKey names CODE.
        Function Matching(ByVal tableName As String, ByVal args As DataSet, ByVal codeKey As String) As DataSet
            Dim given = args.Tables(0)
            Dim result As New DataTable("Data")
            result.Columns.Add("CODE")
            result.Columns.Add("NAME")
            For Each r As DataRow In Data.Tables(tableName).Rows
                If given.Columns.Cast(Of DataColumn)().All(Function(c) given.Rows(0)(c) & "" = "" OrElse given.Rows(0)(c) = r(If(c.ColumnName = codeKey, "CODE", c.ColumnName))) Then
                    result.Rows.Add(r("CODE"), r("NAME"))
                End If
            Next
            Return Answer("", result)
        End Function
    End Module
End Namespace
