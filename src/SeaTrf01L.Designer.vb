<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SeaTrf01L
    Inherits CALRENOR.SC.UI.SCView

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SeaTrf01L))
        Me.dlgSaveExcel = New System.Windows.Forms.SaveFileDialog
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.SELL_BUY_TYPE = New CALRENOR.SC.UI.SCControls.ComboBox
        Me.SVC_TYPE = New CALRENOR.SC.UI.SCControls.ComboBox
        Me.TRF_NO = New CALRENOR.SC.UI.SCControls.TextBox
        Me.LINER_NM = New CALRENOR.SC.UI.SCControls.TextBox
        Me.CUST_NM = New CALRENOR.SC.UI.SCControls.TextBox
        Me.DEST_NM = New CALRENOR.SC.UI.SCControls.TextBox
        Me.CUST_CD = New CALRENOR.SC.UI.SCControls.CodeBox
        Me.DPT_AR_NM = New CALRENOR.SC.UI.SCControls.TextBox
        Me.LINER_CD = New CALRENOR.SC.UI.SCControls.CodeBox
        Me.DEST_CD = New CALRENOR.SC.UI.SCControls.CodeBox
        Me.DPT_AR_CD = New CALRENOR.SC.UI.SCControls.CodeBox
        Me.Label4 = New CALRENOR.SC.UI.SCControls.Label
        Me.END_DT = New CALRENOR.SC.UI.SCControls.DateBox
        Me.FROM_DT = New CALRENOR.SC.UI.SCControls.DateBox
        Me.Label7 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label3 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label9 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label6 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label8 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label5 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label2 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label1 = New CALRENOR.SC.UI.SCControls.Label
        Me.btnSearch = New CALRENOR.SC.UI.SCControls.Button
        Me.btnExcel = New CALRENOR.SC.UI.SCControls.Button
        Me.WG1 = New CALRENOR.SC.UI.SCControls.WebGrid
        Me.GV1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.WG2 = New CALRENOR.SC.UI.SCControls.WebGrid
        Me.bgv2 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
        Me.gridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand7 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand8 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand9 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand10 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand11 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand12 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn21 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand13 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn22 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.gridBand14 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn23 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand15 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridColumn24 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.palAutoButton = New DevExpress.XtraEditors.PanelControl
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Localizer1 = New CALRENOR.SC.UI.SCControls.Localizer
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.WG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bgv2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.palAutoButton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.palAutoButton.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Localizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dlgSaveExcel
        '
        Me.dlgSaveExcel.Filter = "Excel File (*.xls)|*.xls|All Files (*.*)|*.*"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.SELL_BUY_TYPE)
        Me.PanelControl1.Controls.Add(Me.SVC_TYPE)
        Me.PanelControl1.Controls.Add(Me.TRF_NO)
        Me.PanelControl1.Controls.Add(Me.LINER_NM)
        Me.PanelControl1.Controls.Add(Me.CUST_NM)
        Me.PanelControl1.Controls.Add(Me.DEST_NM)
        Me.PanelControl1.Controls.Add(Me.CUST_CD)
        Me.PanelControl1.Controls.Add(Me.DPT_AR_NM)
        Me.PanelControl1.Controls.Add(Me.LINER_CD)
        Me.PanelControl1.Controls.Add(Me.DEST_CD)
        Me.PanelControl1.Controls.Add(Me.DPT_AR_CD)
        Me.PanelControl1.Controls.Add(Me.Label4)
        Me.PanelControl1.Controls.Add(Me.END_DT)
        Me.PanelControl1.Controls.Add(Me.FROM_DT)
        Me.PanelControl1.Controls.Add(Me.Label7)
        Me.PanelControl1.Controls.Add(Me.Label3)
        Me.PanelControl1.Controls.Add(Me.Label9)
        Me.PanelControl1.Controls.Add(Me.Label6)
        Me.PanelControl1.Controls.Add(Me.Label8)
        Me.PanelControl1.Controls.Add(Me.Label5)
        Me.PanelControl1.Controls.Add(Me.Label2)
        Me.PanelControl1.Controls.Add(Me.Label1)
        Me.PanelControl1.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1251, 81)
        Me.PanelControl1.TabIndex = 0
        Me.Localizer1.SetWordID(Me.PanelControl1, "")
        '
        'SELL_BUY_TYPE
        '
        Me.SELL_BUY_TYPE.CodeType = ""
        Me.SELL_BUY_TYPE.ColumnWidths = ""
        Me.SELL_BUY_TYPE.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.AjaxReflection
        Me.SELL_BUY_TYPE.DataParams = ""
        Me.SELL_BUY_TYPE.DefVal = "S"
        Me.SELL_BUY_TYPE.DisplayMember = "NAME"
        Me.SELL_BUY_TYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SELL_BUY_TYPE.FormattingEnabled = True
        Me.SELL_BUY_TYPE.IsDataStateAware = True
        Me.SELL_BUY_TYPE.ItemDelimiter = ","
        Me.SELL_BUY_TYPE.ItemTextList = "SELL,BUY"
        Me.SELL_BUY_TYPE.ItemValueList = "S,B"
        Me.SELL_BUY_TYPE.KeepIntegrity = False
        Me.SELL_BUY_TYPE.Location = New System.Drawing.Point(843, 29)
        Me.SELL_BUY_TYPE.Name = "SELL_BUY_TYPE"
        Me.SELL_BUY_TYPE.NextFocus = "CUST_CD"
        Me.SELL_BUY_TYPE.NullText = "--Select--"
        Me.SELL_BUY_TYPE.RequiredFor = ""
        Me.SELL_BUY_TYPE.SearchKeys = ""
        Me.SELL_BUY_TYPE.Size = New System.Drawing.Size(81, 22)
        Me.SELL_BUY_TYPE.TabIndex = 6
        Me.SELL_BUY_TYPE.TextCasing = CALRENOR.SC.UI.TextCasings.NoChange
        Me.SELL_BUY_TYPE.ValueMember = "CODE"
        '
        'SVC_TYPE
        '
        Me.SVC_TYPE.CodeType = "CALRENOR.CodeService.SeaServiceType"
        Me.SVC_TYPE.ColumnWidths = ""
        Me.SVC_TYPE.ComboItemLoadingMode = CALRENOR.SC.UI.ComboBoxItemLoadingModes.AjaxReflection
        Me.SVC_TYPE.DataParams = ""
        Me.SVC_TYPE.DefVal = ""
        Me.SVC_TYPE.DisplayMember = "NAME"
        Me.SVC_TYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SVC_TYPE.FormattingEnabled = True
        Me.SVC_TYPE.IsDataStateAware = True
        Me.SVC_TYPE.ItemDelimiter = ","
        Me.SVC_TYPE.ItemTextList = ""
        Me.SVC_TYPE.ItemValueList = ""
        Me.SVC_TYPE.KeepIntegrity = False
        Me.SVC_TYPE.Location = New System.Drawing.Point(843, 5)
        Me.SVC_TYPE.Name = "SVC_TYPE"
        Me.SVC_TYPE.NextFocus = "DPT_AR_CD"
        Me.SVC_TYPE.NullText = "--Select--"
        Me.SVC_TYPE.RequiredFor = ""
        Me.SVC_TYPE.SearchKeys = ""
        Me.SVC_TYPE.Size = New System.Drawing.Size(81, 22)
        Me.SVC_TYPE.TabIndex = 3
        Me.SVC_TYPE.TextCasing = CALRENOR.SC.UI.TextCasings.NoChange
        Me.SVC_TYPE.ValueMember = "CODE"
        '
        'TRF_NO
        '
        Me.TRF_NO.DefVal = ""
        Me.TRF_NO.IsDataStateAware = True
        Me.TRF_NO.Location = New System.Drawing.Point(461, 5)
        Me.TRF_NO.MaxLength = 20
        Me.TRF_NO.Name = "TRF_NO"
        Me.TRF_NO.NextFocus = "SVC_TYPE"
        Me.TRF_NO.RequiredFor = ""
        Me.TRF_NO.Size = New System.Drawing.Size(157, 22)
        Me.TRF_NO.TabIndex = 2
        Me.TRF_NO.TextCasing = CALRENOR.SC.UI.TextCasings.NoChange
        '
        'LINER_NM
        '
        Me.LINER_NM.DefVal = ""
        Me.LINER_NM.IsDataStateAware = True
        Me.LINER_NM.Location = New System.Drawing.Point(541, 53)
        Me.LINER_NM.MaxLength = 30
        Me.LINER_NM.Name = "LINER_NM"
        Me.LINER_NM.NextFocus = "WG1"
        Me.LINER_NM.ReadOnly = True
        Me.LINER_NM.RequiredFor = ""
        Me.LINER_NM.Size = New System.Drawing.Size(172, 22)
        Me.LINER_NM.TabIndex = 6
        Me.LINER_NM.TextCasing = CALRENOR.SC.UI.TextCasings.NoChange
        '
        'CUST_NM
        '
        Me.CUST_NM.DefVal = ""
        Me.CUST_NM.IsDataStateAware = True
        Me.CUST_NM.Location = New System.Drawing.Point(163, 53)
        Me.CUST_NM.MaxLength = 30
        Me.CUST_NM.Name = "CUST_NM"
        Me.CUST_NM.NextFocus = "LINER_CD"
        Me.CUST_NM.ReadOnly = True
        Me.CUST_NM.RequiredFor = ""
        Me.CUST_NM.Size = New System.Drawing.Size(171, 22)
        Me.CUST_NM.TabIndex = 6
        Me.CUST_NM.TextCasing = CALRENOR.SC.UI.TextCasings.NoChange
        '
        'DEST_NM
        '
        Me.DEST_NM.DefVal = ""
        Me.DEST_NM.IsDataStateAware = True
        Me.DEST_NM.Location = New System.Drawing.Point(541, 29)
        Me.DEST_NM.MaxLength = 50
        Me.DEST_NM.Name = "DEST_NM"
        Me.DEST_NM.NextFocus = "SELL_BUY_TYPE"
        Me.DEST_NM.ReadOnly = True
        Me.DEST_NM.RequiredFor = ""
        Me.DEST_NM.Size = New System.Drawing.Size(172, 22)
        Me.DEST_NM.TabIndex = 6
        Me.DEST_NM.TextCasing = CALRENOR.SC.UI.TextCasings.NoChange
        '
        'CUST_CD
        '
        Me.CUST_CD.AutoSuggestion = False
        Me.CUST_CD.CodeType = "CALRENOR.CodeService.Customer"
        Me.CUST_CD.DataParams = "Type:'SHIPPER'"
        Me.CUST_CD.DefVal = ""
        Me.CUST_CD.DisplayParams = "Code:@CUST_CD,Name:@CUST_NM"
        Me.CUST_CD.EditPopup = ""
        Me.CUST_CD.IconVisible = True
        Me.CUST_CD.IsDataStateAware = True
        Me.CUST_CD.KeepIntegrity = False
        Me.CUST_CD.Location = New System.Drawing.Point(82, 53)
        Me.CUST_CD.MaxLength = 7
        Me.CUST_CD.Name = "CUST_CD"
        Me.CUST_CD.NextFocus = "LINER_CD"
        Me.CUST_CD.RequiredFor = ""
        Me.CUST_CD.SearchPopup = "Customer"
        Me.CUST_CD.Size = New System.Drawing.Size(74, 22)
        Me.CUST_CD.SuppressValidateCode = False
        Me.CUST_CD.TabIndex = 7
        Me.CUST_CD.TextCasing = CALRENOR.SC.UI.TextCasings.NoChange
        Me.CUST_CD.ValidateKeys = "CustomerCode:@CUST_CD"
        '
        'DPT_AR_NM
        '
        Me.DPT_AR_NM.DefVal = ""
        Me.DPT_AR_NM.IsDataStateAware = True
        Me.DPT_AR_NM.Location = New System.Drawing.Point(163, 29)
        Me.DPT_AR_NM.MaxLength = 50
        Me.DPT_AR_NM.Name = "DPT_AR_NM"
        Me.DPT_AR_NM.NextFocus = "DEST_CD"
        Me.DPT_AR_NM.ReadOnly = True
        Me.DPT_AR_NM.RequiredFor = ""
        Me.DPT_AR_NM.Size = New System.Drawing.Size(171, 22)
        Me.DPT_AR_NM.TabIndex = 6
        Me.DPT_AR_NM.TextCasing = CALRENOR.SC.UI.TextCasings.NoChange
        '
        'LINER_CD
        '
        Me.LINER_CD.AutoSuggestion = False
        Me.LINER_CD.CodeType = "CALRENOR.CodeService.Customer"
        Me.LINER_CD.DataParams = "Type:'CARRIER'"
        Me.LINER_CD.DefVal = ""
        Me.LINER_CD.DisplayParams = "Code:@LINER_CD,Name:@LINER_NM"
        Me.LINER_CD.EditPopup = ""
        Me.LINER_CD.IconVisible = True
        Me.LINER_CD.IsDataStateAware = True
        Me.LINER_CD.KeepIntegrity = False
        Me.LINER_CD.Location = New System.Drawing.Point(461, 53)
        Me.LINER_CD.MaxLength = 7
        Me.LINER_CD.Name = "LINER_CD"
        Me.LINER_CD.NextFocus = "WG1"
        Me.LINER_CD.RequiredFor = ""
        Me.LINER_CD.SearchPopup = "Customer"
        Me.LINER_CD.Size = New System.Drawing.Size(73, 22)
        Me.LINER_CD.SuppressValidateCode = False
        Me.LINER_CD.TabIndex = 8
        Me.LINER_CD.TextCasing = CALRENOR.SC.UI.TextCasings.NoChange
        Me.LINER_CD.ValidateKeys = "CustomerCode:@LINER_CD"
        '
        'DEST_CD
        '
        Me.DEST_CD.AutoSuggestion = False
        Me.DEST_CD.CodeType = "CALRENOR.CodeService.Port"
        Me.DEST_CD.DataParams = "Type:'POL',SeaAir:'S',Country:''"
        Me.DEST_CD.DefVal = ""
        Me.DEST_CD.DisplayParams = "Code:@DEST_CD,Name:@DEST_NM"
        Me.DEST_CD.EditPopup = ""
        Me.DEST_CD.IconVisible = True
        Me.DEST_CD.IsDataStateAware = True
        Me.DEST_CD.KeepIntegrity = False
        Me.DEST_CD.Location = New System.Drawing.Point(461, 29)
        Me.DEST_CD.MaxLength = 7
        Me.DEST_CD.Name = "DEST_CD"
        Me.DEST_CD.NextFocus = "SELL_BUY_TYPE"
        Me.DEST_CD.RequiredFor = ""
        Me.DEST_CD.SearchPopup = "Port"
        Me.DEST_CD.Size = New System.Drawing.Size(73, 22)
        Me.DEST_CD.SuppressValidateCode = False
        Me.DEST_CD.TabIndex = 5
        Me.DEST_CD.TextCasing = CALRENOR.SC.UI.TextCasings.NoChange
        Me.DEST_CD.ValidateKeys = "PortCode:@DEST_CD"
        '
        'DPT_AR_CD
        '
        Me.DPT_AR_CD.AutoSuggestion = False
        Me.DPT_AR_CD.CodeType = "CALRENOR.CodeService.Port"
        Me.DPT_AR_CD.DataParams = "Type:'POL',SeaAir:'S',Country:''"
        Me.DPT_AR_CD.DefVal = ""
        Me.DPT_AR_CD.DisplayParams = "Code:@DPT_AR_CD,Name:@DPT_AR_NM"
        Me.DPT_AR_CD.EditPopup = ""
        Me.DPT_AR_CD.IconVisible = True
        Me.DPT_AR_CD.IsDataStateAware = True
        Me.DPT_AR_CD.KeepIntegrity = False
        Me.DPT_AR_CD.Location = New System.Drawing.Point(82, 29)
        Me.DPT_AR_CD.MaxLength = 7
        Me.DPT_AR_CD.Name = "DPT_AR_CD"
        Me.DPT_AR_CD.NextFocus = "DEST_CD"
        Me.DPT_AR_CD.RequiredFor = ""
        Me.DPT_AR_CD.SearchPopup = "Port"
        Me.DPT_AR_CD.Size = New System.Drawing.Size(74, 22)
        Me.DPT_AR_CD.SuppressValidateCode = False
        Me.DPT_AR_CD.TabIndex = 4
        Me.DPT_AR_CD.TextCasing = CALRENOR.SC.UI.TextCasings.NoChange
        Me.DPT_AR_CD.ValidateKeys = "PortCode:@DPT_AR_CD"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.LabelFor = Nothing
        Me.Label4.Location = New System.Drawing.Point(184, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(12, 14)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "/"
        Me.Localizer1.SetWordID(Me.Label4, "/")
        '
        'END_DT
        '
        Me.END_DT.IconVisible = True
        Me.END_DT.IsDataStateAware = True
        Me.END_DT.Location = New System.Drawing.Point(198, 5)
        Me.END_DT.Name = "END_DT"
        Me.END_DT.NextFocus = "TRF_NO"
        Me.END_DT.RequiredFor = ""
        Me.END_DT.Size = New System.Drawing.Size(98, 22)
        Me.END_DT.TabIndex = 1
        Me.Localizer1.SetWordID(Me.END_DT, "")
        '
        'FROM_DT
        '
        Me.FROM_DT.IconVisible = True
        Me.FROM_DT.IsDataStateAware = True
        Me.FROM_DT.Location = New System.Drawing.Point(82, 5)
        Me.FROM_DT.Name = "FROM_DT"
        Me.FROM_DT.NextFocus = "END_DT"
        Me.FROM_DT.RequiredFor = ""
        Me.FROM_DT.Size = New System.Drawing.Size(98, 22)
        Me.FROM_DT.TabIndex = 0
        Me.Localizer1.SetWordID(Me.FROM_DT, "")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.LabelFor = Nothing
        Me.Label7.Location = New System.Drawing.Point(412, 58)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 14)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Carrier"
        Me.Localizer1.SetWordID(Me.Label7, "Carrier")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.LabelFor = Nothing
        Me.Label3.Location = New System.Drawing.Point(15, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 14)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Customer"
        Me.Localizer1.SetWordID(Me.Label3, "Customer")
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.LabelFor = Nothing
        Me.Label9.Location = New System.Drawing.Point(769, 34)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 14)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Tariff Type"
        Me.Localizer1.SetWordID(Me.Label9, "Tariff Type")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.LabelFor = Nothing
        Me.Label6.Location = New System.Drawing.Point(387, 34)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 14)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Destination"
        Me.Localizer1.SetWordID(Me.Label6, "Destination")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.LabelFor = Nothing
        Me.Label8.Location = New System.Drawing.Point(758, 11)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 14)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Service Type"
        Me.Localizer1.SetWordID(Me.Label8, "Service Type")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.LabelFor = Nothing
        Me.Label5.Location = New System.Drawing.Point(401, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 14)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Tariff No"
        Me.Localizer1.SetWordID(Me.Label5, "Tariff No")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.LabelFor = Nothing
        Me.Label2.Location = New System.Drawing.Point(26, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 14)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Loading"
        Me.Localizer1.SetWordID(Me.Label2, "Loading")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.LabelFor = Nothing
        Me.Label1.Location = New System.Drawing.Point(42, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Date"
        Me.Localizer1.SetWordID(Me.Label1, "Date")
        '
        'btnSearch
        '
        Me.btnSearch.Action = "SearchData"
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.ButtonType = CALRENOR.SC.UI.ButtonTypes.View
        Me.btnSearch.Image = CType(resources.GetObject("btnSearch.Image"), System.Drawing.Image)
        Me.btnSearch.Location = New System.Drawing.Point(1064, 2)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(87, 25)
        Me.btnSearch.TabIndex = 0
        Me.btnSearch.Text = "Se&arch"
        Me.Localizer1.SetWordID(Me.btnSearch, "Se&arch")
        '
        'btnExcel
        '
        Me.btnExcel.Action = "ExcelData"
        Me.btnExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExcel.ButtonType = CALRENOR.SC.UI.ButtonTypes.Excel
        Me.btnExcel.Image = CType(resources.GetObject("btnExcel.Image"), System.Drawing.Image)
        Me.btnExcel.Location = New System.Drawing.Point(1158, 2)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(87, 25)
        Me.btnExcel.TabIndex = 1
        Me.btnExcel.Text = "&Excel"
        Me.Localizer1.SetWordID(Me.btnExcel, "&Excel")
        '
        'WG1
        '
        Me.WG1.AllowClientBinding = True
        Me.WG1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WG1.DeleteRowConfirmation = True
        Me.WG1.DisplayCurrentRow = False
        Me.WG1.IsDataStateAware = True
        Me.WG1.Location = New System.Drawing.Point(3, 84)
        Me.WG1.MainView = Me.GV1
        Me.WG1.Name = "WG1"
        Me.WG1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1})
        Me.WG1.SaveLayout = False
        Me.WG1.Size = New System.Drawing.Size(1251, 230)
        Me.WG1.TabIndex = 2
        Me.WG1.TextCasing = CALRENOR.SC.UI.TextCasings.NoChange
        Me.WG1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV1})
        '
        'GV1
        '
        Me.GV1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn25, Me.GridColumn8, Me.GridColumn26, Me.GridColumn9})
        Me.GV1.GridControl = Me.WG1
        Me.GV1.Name = "GV1"
        Me.GV1.OptionsBehavior.Editable = False
        Me.GV1.OptionsBehavior.ReadOnly = True
        Me.GV1.OptionsPrint.AutoWidth = False
        Me.GV1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Tariff No"
        Me.GridColumn1.FieldName = "TRF_NO"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 101
        Me.Localizer1.SetWordID(Me.GridColumn1, "Tariff No")
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Start Date"
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn2.FieldName = "APLY_STRT_YMD"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 94
        Me.Localizer1.SetWordID(Me.GridColumn2, "Start Date")
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "9999-99-99"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.RepositoryItemTextEdit1.Mask.UseMaskAsDisplayFormat = True
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "End Date"
        Me.GridColumn3.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn3.FieldName = "APLY_END_YMD"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 82
        Me.Localizer1.SetWordID(Me.GridColumn3, "End Date")
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "DEPT_CD"
        Me.GridColumn4.FieldName = "DEPT_CD"
        Me.GridColumn4.Name = "GridColumn4"
        Me.Localizer1.SetWordID(Me.GridColumn4, "DEPT_CD")
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Service Type"
        Me.GridColumn5.FieldName = "SVC_TYPE"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 3
        Me.GridColumn5.Width = 91
        Me.Localizer1.SetWordID(Me.GridColumn5, "Service Type")
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Tariff Type"
        Me.GridColumn6.FieldName = "SELL_BUY_TYPE"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 4
        Me.GridColumn6.Width = 85
        Me.Localizer1.SetWordID(Me.GridColumn6, "Tariff Type")
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Customer"
        Me.GridColumn7.FieldName = "CUST_CD"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 5
        Me.GridColumn7.Width = 74
        Me.Localizer1.SetWordID(Me.GridColumn7, "Customer")
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "Customer Name"
        Me.GridColumn25.FieldName = "CUST_NM"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 6
        Me.GridColumn25.Width = 168
        Me.Localizer1.SetWordID(Me.GridColumn25, "Customer Name")
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Liner"
        Me.GridColumn8.FieldName = "LINER_CD"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 7
        Me.GridColumn8.Width = 56
        Me.Localizer1.SetWordID(Me.GridColumn8, "Liner")
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Liner Name"
        Me.GridColumn26.FieldName = "LINE_NM"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 8
        Me.GridColumn26.Width = 195
        Me.Localizer1.SetWordID(Me.GridColumn26, "Liner Name")
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "OWN_TYPE"
        Me.GridColumn9.FieldName = "OWN_TYPE"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Width = 194
        Me.Localizer1.SetWordID(Me.GridColumn9, "OWN_TYPE")
        '
        'WG2
        '
        Me.WG2.AllowClientBinding = True
        Me.WG2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WG2.DeleteRowConfirmation = True
        Me.WG2.DisplayCurrentRow = False
        Me.WG2.IsDataStateAware = True
        Me.WG2.Location = New System.Drawing.Point(3, 320)
        Me.WG2.MainView = Me.bgv2
        Me.WG2.Name = "WG2"
        Me.WG2.SaveLayout = False
        Me.WG2.Size = New System.Drawing.Size(1247, 251)
        Me.WG2.TabIndex = 3
        Me.WG2.TextCasing = CALRENOR.SC.UI.TextCasings.NoChange
        Me.WG2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.bgv2})
        '
        'bgv2
        '
        Me.bgv2.Appearance.BandPanel.Options.UseTextOptions = True
        Me.bgv2.Appearance.BandPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.bgv2.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.gridBand1, Me.gridBand2, Me.gridBand3, Me.gridBand4, Me.gridBand5, Me.gridBand6, Me.gridBand7, Me.gridBand8, Me.gridBand9, Me.gridBand10, Me.gridBand11, Me.gridBand12, Me.gridBand13, Me.gridBand14, Me.GridBand15})
        Me.bgv2.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24})
        Me.bgv2.GridControl = Me.WG2
        Me.bgv2.Name = "bgv2"
        Me.bgv2.OptionsBehavior.Editable = False
        Me.bgv2.OptionsBehavior.ReadOnly = True
        Me.bgv2.OptionsPrint.AutoWidth = False
        Me.bgv2.OptionsPrint.PrintHeader = False
        Me.bgv2.OptionsView.ShowColumnHeaders = False
        Me.bgv2.OptionsView.ShowGroupPanel = False
        '
        'gridBand1
        '
        Me.gridBand1.Caption = "Loading"
        Me.gridBand1.Columns.Add(Me.GridColumn10)
        Me.gridBand1.Name = "gridBand1"
        Me.gridBand1.Width = 85
        Me.Localizer1.SetWordID(Me.gridBand1, "Loading")
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "DPT_AR_CD"
        Me.GridColumn10.FieldName = "DPT_AR_CD"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.Width = 85
        Me.Localizer1.SetWordID(Me.GridColumn10, "DPT_AR_CD")
        '
        'gridBand2
        '
        Me.gridBand2.Caption = "Destination"
        Me.gridBand2.Columns.Add(Me.GridColumn11)
        Me.gridBand2.Name = "gridBand2"
        Me.gridBand2.Width = 83
        Me.Localizer1.SetWordID(Me.gridBand2, "Destination")
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "DEST_CD"
        Me.GridColumn11.FieldName = "DEST_CD"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.Width = 83
        Me.Localizer1.SetWordID(Me.GridColumn11, "DEST_CD")
        '
        'gridBand3
        '
        Me.gridBand3.Caption = "Freight Type"
        Me.gridBand3.Columns.Add(Me.GridColumn12)
        Me.gridBand3.Name = "gridBand3"
        Me.gridBand3.Width = 89
        Me.Localizer1.SetWordID(Me.gridBand3, "Freight Type")
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "FARE_TYPE"
        Me.GridColumn12.FieldName = "FARE_TYPE"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.Width = 89
        Me.Localizer1.SetWordID(Me.GridColumn12, "FARE_TYPE")
        '
        'gridBand4
        '
        Me.gridBand4.Caption = "Freight"
        Me.gridBand4.Columns.Add(Me.GridColumn13)
        Me.gridBand4.Name = "gridBand4"
        Me.gridBand4.Width = 50
        Me.Localizer1.SetWordID(Me.gridBand4, "Freight")
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "FARE_CD"
        Me.GridColumn13.FieldName = "FARE_CD"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.Width = 50
        Me.Localizer1.SetWordID(Me.GridColumn13, "FARE_CD")
        '
        'gridBand5
        '
        Me.gridBand5.Caption = "Curr"
        Me.gridBand5.Columns.Add(Me.GridColumn14)
        Me.gridBand5.Name = "gridBand5"
        Me.gridBand5.Width = 51
        Me.Localizer1.SetWordID(Me.gridBand5, "Curr")
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "CURR_CD"
        Me.GridColumn14.FieldName = "CURR_CD"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.Width = 51
        Me.Localizer1.SetWordID(Me.GridColumn14, "CURR_CD")
        '
        'gridBand6
        '
        Me.gridBand6.Caption = "Unit Amount"
        Me.gridBand6.Columns.Add(Me.GridColumn15)
        Me.gridBand6.Name = "gridBand6"
        Me.gridBand6.Width = 77
        Me.Localizer1.SetWordID(Me.gridBand6, "Unit Amount")
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "UNIT_AMT"
        Me.GridColumn15.FieldName = "UNIT_AMT"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.Width = 77
        Me.Localizer1.SetWordID(Me.GridColumn15, "UNIT_AMT")
        '
        'gridBand7
        '
        Me.gridBand7.Caption = "Amount"
        Me.gridBand7.Columns.Add(Me.GridColumn16)
        Me.gridBand7.Name = "gridBand7"
        Me.gridBand7.Width = 58
        Me.Localizer1.SetWordID(Me.gridBand7, "Amount")
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "LCL_AMT"
        Me.GridColumn16.FieldName = "LCL_AMT"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.Width = 58
        Me.Localizer1.SetWordID(Me.GridColumn16, "LCL_AMT")
        '
        'gridBand8
        '
        Me.gridBand8.Caption = "20"
        Me.gridBand8.Columns.Add(Me.GridColumn17)
        Me.gridBand8.Name = "gridBand8"
        Me.gridBand8.Width = 35
        Me.Localizer1.SetWordID(Me.gridBand8, "20")
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "CNTR_20_QTY"
        Me.GridColumn17.FieldName = "CNTR_20_QTY"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.Width = 35
        Me.Localizer1.SetWordID(Me.GridColumn17, "CNTR_20_QTY")
        '
        'gridBand9
        '
        Me.gridBand9.Caption = "20 Amount"
        Me.gridBand9.Columns.Add(Me.GridColumn18)
        Me.gridBand9.Name = "gridBand9"
        Me.gridBand9.Width = 100
        Me.Localizer1.SetWordID(Me.gridBand9, "20 Amount")
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "CNTR_20_AMT"
        Me.GridColumn18.FieldName = "CNTR_20_AMT"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.Width = 100
        Me.Localizer1.SetWordID(Me.GridColumn18, "CNTR_20_AMT")
        '
        'gridBand10
        '
        Me.gridBand10.Caption = "40"
        Me.gridBand10.Columns.Add(Me.GridColumn19)
        Me.gridBand10.Name = "gridBand10"
        Me.gridBand10.Width = 35
        Me.Localizer1.SetWordID(Me.gridBand10, "40")
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "CNTR_40_QTY"
        Me.GridColumn19.FieldName = "CNTR_40_QTY"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.Width = 35
        Me.Localizer1.SetWordID(Me.GridColumn19, "CNTR_40_QTY")
        '
        'gridBand11
        '
        Me.gridBand11.Caption = "40 Amount"
        Me.gridBand11.Columns.Add(Me.GridColumn20)
        Me.gridBand11.Name = "gridBand11"
        Me.gridBand11.Width = 100
        Me.Localizer1.SetWordID(Me.gridBand11, "40 Amount")
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "CNTR_40_AMT"
        Me.GridColumn20.FieldName = "CNTR_40_AMT"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.Width = 100
        Me.Localizer1.SetWordID(Me.GridColumn20, "CNTR_40_AMT")
        '
        'gridBand12
        '
        Me.gridBand12.Caption = "HQ"
        Me.gridBand12.Columns.Add(Me.GridColumn21)
        Me.gridBand12.Name = "gridBand12"
        Me.gridBand12.Width = 35
        Me.Localizer1.SetWordID(Me.gridBand12, "HQ")
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "CNTR_HQ_QTY"
        Me.GridColumn21.FieldName = "CNTR_HQ_QTY"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.Width = 35
        Me.Localizer1.SetWordID(Me.GridColumn21, "CNTR_HQ_QTY")
        '
        'gridBand13
        '
        Me.gridBand13.Caption = "HQ Amount"
        Me.gridBand13.Columns.Add(Me.GridColumn22)
        Me.gridBand13.Name = "gridBand13"
        Me.gridBand13.Width = 100
        Me.Localizer1.SetWordID(Me.gridBand13, "HQ Amount")
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "CNTR_HQ_AMT"
        Me.GridColumn22.FieldName = "CNTR_HQ_AMT"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.Width = 100
        Me.Localizer1.SetWordID(Me.GridColumn22, "CNTR_HQ_AMT")
        '
        'gridBand14
        '
        Me.gridBand14.Caption = "45"
        Me.gridBand14.Columns.Add(Me.GridColumn23)
        Me.gridBand14.Name = "gridBand14"
        Me.gridBand14.Width = 35
        Me.Localizer1.SetWordID(Me.gridBand14, "45")
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "CNTR_45_QTY"
        Me.GridColumn23.FieldName = "CNTR_45_QTY"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.Width = 35
        Me.Localizer1.SetWordID(Me.GridColumn23, "CNTR_45_QTY")
        '
        'GridBand15
        '
        Me.GridBand15.Caption = "45 Amount"
        Me.GridBand15.Columns.Add(Me.GridColumn24)
        Me.GridBand15.Name = "GridBand15"
        Me.GridBand15.Width = 100
        Me.Localizer1.SetWordID(Me.GridBand15, "45 Amount")
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "CNTR_45_AMT"
        Me.GridColumn24.FieldName = "CNTR_45_AMT"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.Width = 100
        Me.Localizer1.SetWordID(Me.GridColumn24, "CNTR_45_AMT")
        '
        'palAutoButton
        '
        Me.palAutoButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.palAutoButton.Controls.Add(Me.btnExcel)
        Me.palAutoButton.Controls.Add(Me.btnSearch)
        Me.palAutoButton.Location = New System.Drawing.Point(6, 5)
        Me.palAutoButton.Name = "palAutoButton"
        Me.palAutoButton.Size = New System.Drawing.Size(1252, 32)
        Me.palAutoButton.TabIndex = 1
        Me.Localizer1.SetWordID(Me.palAutoButton, "")
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.PanelControl1)
        Me.Panel1.Controls.Add(Me.WG1)
        Me.Panel1.Controls.Add(Me.WG2)
        Me.Panel1.Location = New System.Drawing.Point(1, 43)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1256, 601)
        Me.Panel1.TabIndex = 4
        Me.Localizer1.SetWordID(Me.Panel1, "")
        '
        'Localizer1
        '
        Me.Localizer1.ResourceManager = Nothing
        Me.Localizer1.SetWordID(Me.PanelControl1, "")
        Me.Localizer1.SetWordID(Me.SELL_BUY_TYPE, "SELL")
        Me.Localizer1.SetWordID(Me.SVC_TYPE, "--Select--")
        Me.Localizer1.SetWordID(Me.TRF_NO, "")
        Me.Localizer1.SetWordID(Me.LINER_NM, "")
        Me.Localizer1.SetWordID(Me.CUST_NM, "")
        Me.Localizer1.SetWordID(Me.DEST_NM, "")
        Me.Localizer1.SetWordID(Me.CUST_CD, "")
        Me.Localizer1.SetWordID(Me.DPT_AR_NM, "")
        Me.Localizer1.SetWordID(Me.LINER_CD, "")
        Me.Localizer1.SetWordID(Me.DEST_CD, "")
        Me.Localizer1.SetWordID(Me.DPT_AR_CD, "")
        Me.Localizer1.SetWordID(Me.Label4, "/")
        Me.Localizer1.SetWordID(Me.END_DT, "")
        Me.Localizer1.SetWordID(Me.FROM_DT, "")
        Me.Localizer1.SetWordID(Me.Label7, "Carrier")
        Me.Localizer1.SetWordID(Me.Label3, "Customer")
        Me.Localizer1.SetWordID(Me.Label9, "Tariff Type")
        Me.Localizer1.SetWordID(Me.Label6, "Destination")
        Me.Localizer1.SetWordID(Me.Label8, "Service Type")
        Me.Localizer1.SetWordID(Me.Label5, "Tariff No")
        Me.Localizer1.SetWordID(Me.Label2, "Loading")
        Me.Localizer1.SetWordID(Me.Label1, "Date")
        Me.Localizer1.SetWordID(Me.btnSearch, "Se&arch")
        Me.Localizer1.SetWordID(Me.btnExcel, "&Excel")
        Me.Localizer1.SetWordID(Me.WG1, "")
        Me.Localizer1.SetWordID(Me.GridColumn1, "Tariff No")
        Me.Localizer1.SetWordID(Me.GridColumn2, "Start Date")
        Me.Localizer1.SetWordID(Me.GridColumn3, "End Date")
        Me.Localizer1.SetWordID(Me.GridColumn4, "DEPT_CD")
        Me.Localizer1.SetWordID(Me.GridColumn5, "Service Type")
        Me.Localizer1.SetWordID(Me.GridColumn6, "Tariff Type")
        Me.Localizer1.SetWordID(Me.GridColumn7, "Customer")
        Me.Localizer1.SetWordID(Me.GridColumn25, "Customer Name")
        Me.Localizer1.SetWordID(Me.GridColumn8, "Liner")
        Me.Localizer1.SetWordID(Me.GridColumn26, "Liner Name")
        Me.Localizer1.SetWordID(Me.GridColumn9, "OWN_TYPE")
        Me.Localizer1.SetWordID(Me.WG2, "")
        Me.Localizer1.SetWordID(Me.gridBand1, "Loading")
        Me.Localizer1.SetWordID(Me.GridColumn10, "DPT_AR_CD")
        Me.Localizer1.SetWordID(Me.gridBand2, "Destination")
        Me.Localizer1.SetWordID(Me.GridColumn11, "DEST_CD")
        Me.Localizer1.SetWordID(Me.gridBand3, "Freight Type")
        Me.Localizer1.SetWordID(Me.GridColumn12, "FARE_TYPE")
        Me.Localizer1.SetWordID(Me.gridBand4, "Freight")
        Me.Localizer1.SetWordID(Me.GridColumn13, "FARE_CD")
        Me.Localizer1.SetWordID(Me.gridBand5, "Curr")
        Me.Localizer1.SetWordID(Me.GridColumn14, "CURR_CD")
        Me.Localizer1.SetWordID(Me.gridBand6, "Unit Amount")
        Me.Localizer1.SetWordID(Me.GridColumn15, "UNIT_AMT")
        Me.Localizer1.SetWordID(Me.gridBand7, "Amount")
        Me.Localizer1.SetWordID(Me.GridColumn16, "LCL_AMT")
        Me.Localizer1.SetWordID(Me.gridBand8, "20")
        Me.Localizer1.SetWordID(Me.GridColumn17, "CNTR_20_QTY")
        Me.Localizer1.SetWordID(Me.gridBand9, "20 Amount")
        Me.Localizer1.SetWordID(Me.GridColumn18, "CNTR_20_AMT")
        Me.Localizer1.SetWordID(Me.gridBand10, "40")
        Me.Localizer1.SetWordID(Me.GridColumn19, "CNTR_40_QTY")
        Me.Localizer1.SetWordID(Me.gridBand11, "40 Amount")
        Me.Localizer1.SetWordID(Me.GridColumn20, "CNTR_40_AMT")
        Me.Localizer1.SetWordID(Me.gridBand12, "HQ")
        Me.Localizer1.SetWordID(Me.GridColumn21, "CNTR_HQ_QTY")
        Me.Localizer1.SetWordID(Me.gridBand13, "HQ Amount")
        Me.Localizer1.SetWordID(Me.GridColumn22, "CNTR_HQ_AMT")
        Me.Localizer1.SetWordID(Me.gridBand14, "45")
        Me.Localizer1.SetWordID(Me.GridColumn23, "CNTR_45_QTY")
        Me.Localizer1.SetWordID(Me.GridBand15, "45 Amount")
        Me.Localizer1.SetWordID(Me.GridColumn24, "CNTR_45_AMT")
        Me.Localizer1.SetWordID(Me.palAutoButton, "")
        Me.Localizer1.SetWordID(Me.Panel1, "")
        '
        'SeaTrf01L
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1263, 656)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.palAutoButton)
        Me.KeyPreview = True
        Me.Name = "SeaTrf01L"
        Me.Text = "Tariff Search"
        Me.Localizer1.SetWordID(Me, "")
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.WG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bgv2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.palAutoButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.palAutoButton.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.Localizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dlgSaveExcel As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SELL_BUY_TYPE As CALRENOR.SC.UI.SCControls.ComboBox
    Friend WithEvents SVC_TYPE As CALRENOR.SC.UI.SCControls.ComboBox
    Friend WithEvents TRF_NO As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents LINER_NM As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents CUST_NM As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents DEST_NM As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents DPT_AR_NM As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents CUST_CD As CALRENOR.SC.UI.SCControls.CodeBox
    Friend WithEvents LINER_CD As CALRENOR.SC.UI.SCControls.CodeBox
    Friend WithEvents DEST_CD As CALRENOR.SC.UI.SCControls.CodeBox
    Friend WithEvents DPT_AR_CD As CALRENOR.SC.UI.SCControls.CodeBox
    Friend WithEvents Label4 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents END_DT As CALRENOR.SC.UI.SCControls.DateBox
    Friend WithEvents FROM_DT As CALRENOR.SC.UI.SCControls.DateBox
    Friend WithEvents Label7 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label3 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label9 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label6 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label8 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label5 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label2 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label1 As CALRENOR.SC.UI.SCControls.Label
    Private WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Private WithEvents btnSearch As CALRENOR.SC.UI.SCControls.Button
    Private WithEvents btnExcel As CALRENOR.SC.UI.SCControls.Button
    Private WithEvents WG1 As CALRENOR.SC.UI.SCControls.WebGrid
    Private WithEvents WG2 As CALRENOR.SC.UI.SCControls.WebGrid
    Private WithEvents bgv2 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Private WithEvents gridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Private WithEvents GridColumn10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Private WithEvents GridColumn11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Private WithEvents GridColumn12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Private WithEvents GridColumn13 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Private WithEvents GridColumn14 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents gridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Private WithEvents GridColumn15 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents gridBand7 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Private WithEvents GridColumn16 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents gridBand8 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Private WithEvents GridColumn17 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents gridBand9 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Private WithEvents GridColumn18 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents gridBand10 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Private WithEvents GridColumn19 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents gridBand11 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Private WithEvents GridColumn20 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents gridBand12 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Private WithEvents GridColumn21 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents gridBand13 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Private WithEvents GridColumn22 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents gridBand14 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Private WithEvents GridColumn23 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Private WithEvents GridBand15 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Private WithEvents GridColumn24 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents palAutoButton As DevExpress.XtraEditors.PanelControl
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents GV1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Localizer1 As CALRENOR.SC.UI.SCControls.Localizer
End Class
