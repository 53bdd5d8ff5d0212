Imports CALRENOR.SC.UI
Imports CALRENOR.SC.WCF

''' <summary>
''' Tariff editor
''' </summary>
''' <remarks>CALRENOR.Biz.SeaStf01M</remarks>
Public Class SeaStf01M
    Inherits SCView

    ' Loads the tariff whose number is in TRF_NO: its header into the boxes, its charges into WG1.
    Public Sub SearchData()
        Dim rowStatus As DataRow
        Dim outData As DataSet
        Try
            outData = WCFBiz.Instance.MethodCall("CALRENOR.Biz.SeaStf01M", "Search", ConvertToDataset(), False)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        rowStatus = outData.Tables("KEY_VALUE_PAIRS").Rows(0)
        If rowStatus("Status") <> "SUCCESS" Then
            MsgBox(rowStatus("StatusMessage"))
            Exit Sub
        End If
        Me.BindToDataset(outData, "Data")
        Me.DataState = DataStates.Browse
    End Sub
End Class
