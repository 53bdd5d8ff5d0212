' Tariff search screen that fetches results through a remote business call and shows them in a
' master grid (WG1) and a detail grid (WG2). SearchData sends the form's inputs to "Search".
' Clicking a master row sends that row's TRF_NO to "Search_Dtl", so a search must fill GV1 before
' any detail can load. Double-clicking opens the SeaStf01M screen for the focused tariff. The
' master grid can also be exported to Excel.
Imports CALRENOR.SC.UI
Imports CALRENOR.SC.UI.SCControls
Imports CALRENOR.SC.WCF
Imports CALRENOR.SC.UI.SCUtility
Imports DevExpress.XtraGrid.Views.Base

''' <summary>
''' Tariff Search
''' </summary>
''' <remarks>CALRENOR.Biz.SeaTrf01L</remarks>
Public Class SeaTrf01L
    Inherits SCView

#Region " Windows Form Designer generated code "

#End Region

#Region " Methods "
    ''' <summary>
    ''' Status comes from the first row of KEY_VALUE_PAIRS. On anything but SUCCESS, both grids are
    ''' emptied and the status message is shown. DataState becomes Browse only after a successful
    ''' bind.
    ''' </summary>
    Public Sub SearchData()
        Dim rowStatus As DataRow

        Dim outData As DataSet
        Try
            outData = WCFBiz.Instance.MethodCall("CALRENOR.Biz.SeaTrf01L", _
                                                  "Search", _
                                                   ConvertToDataset(), _
                                                   False)
        Catch ex As Exception
            ' A failed call shows the error and leaves the grids and DataState unchanged.
            MsgBox(ex.Message)
            Exit Sub
        End Try

        rowStatus = outData.Tables("KEY_VALUE_PAIRS").Rows(0)
        If rowStatus("Status") = "SUCCESS" Then
            Me.BindToDataset(outData, "Data")
        Else
            ' Clearing the detail grid as well keeps old detail rows from staying beside an empty
            ' master grid.
            CType(WG1.DataSource, DataTable).Rows.Clear()
            CType(WG2.DataSource, DataTable).Rows.Clear() 'Detail Grid Search result

            MsgBox(rowStatus("StatusMessage"))
            Exit Sub
        End If
            Me.DataState = CALRENOR.SC.UI.DataStates.Browse
    End Sub

    Private Sub searchDetail()
        Dim rowStatus As DataRow
        Dim outData As DataSet
        If GV1.RowCount = 0 Then
            MsgBox("Search fisrt!")
            Exit Sub
        End If

        ' The focused master row's TRF_NO is the only argument sent to the detail search.
        Dim inArray() As Object = {GV1.GetRowCellValue(GV1.FocusedRowHandle, "TRF_NO")}         'Master Key
        Try
            outData = WCFBiz.Instance.MethodCall("CALRENOR.Biz.SeaTrf01L", _
                                            "Search_Dtl", _
                                            inArray, _
                                            False)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        rowStatus = outData.Tables("KEY_VALUE_PAIRS").Rows(0)
        ' The detail grid is emptied before the status check, so a failed detail search leaves it
        ' blank rather than stale.
        CType(WG2.DataSource, DataTable).Rows.Clear()

        If rowStatus("Status") <> "SUCCESS" Then
            MsgBox(rowStatus("StatusMessage"))
            Exit Sub
        Else
            Me.BindToDataset(outData, "Data")
            Me.DataState = CALRENOR.SC.UI.DataStates.Browse
        End If
    End Sub

    Public Sub ExcelData()
        Dim gridView As DevExpress.XtraGrid.Views.Grid.GridView = WG1.MainView

        If Not gridView Is Nothing Then
            If dlgSaveExcel.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Details are expanded before export so nested rows are written into the file.
                gridView.OptionsPrint.ExpandAllDetails = True
                gridView.ExportToXls(dlgSaveExcel.FileName)
                MsgBox("Save complete.")
            End If
        End If
    End Sub

    Private Sub setCodeBoxValues()
        ' Both code boxes are filtered to sea locations in the session office's country, with POL
        ' used for departure and DLV for destination.
        Me.DPT_AR_CD.DataParams = String.Format("Type:'POL',SeaAir:'S',Country:'{0}'", ClientSessionOfficeInfo.CountryCode)
        Me.DEST_CD.DataParams = String.Format("Type:'DLV',SeaAir:'S',Country:'{0}'", ClientSessionOfficeInfo.CountryCode)
    End Sub
#End Region

    Private Sub SeaTrf01L_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With Me
            ' Defaults to a seven-day window that includes today. For example, opening the screen
            ' on the 10th gives the 4th through the 10th, in yyyyMMdd form.
            .FROM_DT.Text = Now.AddDays(-6).ToString("yyyyMMdd")
            .END_DT.Text = Now.ToString("yyyyMMdd")
        End With
        setCodeBoxValues()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        SearchData()
    End Sub

    Private Sub WG1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles WG1.DoubleClick
        ' With no rows there is no focused row to open; the click before this already asks for a search.
        If GV1.RowCount = 0 Then Exit Sub
        Dim tariffNo As String = GV1.GetRowCellValue(GV1.FocusedRowHandle, "TRF_NO").ToString()

        Dim parent As IMainForm = Me.MdiParent
        ' The new form is used late-bound, so SeaStf01M must expose a TRF_NO control and a
        ' SearchData method. If Nothing is returned, nothing further is done.
        Dim newForm As Object = parent.NavigateTo("SeaStf01M", NavigatedWindowModes.ReturnNewInstance, True)

        If Not newForm Is Nothing Then
            newForm.TRF_NO.Text = tariffNo
            newForm.SearchData()
        End If
    End Sub

    Private Sub btnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcel.Click
        ExcelData()
    End Sub

    Private Sub WG1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WG1.Click
        ' Every click anywhere on the master grid reloads the detail for whichever row is focused.
        searchDetail()
    End Sub
End Class
