<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportView
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReportView))
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelTop = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.PanelBottom = New System.Windows.Forms.Panel
        Me.CrystalReportViewer = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.OPDDataSet = New AdminPassControle.OPDDataSet
        Me.PdetailsreportviewTableAdapter = New VeldaBex.OPDDataSetTableAdapters.PdetailsreportviewTableAdapter
        Me.PHistoryDBTableAdapter = New VeldaBex.OPDDataSetTableAdapters.PHistoryDBTableAdapter
        Me.ParticularTableAdapter = New VeldaBex.OPDDataSetTableAdapters.ParticularTableAdapter
        Me.SEHistoryDBTableAdapter = New VeldaBex.OPDDataSetTableAdapters.SEHistoryDBTableAdapter
        Me.BindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SEreportTableAdapter = New VeldaBex.OPDDataSetTableAdapters.SEreportTableAdapter
        Me.BindingSource5 = New System.Windows.Forms.BindingSource(Me.components)
        Me.GExamDBTableAdapter = New VeldaBex.OPDDataSetTableAdapters.GExamDBTableAdapter
        Me.BindingSource6 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabtestreportTableAdapter = New VeldaBex.OPDDataSetTableAdapters.LabtestreportTableAdapter
        Me.BindingSource7 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TretviewreportTableAdapter = New VeldaBex.OPDDataSetTableAdapters.TretviewreportTableAdapter
        Me.BindingSource8 = New System.Windows.Forms.BindingSource(Me.components)
        Me.AllTretviewrptTableAdapter = New VeldaBex.OPDDataSetTableAdapters.AllTretviewrptTableAdapter
        Me.BindingSource9 = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdviewreportTableAdapter = New VeldaBex.OPDDataSetTableAdapters.adviewreportTableAdapter
        Me.BindingSource10 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CRRoundnoteTableAdapter = New VeldaBex.OPDDataSetTableAdapters.CRRoundnoteTableAdapter
        Me.BindingSource11 = New System.Windows.Forms.BindingSource(Me.components)
        Me.AllRoundnoteTableAdapter = New VeldaBex.OPDDataSetTableAdapters.AllRoundnoteTableAdapter
        Me.BindingSource12 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DischargereportTableAdapter = New VeldaBex.OPDDataSetTableAdapters.DischargereportTableAdapter
        Me.BindingSource13 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClinicInformtionTableAdapter = New VeldaBex.OPDDataSetTableAdapters.ClinicInformtionTableAdapter
        Me.Opdbillreport = New System.Windows.Forms.BindingSource(Me.components)
        Me.OPDBillReportTableAdapter = New VeldaBex.OPDDataSetTableAdapters.OPDBillReportTableAdapter
        Me.AdmitBillReport = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdmitReportviewforprintTableAdapter = New VeldaBex.OPDDataSetTableAdapters.AdmitReportviewforprintTableAdapter
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTop.SuspendLayout()
        Me.PanelBottom.SuspendLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OPDDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Opdbillreport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdmitBillReport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(7, 8)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(82, 23)
        Me.btnPrint.TabIndex = 935
        Me.btnPrint.Text = "&Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(743, 8)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(84, 23)
        Me.btnClose.TabIndex = 937
        Me.btnClose.Text = "&Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "PHistoryDB"
        '
        'BindingSource3
        '
        Me.BindingSource3.DataMember = "SEHistoryDB"
        '
        'PanelTop
        '
        Me.PanelTop.BackColor = System.Drawing.Color.Transparent
        Me.PanelTop.Controls.Add(Me.Label8)
        Me.PanelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTop.Location = New System.Drawing.Point(0, 0)
        Me.PanelTop.Name = "PanelTop"
        Me.PanelTop.Size = New System.Drawing.Size(830, 97)
        Me.PanelTop.TabIndex = 1245
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label8.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(3, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(113, 22)
        Me.Label8.TabIndex = 1234
        Me.Label8.Text = "Admit Card"
        '
        'PanelBottom
        '
        Me.PanelBottom.Controls.Add(Me.btnPrint)
        Me.PanelBottom.Controls.Add(Me.btnClose)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Location = New System.Drawing.Point(0, 510)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(830, 40)
        Me.PanelBottom.TabIndex = 1246
        '
        'CrystalReportViewer
        '
        Me.CrystalReportViewer.ActiveViewIndex = -1
        Me.CrystalReportViewer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CrystalReportViewer.DisplayGroupTree = False
        Me.CrystalReportViewer.DisplayStatusBar = False
        Me.CrystalReportViewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CrystalReportViewer.Location = New System.Drawing.Point(0, 97)
        Me.CrystalReportViewer.Name = "CrystalReportViewer"
        Me.CrystalReportViewer.SelectionFormula = ""
        Me.CrystalReportViewer.ShowGroupTreeButton = False
        Me.CrystalReportViewer.ShowRefreshButton = False
        Me.CrystalReportViewer.Size = New System.Drawing.Size(830, 413)
        Me.CrystalReportViewer.TabIndex = 1247
        Me.CrystalReportViewer.ViewTimeSelectionFormula = ""
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "Pdetailsreportview"
        Me.BindingSource1.DataSource = Me.OPDDataSet
        '
        'OPDDataSet
        '
        Me.OPDDataSet.DataSetName = "OPDDataSet"
        Me.OPDDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PdetailsreportviewTableAdapter
        '
        Me.PdetailsreportviewTableAdapter.ClearBeforeFill = True
        '
        'PHistoryDBTableAdapter
        '
        Me.PHistoryDBTableAdapter.ClearBeforeFill = True
        '
        'ParticularTableAdapter
        '
        Me.ParticularTableAdapter.ClearBeforeFill = True
        '
        'SEHistoryDBTableAdapter
        '
        Me.SEHistoryDBTableAdapter.ClearBeforeFill = True
        '
        'BindingSource4
        '
        Me.BindingSource4.DataMember = "SEreport"
        Me.BindingSource4.DataSource = Me.OPDDataSet
        '
        'SEreportTableAdapter
        '
        Me.SEreportTableAdapter.ClearBeforeFill = True
        '
        'BindingSource5
        '
        Me.BindingSource5.DataMember = "GExamDB"
        Me.BindingSource5.DataSource = Me.OPDDataSet
        '
        'GExamDBTableAdapter
        '
        Me.GExamDBTableAdapter.ClearBeforeFill = True
        '
        'BindingSource6
        '
        Me.BindingSource6.DataMember = "Labtestreport"
        Me.BindingSource6.DataSource = Me.OPDDataSet
        '
        'LabtestreportTableAdapter
        '
        Me.LabtestreportTableAdapter.ClearBeforeFill = True
        '
        'BindingSource7
        '
        Me.BindingSource7.DataMember = "Tretviewreport"
        Me.BindingSource7.DataSource = Me.OPDDataSet
        '
        'TretviewreportTableAdapter
        '
        Me.TretviewreportTableAdapter.ClearBeforeFill = True
        '
        'BindingSource8
        '
        Me.BindingSource8.DataMember = "AllTretviewrpt"
        Me.BindingSource8.DataSource = Me.OPDDataSet
        '
        'AllTretviewrptTableAdapter
        '
        Me.AllTretviewrptTableAdapter.ClearBeforeFill = True
        '
        'BindingSource9
        '
        Me.BindingSource9.DataMember = "adviewreport"
        Me.BindingSource9.DataSource = Me.OPDDataSet
        '
        'AdviewreportTableAdapter
        '
        Me.AdviewreportTableAdapter.ClearBeforeFill = True
        '
        'BindingSource10
        '
        Me.BindingSource10.DataMember = "CRRoundnote"
        Me.BindingSource10.DataSource = Me.OPDDataSet
        '
        'CRRoundnoteTableAdapter
        '
        Me.CRRoundnoteTableAdapter.ClearBeforeFill = True
        '
        'BindingSource11
        '
        Me.BindingSource11.DataMember = "AllRoundnote"
        Me.BindingSource11.DataSource = Me.OPDDataSet
        '
        'AllRoundnoteTableAdapter
        '
        Me.AllRoundnoteTableAdapter.ClearBeforeFill = True
        '
        'BindingSource12
        '
        Me.BindingSource12.DataMember = "Dischargereport"
        Me.BindingSource12.DataSource = Me.OPDDataSet
        '
        'DischargereportTableAdapter
        '
        Me.DischargereportTableAdapter.ClearBeforeFill = True
        '
        'BindingSource13
        '
        Me.BindingSource13.DataMember = "ClinicInformtion"
        Me.BindingSource13.DataSource = Me.OPDDataSet
        '
        'ClinicInformtionTableAdapter
        '
        Me.ClinicInformtionTableAdapter.ClearBeforeFill = True
        '
        'Opdbillreport
        '
        Me.Opdbillreport.DataMember = "OPDBillReport"
        Me.Opdbillreport.DataSource = Me.OPDDataSet
        '
        'OPDBillReportTableAdapter
        '
        Me.OPDBillReportTableAdapter.ClearBeforeFill = True
        '
        'AdmitBillReport
        '
        Me.AdmitBillReport.DataMember = "AdmitReportviewforprint"
        Me.AdmitBillReport.DataSource = Me.OPDDataSet
        '
        'AdmitReportviewforprintTableAdapter
        '
        Me.AdmitReportviewforprintTableAdapter.ClearBeforeFill = True
        '
        'ReportView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.BG03
        Me.ClientSize = New System.Drawing.Size(830, 550)
        Me.Controls.Add(Me.CrystalReportViewer)
        Me.Controls.Add(Me.PanelBottom)
        Me.Controls.Add(Me.PanelTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ReportView"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "  Job Categories"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTop.ResumeLayout(False)
        Me.PanelTop.PerformLayout()
        Me.PanelBottom.ResumeLayout(False)
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OPDDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Opdbillreport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdmitBillReport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents ItemNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantiryDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents OPDDataSet As AdminPassControle.OPDDataSet
    Friend WithEvents PdetailsreportviewTableAdapter As VeldaBex.OPDDataSetTableAdapters.PdetailsreportviewTableAdapter
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents PHistoryDBTableAdapter As VeldaBex.OPDDataSetTableAdapters.PHistoryDBTableAdapter
    Friend WithEvents ParticularTableAdapter As VeldaBex.OPDDataSetTableAdapters.ParticularTableAdapter
    Friend WithEvents BindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents SEHistoryDBTableAdapter As VeldaBex.OPDDataSetTableAdapters.SEHistoryDBTableAdapter
    Friend WithEvents BindingSource4 As System.Windows.Forms.BindingSource
    Friend WithEvents SEreportTableAdapter As VeldaBex.OPDDataSetTableAdapters.SEreportTableAdapter
    Friend WithEvents BindingSource5 As System.Windows.Forms.BindingSource
    Friend WithEvents GExamDBTableAdapter As VeldaBex.OPDDataSetTableAdapters.GExamDBTableAdapter
    Friend WithEvents BindingSource6 As System.Windows.Forms.BindingSource
    Friend WithEvents LabtestreportTableAdapter As VeldaBex.OPDDataSetTableAdapters.LabtestreportTableAdapter
    Friend WithEvents BindingSource7 As System.Windows.Forms.BindingSource
    Friend WithEvents TretviewreportTableAdapter As VeldaBex.OPDDataSetTableAdapters.TretviewreportTableAdapter
    Friend WithEvents BindingSource8 As System.Windows.Forms.BindingSource
    Friend WithEvents AllTretviewrptTableAdapter As VeldaBex.OPDDataSetTableAdapters.AllTretviewrptTableAdapter
    Friend WithEvents BindingSource9 As System.Windows.Forms.BindingSource
    Friend WithEvents AdviewreportTableAdapter As VeldaBex.OPDDataSetTableAdapters.adviewreportTableAdapter
    Friend WithEvents BindingSource10 As System.Windows.Forms.BindingSource
    Friend WithEvents CRRoundnoteTableAdapter As VeldaBex.OPDDataSetTableAdapters.CRRoundnoteTableAdapter
    Friend WithEvents BindingSource11 As System.Windows.Forms.BindingSource
    Friend WithEvents AllRoundnoteTableAdapter As VeldaBex.OPDDataSetTableAdapters.AllRoundnoteTableAdapter
    Friend WithEvents BindingSource12 As System.Windows.Forms.BindingSource
    Friend WithEvents DischargereportTableAdapter As VeldaBex.OPDDataSetTableAdapters.DischargereportTableAdapter
    Friend WithEvents BindingSource13 As System.Windows.Forms.BindingSource
    Friend WithEvents ClinicInformtionTableAdapter As VeldaBex.OPDDataSetTableAdapters.ClinicInformtionTableAdapter
    Friend WithEvents PanelTop As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Private WithEvents CrystalReportViewer As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents Opdbillreport As System.Windows.Forms.BindingSource
    Friend WithEvents OPDBillReportTableAdapter As VeldaBex.OPDDataSetTableAdapters.OPDBillReportTableAdapter
    Friend WithEvents AdmitBillReport As System.Windows.Forms.BindingSource
    Friend WithEvents AdmitReportviewforprintTableAdapter As VeldaBex.OPDDataSetTableAdapters.AdmitReportviewforprintTableAdapter
End Class
