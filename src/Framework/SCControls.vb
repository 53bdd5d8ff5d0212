Imports CALRENOR.SC.WCF

Namespace Global.CALRENOR.SC.UI.SCControls
    Public Class TextBox
        Inherits System.Windows.Forms.TextBox

        Public Property DefVal As String
        Public Property IsDataStateAware As Boolean
        Public Property NextFocus As String
        Public Property RequiredFor As String
        Public Property TextCasing As TextCasings
    End Class

    ''' <summary>
    ''' A code checked by its CodeType's code service; the row found fills the controls named in
    ''' DisplayParams. With IconVisible, an icon opens a list of the service's rows to pick from.
    ''' </summary>
    Public Class CodeBox
        Inherits TextBox

        Public Property AutoSuggestion As Boolean
        Public Property CodeType As String
        Public Property DataParams As String
        Public Property DisplayParams As String
        Public Property EditPopup As String
        Public Property KeepIntegrity As Boolean
        Public Property SearchPopup As String
        Public Property SuppressValidateCode As Boolean
        Public Property ValidateKeys As String
        ''' <summary>
        ''' A clickable label docked at the box's right edge, inside the box itself. It starts
        ''' hidden, and IconVisible only shows or hides it.
        ''' </summary>
        Private ReadOnly icon As New System.Windows.Forms.Label With {.Dock = DockStyle.Right, .Width = 16, .Text = "...", .Cursor = Cursors.Hand, .Visible = False}

        Public Sub New()
            Controls.Add(icon)
            AddHandler icon.Click, AddressOf ShowSearchPopup
        End Sub

        Public Property IconVisible As Boolean
            Get
                Return icon.Visible
            End Get
            Set(ByVal value As Boolean)
                icon.Visible = value
            End Set
        End Property

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            MyBase.OnLeave(e)
            ' An emptied box clears the controls listed in DisplayParams without asking the
            ' service.
            If Text = "" Then
                Fill(Nothing)
                Exit Sub
            End If
            ' DataParams and ValidateKeys are joined by a comma, and Pairs drops any piece without
            ' a colon, so either may be empty. For example, DataParams Type:'S' with ValidateKeys
            ' PortCode:@PORT_CD sends Type as S and PortCode as the text of control PORT_CD.
            Dim found = CodeService.Lookup(Me, CodeType, DataParams & "," & ValidateKeys)
            If found.Rows.Count > 0 Then
                ' Where several rows match, only the first fills the controls.
                Fill(found.Rows(0))
            Else
                Fill(Nothing)
                ' Fill(Nothing) leaves this box's own text alone, so the unknown code stays in
                ' view beside the message.
                MsgBox(String.Format("Code {0} was not found.", Text))
            End If
        End Sub

        Private Sub ShowSearchPopup(ByVal sender As Object, ByVal e As EventArgs)
            ' The list is asked with DataParams alone, so it is not narrowed by what is typed in
            ' the box.
            Dim list As New DataGridView With {.Dock = DockStyle.Fill, .DataSource = CodeService.Lookup(Me, CodeType, DataParams), .ReadOnly = True, .AllowUserToAddRows = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect}
            Dim popup As New Form With {.Text = SearchPopup, .Size = New Size(400, 300), .StartPosition = FormStartPosition.CenterParent}
            popup.Controls.Add(list)
            ' A double-click closes the dialog with OK. Closing it any other way fills nothing.
            AddHandler list.CellDoubleClick, Sub() popup.DialogResult = DialogResult.OK
            If popup.ShowDialog(FindForm()) = DialogResult.OK AndAlso list.CurrentRow IsNot Nothing Then
                Fill(CType(list.CurrentRow.DataBoundItem, DataRowView).Row)
            End If
        End Sub

        ' Without a row, the controls other than this box are emptied.
        Private Sub Fill(ByVal row As DataRow)
            ' DisplayParams reads as Column:@Control pairs, searched on the whole form including
            ' nested containers. For example, CODE:@PORT_CD,NAME:@PORT_NM puts the row's CODE into
            ' PORT_CD and its NAME into PORT_NM.
            For Each pair In CodeService.Pairs(DisplayParams)
                For Each c In FindForm().Controls.Find(pair(1).TrimStart("@"c), True)
                    If row IsNot Nothing Then
                        ' Each column named in DisplayParams must exist in the row, or the indexer
                        ' throws.
                        c.Text = row(pair(0)).ToString()
                    ElseIf c IsNot Me Then
                        c.Text = ""
                    End If
                Next
            Next
        End Sub
    End Class

    Public Class ComboBox
        Inherits System.Windows.Forms.ComboBox

        Public Property CodeType As String
        Public Property ColumnWidths As String
        Public Property ComboItemLoadingMode As ComboBoxItemLoadingModes
        Public Property DataParams As String
        Public Property DefVal As String
        Public Property IsDataStateAware As Boolean
        Public Property ItemDelimiter As String
        Public Property ItemTextList As String
        Public Property ItemValueList As String
        Public Property KeepIntegrity As Boolean
        Public Property NextFocus As String
        Public Property NullText As String
        Public Property RequiredFor As String
        Public Property SearchKeys As String
        Public Property TextCasing As TextCasings

        ' The items come from ItemTextList and ItemValueList, or from the CodeType's code service, after
        ' a first NullText item that stands for no value; DefVal is selected.
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Dim items As DataTable
            ' A failed lookup shows its message and leaves the combo unbound, since the binding
            ' below is skipped.
            If CodeType <> "" Then
                Try
                    items = CodeService.Lookup(Me, CodeType, DataParams)
                Catch ex As Exception
                    MsgBox(ex.Message)
                    Exit Sub
                End Try
            Else
                items = New DataTable
                ' ValueMember and DisplayMember double as column names, so both must be set and
                ' differ. With a CodeType they must instead name columns of the service's table,
                ' because the blank item below sets them.
                items.Columns.Add(ValueMember)
                items.Columns.Add(DisplayMember)
                ' Values match texts by position. For example, ItemTextList Yes|No, ItemValueList
                ' Y|N and ItemDelimiter | give the rows (Y, Yes) and (N, No). Each character of
                ' ItemDelimiter splits, and fewer values than texts throws.
                Dim values = ItemValueList.Split(ItemDelimiter.ToCharArray())
                For Each itemText In ItemTextList.Split(ItemDelimiter.ToCharArray())
                    items.Rows.Add(values(items.Rows.Count), itemText)
                Next
            End If
            Dim none = items.NewRow()
            none(ValueMember) = ""
            none(DisplayMember) = NullText
            items.Rows.InsertAt(none, 0)
            DataSource = items
            ' A DefVal of "" selects the blank first item.
            SelectedValue = DefVal
        End Sub
    End Class

    ''' <summary>
    ''' Takes and gives its date through Text as yyyyMMdd, and shows it as a date.
    ''' </summary>
    Public Class DateBox
        Inherits DateTimePicker

        Public Property IconVisible As Boolean
        Public Property IsDataStateAware As Boolean
        Public Property NextFocus As String
        Public Property RequiredFor As String

        Public Sub New()
            Me.Format = DateTimePickerFormat.Custom
            CustomFormat = "yyyy-MM-dd"
        End Sub

        Public Overrides Property Text As String
            Get
                ' ConvertToDataset reads this and BindToDataset writes it, so the date travels as
                ' eight digits.
                Return Value.ToString("yyyyMMdd")
            End Get
            Set(ByVal text As String)
                ' With no provider the current culture is used. Any text not in yyyyMMdd form, the
                ' empty string included, throws FormatException rather than clearing the date.
                Value = Date.ParseExact(text, "yyyyMMdd", Nothing)
            End Set
        End Property
    End Class

    Public Class Label
        Inherits System.Windows.Forms.Label

        Public Property LabelFor As Control
    End Class

    Public Class Button
        Inherits System.Windows.Forms.Button

        Public Property Action As String
        Public Property ButtonType As ButtonTypes

        Public Sub New()
            TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        End Sub
    End Class

    ''' <summary>
    ''' A grid of the screen. It holds an empty table until a result is bound to it.
    ''' </summary>
    Public Class WebGrid
        Inherits DevExpress.XtraGrid.GridControl

        Public Property AllowClientBinding As Boolean
        Public Property DeleteRowConfirmation As Boolean
        Public Property DisplayCurrentRow As Boolean
        Public Property IsDataStateAware As Boolean
        Public Property SaveLayout As Boolean
        Public Property TextCasing As TextCasings

        Public Sub New()
            DataSource = New DataTable
        End Sub
    End Class

    ''' <summary>
    ''' Keeps each object's word ID and, given a ResourceManager, puts that word's string on its text.
    ''' </summary>
    Public Class Localizer
        Inherits Component
        Implements ISupportInitialize

        ''' <summary>
        ''' One word ID is kept per target, and a repeated SetWordID replaces it.
        ''' </summary>
        Private ReadOnly words As New Dictionary(Of Object, String)
        Private manager As System.Resources.ResourceManager

        Public Property ResourceManager As System.Resources.ResourceManager
            Get
                Return manager
            End Get
            Set(ByVal value As System.Resources.ResourceManager)
                ' Setting a manager re-localizes every registered target, so SetWordID may come
                ' before or after it.
                manager = value
                For Each word In words
                    Localize(word.Key, word.Value)
                Next
            End Set
        End Property

        Public Sub SetWordID(ByVal target As Object, ByVal wordID As String)
            words(target) = wordID
            Localize(target, wordID)
        End Sub

        Private Sub Localize(ByVal target As Object, ByVal wordID As String)
            ' With no manager, an empty word ID or no resource of that ID, the text is left as it
            ' was.
            Dim text = If(manager Is Nothing OrElse wordID = "", Nothing, manager.GetString(wordID))
            If text Is Nothing Then Exit Sub
            ' Caption is set late-bound, so a target that is not a Control must have a settable
            ' Caption, or a missing-member error is thrown at run time.
            If TypeOf target Is Control Then target.Text = text Else target.Caption = text
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' The application server's code services, asked with "Key:'value',Key:@CONTROL" parameters, where
    ''' @NAME stands for the text of the control of that name.
    ''' </summary>
    Friend Module CodeService
        Function Lookup(ByVal asker As Control, ByVal codeType As String, ByVal params As String) As DataTable
            Dim data As New DataSet
            Dim table = data.Tables.Add("Data")
            Dim values As New List(Of Object)
            For Each pair In Pairs(params)
                table.Columns.Add(pair(0))
                ' The asker must be on a form holding a control of that name, or the indexer
                ' throws. Other values only lose surrounding single quotes.
                values.Add(If(pair(1).StartsWith("@"), asker.FindForm().Controls.Find(pair(1).Substring(1), True)(0).Text, pair(1).Trim("'"c)))
            Next
            table.Rows.Add(values.ToArray())
            Return WCFBiz.Instance.MethodCall(codeType, "Search", data, False).Tables("Data")
        End Function

        Function Pairs(ByVal params As String) As IEnumerable(Of String())
            ' Each piece splits at its first colon only, so Time:'10:30' keeps its value whole.
            ' Pieces without a colon are dropped, so "" gives no pairs. Spaces are not trimmed, so
            ' a space after a comma joins the next key.
            Return params.Split(","c).Select(Function(p) p.Split(New Char() {":"c}, 2)).Where(Function(p) p.Length = 2)
        End Function
    End Module
End Namespace
