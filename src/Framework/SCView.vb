Namespace Global.CALRENOR.SC.UI
    ''' <summary>
    ''' The form that every screen inherits.
    ''' </summary>
    Public Class SCView
        Inherits Form

        Public Property DataState As DataStates

        ''' <summary>
        ''' One row holding the value of each input control of the screen under its name.
        ''' </summary>
        Public Function ConvertToDataset() As DataSet
            Dim inputs = AllControls(Me).Where(Function(c) TypeOf c Is SCControls.TextBox OrElse TypeOf c Is SCControls.ComboBox OrElse TypeOf c Is SCControls.DateBox).ToList()
            Dim data As New DataSet
            Dim table = data.Tables.Add("Data")
            For Each c In inputs
                table.Columns.Add(c.Name)
            Next
            table.Rows.Add(inputs.Select(Function(c) If(TypeOf c Is SCControls.ComboBox, CType(c, SCControls.ComboBox).SelectedValue, c.Text)).ToArray())
            Return data
        End Function

        ''' <summary>
        ''' Each table named as a grid of the screen becomes its DataSource; the first row of table
        ''' tableName fills the controls named as its columns.
        ''' </summary>
        Public Sub BindToDataset(ByVal data As DataSet, ByVal tableName As String)
            For Each table As DataTable In data.Tables
                For Each grid In Controls.Find(table.TableName, True).OfType(Of SCControls.WebGrid)()
                    grid.DataSource = table
                Next
            Next
            If Not data.Tables.Contains(tableName) OrElse data.Tables(tableName).Rows.Count = 0 Then Exit Sub
            Dim row = data.Tables(tableName).Rows(0)
            For Each column As DataColumn In row.Table.Columns
                For Each c In Controls.Find(column.ColumnName, True)
                    c.Text = row(column).ToString()
                Next
            Next
        End Sub

        ' Enter moves the focus to the control that the focused one names in its NextFocus.
        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            Dim nextFocus = If(ActiveControl Is Nothing, Nothing, ActiveControl.GetType().GetProperty("NextFocus"))
            If e.KeyCode <> Keys.Enter OrElse nextFocus Is Nothing Then Exit Sub
            For Each c In Controls.Find(nextFocus.GetValue(ActiveControl), True)
                c.Focus()
                e.Handled = True
            Next
        End Sub

        Private Shared Iterator Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
            For Each c As Control In parent.Controls
                Yield c
                For Each child In AllControls(c)
                    Yield child
                Next
            Next
        End Function
    End Class
End Namespace
