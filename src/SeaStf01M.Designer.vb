<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SeaStf01M
    Inherits CALRENOR.SC.UI.SCView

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.Label1 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label2 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label3 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label4 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label5 = New CALRENOR.SC.UI.SCControls.Label
        Me.Label6 = New CALRENOR.SC.UI.SCControls.Label
        Me.TRF_NO = New CALRENOR.SC.UI.SCControls.TextBox
        Me.APLY_STRT_YMD = New CALRENOR.SC.UI.SCControls.DateBox
        Me.APLY_END_YMD = New CALRENOR.SC.UI.SCControls.DateBox
        Me.SVC_TYPE = New CALRENOR.SC.UI.SCControls.TextBox
        Me.SELL_BUY_TYPE = New CALRENOR.SC.UI.SCControls.TextBox
        Me.CUST_CD = New CALRENOR.SC.UI.SCControls.TextBox
        Me.CUST_NM = New CALRENOR.SC.UI.SCControls.TextBox
        Me.LINER_CD = New CALRENOR.SC.UI.SCControls.TextBox
        Me.LINE_NM = New CALRENOR.SC.UI.SCControls.TextBox
        Me.WG1 = New CALRENOR.SC.UI.SCControls.WebGrid
        Me.GV1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.WG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.Label1)
        Me.PanelControl1.Controls.Add(Me.Label2)
        Me.PanelControl1.Controls.Add(Me.Label3)
        Me.PanelControl1.Controls.Add(Me.Label4)
        Me.PanelControl1.Controls.Add(Me.Label5)
        Me.PanelControl1.Controls.Add(Me.Label6)
        Me.PanelControl1.Controls.Add(Me.TRF_NO)
        Me.PanelControl1.Controls.Add(Me.APLY_STRT_YMD)
        Me.PanelControl1.Controls.Add(Me.APLY_END_YMD)
        Me.PanelControl1.Controls.Add(Me.SVC_TYPE)
        Me.PanelControl1.Controls.Add(Me.SELL_BUY_TYPE)
        Me.PanelControl1.Controls.Add(Me.CUST_CD)
        Me.PanelControl1.Controls.Add(Me.CUST_NM)
        Me.PanelControl1.Controls.Add(Me.LINER_CD)
        Me.PanelControl1.Controls.Add(Me.LINE_NM)
        Me.PanelControl1.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(900, 81)
        Me.PanelControl1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Tariff No"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Period"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(340, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Service Type"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(340, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Tariff Type"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Customer"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(340, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Carrier"
        '
        'TRF_NO
        '
        Me.TRF_NO.Location = New System.Drawing.Point(90, 5)
        Me.TRF_NO.Name = "TRF_NO"
        Me.TRF_NO.Size = New System.Drawing.Size(120, 22)
        Me.TRF_NO.TabIndex = 0
        '
        'APLY_STRT_YMD
        '
        Me.APLY_STRT_YMD.Location = New System.Drawing.Point(90, 29)
        Me.APLY_STRT_YMD.Name = "APLY_STRT_YMD"
        Me.APLY_STRT_YMD.Enabled = False
        Me.APLY_STRT_YMD.Size = New System.Drawing.Size(98, 22)
        Me.APLY_STRT_YMD.TabIndex = 1
        '
        'APLY_END_YMD
        '
        Me.APLY_END_YMD.Location = New System.Drawing.Point(206, 29)
        Me.APLY_END_YMD.Name = "APLY_END_YMD"
        Me.APLY_END_YMD.Enabled = False
        Me.APLY_END_YMD.Size = New System.Drawing.Size(98, 22)
        Me.APLY_END_YMD.TabIndex = 2
        '
        'SVC_TYPE
        '
        Me.SVC_TYPE.Location = New System.Drawing.Point(420, 5)
        Me.SVC_TYPE.Name = "SVC_TYPE"
        Me.SVC_TYPE.ReadOnly = True
        Me.SVC_TYPE.Size = New System.Drawing.Size(80, 22)
        Me.SVC_TYPE.TabIndex = 3
        '
        'SELL_BUY_TYPE
        '
        Me.SELL_BUY_TYPE.Location = New System.Drawing.Point(420, 29)
        Me.SELL_BUY_TYPE.Name = "SELL_BUY_TYPE"
        Me.SELL_BUY_TYPE.ReadOnly = True
        Me.SELL_BUY_TYPE.Size = New System.Drawing.Size(80, 22)
        Me.SELL_BUY_TYPE.TabIndex = 4
        '
        'CUST_CD
        '
        Me.CUST_CD.Location = New System.Drawing.Point(90, 53)
        Me.CUST_CD.Name = "CUST_CD"
        Me.CUST_CD.ReadOnly = True
        Me.CUST_CD.Size = New System.Drawing.Size(74, 22)
        Me.CUST_CD.TabIndex = 5
        '
        'CUST_NM
        '
        Me.CUST_NM.Location = New System.Drawing.Point(170, 53)
        Me.CUST_NM.Name = "CUST_NM"
        Me.CUST_NM.ReadOnly = True
        Me.CUST_NM.Size = New System.Drawing.Size(171, 22)
        Me.CUST_NM.TabIndex = 6
        '
        'LINER_CD
        '
        Me.LINER_CD.Location = New System.Drawing.Point(420, 53)
        Me.LINER_CD.Name = "LINER_CD"
        Me.LINER_CD.ReadOnly = True
        Me.LINER_CD.Size = New System.Drawing.Size(74, 22)
        Me.LINER_CD.TabIndex = 7
        '
        'LINE_NM
        '
        Me.LINE_NM.Location = New System.Drawing.Point(500, 53)
        Me.LINE_NM.Name = "LINE_NM"
        Me.LINE_NM.ReadOnly = True
        Me.LINE_NM.Size = New System.Drawing.Size(172, 22)
        Me.LINE_NM.TabIndex = 8
        '
        'WG1
        '
        Me.WG1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WG1.Location = New System.Drawing.Point(3, 90)
        Me.WG1.MainView = Me.GV1
        Me.WG1.Name = "WG1"
        Me.WG1.Size = New System.Drawing.Size(900, 250)
        Me.WG1.TabIndex = 1
        Me.WG1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV1})
        '
        'GV1
        '
        Me.GV1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11})
        Me.GV1.GridControl = Me.WG1
        Me.GV1.Name = "GV1"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Loading"
        Me.GridColumn1.FieldName = "DPT_AR_CD"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 85
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Destination"
        Me.GridColumn2.FieldName = "DEST_CD"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 83
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Freight Type"
        Me.GridColumn3.FieldName = "FARE_TYPE"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 89
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Freight"
        Me.GridColumn4.FieldName = "FARE_CD"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 50
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Curr"
        Me.GridColumn5.FieldName = "CURR_CD"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 51
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Unit Amount"
        Me.GridColumn6.FieldName = "UNIT_AMT"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        Me.GridColumn6.Width = 77
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Amount"
        Me.GridColumn7.FieldName = "LCL_AMT"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 6
        Me.GridColumn7.Width = 58
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "20 Amount"
        Me.GridColumn8.FieldName = "CNTR_20_AMT"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 7
        Me.GridColumn8.Width = 80
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "40 Amount"
        Me.GridColumn9.FieldName = "CNTR_40_AMT"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 8
        Me.GridColumn9.Width = 80
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "HQ Amount"
        Me.GridColumn10.FieldName = "CNTR_HQ_AMT"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 9
        Me.GridColumn10.Width = 80
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "45 Amount"
        Me.GridColumn11.FieldName = "CNTR_45_AMT"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 10
        Me.GridColumn11.Width = 80
        '
        'SeaStf01M
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(906, 343)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.WG1)
        Me.Name = "SeaStf01M"
        Me.Text = "Tariff"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.WG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label1 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label2 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label3 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label4 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label5 As CALRENOR.SC.UI.SCControls.Label
    Friend WithEvents Label6 As CALRENOR.SC.UI.SCControls.Label
    Public WithEvents TRF_NO As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents APLY_STRT_YMD As CALRENOR.SC.UI.SCControls.DateBox
    Friend WithEvents APLY_END_YMD As CALRENOR.SC.UI.SCControls.DateBox
    Friend WithEvents SVC_TYPE As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents SELL_BUY_TYPE As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents CUST_CD As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents CUST_NM As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents LINER_CD As CALRENOR.SC.UI.SCControls.TextBox
    Friend WithEvents LINE_NM As CALRENOR.SC.UI.SCControls.TextBox
    Private WithEvents WG1 As CALRENOR.SC.UI.SCControls.WebGrid
    Friend WithEvents GV1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
End Class
