Partial Class MDIParent1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the MDI Form Designer
    'It can be modified using the MDI Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIParent1))
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Lat = New System.Windows.Forms.Label
        Me.UNL = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.L2 = New System.Windows.Forms.Label
        Me.L1 = New System.Windows.Forms.Label
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.Mpic1 = New System.Windows.Forms.PictureBox
        Me.Ldate = New System.Windows.Forms.Label
        Me.PanelBottom = New System.Windows.Forms.Panel
        Me.Label40 = New System.Windows.Forms.Label
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.lblCalculator = New System.Windows.Forms.LinkLabel
        Me.lblDischargeReport = New System.Windows.Forms.LinkLabel
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.lblDischargeCert = New System.Windows.Forms.LinkLabel
        Me.lblDeathCert = New System.Windows.Forms.LinkLabel
        Me.lblReferenceCert = New System.Windows.Forms.LinkLabel
        Me.lblLeaveLetter = New System.Windows.Forms.LinkLabel
        Me.lblMedicalCert = New System.Windows.Forms.LinkLabel
        Me.lblDischarge = New System.Windows.Forms.LinkLabel
        Me.lblNewIPD = New System.Windows.Forms.LinkLabel
        Me.lblPrescription = New System.Windows.Forms.LinkLabel
        Me.lblLabTest = New System.Windows.Forms.LinkLabel
        Me.lblSysExamination = New System.Windows.Forms.LinkLabel
        Me.lblGenExamination = New System.Windows.Forms.LinkLabel
        Me.lblPatHistory = New System.Windows.Forms.LinkLabel
        Me.lblConfiguration = New System.Windows.Forms.LinkLabel
        Me.lblOPDPaper = New System.Windows.Forms.LinkLabel
        Me.lblIPDPaper = New System.Windows.Forms.LinkLabel
        Me.lblNewOPD = New System.Windows.Forms.LinkLabel
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.UserPermissionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New VeldaBex.DataSet1
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddNewSalesPersonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.ExaminationHeadingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExaminationTitleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripSeparator
        Me.LABTestsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LabTestsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripSeparator
        Me.DrugTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripSeparator
        Me.WardManagmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BedSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripSeparator
        Me.MultipleBusinessesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
        Me.LoggOffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitTurnOffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReceptionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MedicalRecordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SalespersonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripSeparator
        Me.InventoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripSeparator
        Me.DischargeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.MedicalCertificateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LeaveLetterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ThankyouLetterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeathLetterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripSeparator
        Me.DispatchedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.AppointmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EnquiryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TransactionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AccountMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CreateLedgerGroupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DisplayLedgerGroupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LedgerToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.CreateLedgerToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DisplayLedgerToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripSeparator
        Me.AdmitInvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PurToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.AccountingVouchersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PaymentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReceiptToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.JournalToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CreditNoteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DebitNoteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.DisplayTransactionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AccountsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TrialBalanceToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DayBookToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.BalanceSheetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProfitLossAcToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.AccontBookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CashBankBookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripSeparator
        Me.LedgerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupSummaryToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AdminToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CreateUserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SetPermissionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LoginHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RunAutomaticStatementsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator
        Me.BackupDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RestoreDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator
        Me.RegisterSoftwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator
        Me.CalciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NotepadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UserPermissionsTableAdapter = New VeldaBex.DataSet1TableAdapters.UserPermissionsTableAdapter
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LoginHistoryTableAdapter = New VeldaBex.DataSet1TableAdapters.LoginHistoryTableAdapter
        Me.SettingATableAdapter = New VeldaBex.OPDDataSetTableAdapters.SettingATableAdapter
        Me.OPDDataSet = New AdminPassControle.OPDDataSet
        Me.ClinicInformtionTableAdapter1 = New VeldaBex.VeldaBexDataSetTableAdapters.ClinicInformtionTableAdapter
        Me.VeldaBexDataSet = New VeldaBex.VeldaBexDataSet
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mpic1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelBottom.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserPermissionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip.SuspendLayout()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OPDDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VeldaBexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackgroundImage = My.Resources.Resources.BG02
        Me.SplitContainer1.Panel1.Controls.Add(Me.Lat)
        Me.SplitContainer1.Panel1.Controls.Add(Me.UNL)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label22)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label21)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label19)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBox8)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label17)
        Me.SplitContainer1.Panel1.Controls.Add(Me.L2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.L1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TreeView1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Mpic1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Ldate)
        Me.SplitContainer1.Panel1MinSize = 205
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackgroundImage = My.Resources.Resources.BG02
        Me.SplitContainer1.Panel2.Controls.Add(Me.PanelBottom)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblCalculator)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblDischargeReport)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PictureBox9)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblDischargeCert)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblDeathCert)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblReferenceCert)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblLeaveLetter)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblMedicalCert)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblDischarge)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblNewIPD)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblPrescription)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblLabTest)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblSysExamination)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblGenExamination)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblPatHistory)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblConfiguration)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblOPDPaper)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblIPDPaper)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lblNewOPD)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label39)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PictureBox4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PictureBox3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label15)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PictureBox1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1028, 734)
        Me.SplitContainer1.SplitterDistance = 205
        Me.SplitContainer1.TabIndex = 52
        '
        'Lat
        '
        Me.Lat.AutoSize = True
        Me.Lat.BackColor = System.Drawing.Color.Transparent
        Me.Lat.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lat.ForeColor = System.Drawing.Color.DimGray
        Me.Lat.Location = New System.Drawing.Point(48, 654)
        Me.Lat.Name = "Lat"
        Me.Lat.Size = New System.Drawing.Size(0, 15)
        Me.Lat.TabIndex = 1284
        '
        'UNL
        '
        Me.UNL.AutoSize = True
        Me.UNL.BackColor = System.Drawing.Color.Transparent
        Me.UNL.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UNL.ForeColor = System.Drawing.Color.DimGray
        Me.UNL.Location = New System.Drawing.Point(48, 634)
        Me.UNL.Name = "UNL"
        Me.UNL.Size = New System.Drawing.Size(0, 15)
        Me.UNL.TabIndex = 1283
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DimGray
        Me.Label22.Location = New System.Drawing.Point(4, 654)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(36, 15)
        Me.Label22.TabIndex = 1282
        Me.Label22.Text = "Date:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DimGray
        Me.Label21.Location = New System.Drawing.Point(4, 634)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(37, 15)
        Me.Label21.TabIndex = 1281
        Me.Label21.Text = "User:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.Location = New System.Drawing.Point(4, 610)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(109, 15)
        Me.Label19.TabIndex = 1280
        Me.Label19.Text = "Login Information:"
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.Image = My.Resources.Resources.line
        Me.PictureBox8.Location = New System.Drawing.Point(3, 580)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(197, 27)
        Me.PictureBox8.TabIndex = 1273
        Me.PictureBox8.TabStop = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.DimGray
        Me.Label17.Location = New System.Drawing.Point(3, 285)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(79, 19)
        Me.Label17.TabIndex = 1272
        Me.Label17.Text = "Progress"
        '
        'L2
        '
        Me.L2.AutoSize = True
        Me.L2.BackColor = System.Drawing.Color.Transparent
        Me.L2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2.ForeColor = System.Drawing.Color.DimGray
        Me.L2.Location = New System.Drawing.Point(19, 263)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(162, 15)
        Me.L2.TabIndex = 1269
        Me.L2.Text = "www.cmistechnologies.example"
        '
        'L1
        '
        Me.L1.AutoSize = True
        Me.L1.BackColor = System.Drawing.Color.Transparent
        Me.L1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1.ForeColor = System.Drawing.Color.Gray
        Me.L1.Location = New System.Drawing.Point(16, 244)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(179, 19)
        Me.L1.TabIndex = 1223
        Me.L1.Text = "Health Express V 1.2.5"
        '
        'TreeView1
        '
        Me.TreeView1.Location = New System.Drawing.Point(3, 309)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(197, 262)
        Me.TreeView1.TabIndex = 341
        '
        'Mpic1
        '
        Me.Mpic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Mpic1.Image = My.Resources.Resources.Hospital_icon
        Me.Mpic1.Location = New System.Drawing.Point(13, 102)
        Me.Mpic1.Name = "Mpic1"
        Me.Mpic1.Size = New System.Drawing.Size(179, 132)
        Me.Mpic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Mpic1.TabIndex = 339
        Me.Mpic1.TabStop = False
        '
        'Ldate
        '
        Me.Ldate.AutoSize = True
        Me.Ldate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ldate.ForeColor = System.Drawing.Color.DarkGreen
        Me.Ldate.Location = New System.Drawing.Point(12, 574)
        Me.Ldate.Name = "Ldate"
        Me.Ldate.Size = New System.Drawing.Size(0, 15)
        Me.Ldate.TabIndex = 284
        '
        'PanelBottom
        '
        Me.PanelBottom.Controls.Add(Me.Label40)
        Me.PanelBottom.Controls.Add(Me.PictureBox7)
        Me.PanelBottom.Controls.Add(Me.Label16)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Location = New System.Drawing.Point(0, 658)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(817, 74)
        Me.PanelBottom.TabIndex = 1305
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(10, 42)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(367, 13)
        Me.Label40.TabIndex = 52
        Me.Label40.Text = "All Content Copyright © 2011 GARLELIA Technologies Pvt. Ltd. All rights reserved."
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(0, 3)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(372, 43)
        Me.PictureBox7.TabIndex = 53
        Me.PictureBox7.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(10, 56)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(244, 13)
        Me.Label16.TabIndex = 54
        Me.Label16.Text = "Designed by GARLELIA Technologies Pvt. Ltd."
        '
        'lblCalculator
        '
        Me.lblCalculator.AutoSize = True
        Me.lblCalculator.BackColor = System.Drawing.Color.Transparent
        Me.lblCalculator.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalculator.LinkColor = System.Drawing.Color.DodgerBlue
        Me.lblCalculator.Location = New System.Drawing.Point(678, 140)
        Me.lblCalculator.Name = "lblCalculator"
        Me.lblCalculator.Size = New System.Drawing.Size(63, 15)
        Me.lblCalculator.TabIndex = 1304
        Me.lblCalculator.TabStop = True
        Me.lblCalculator.Text = "Calculator"
        '
        'lblDischargeReport
        '
        Me.lblDischargeReport.AutoSize = True
        Me.lblDischargeReport.BackColor = System.Drawing.Color.Transparent
        Me.lblDischargeReport.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDischargeReport.LinkColor = System.Drawing.Color.DodgerBlue
        Me.lblDischargeReport.Location = New System.Drawing.Point(492, 159)
        Me.lblDischargeReport.Name = "lblDischargeReport"
        Me.lblDischargeReport.Size = New System.Drawing.Size(104, 15)
        Me.lblDischargeReport.TabIndex = 1302
        Me.lblDischargeReport.TabStop = True
        Me.lblDischargeReport.Text = "Discharge Report"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label2.Location = New System.Drawing.Point(492, 102)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 17)
        Me.Label2.TabIndex = 1301
        Me.Label2.Text = "Case Paper"
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox9.Image = My.Resources.Resources.script_add
        Me.PictureBox9.Location = New System.Drawing.Point(429, 102)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(57, 56)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 1300
        Me.PictureBox9.TabStop = False
        '
        'lblDischargeCert
        '
        Me.lblDischargeCert.AutoSize = True
        Me.lblDischargeCert.BackColor = System.Drawing.Color.Transparent
        Me.lblDischargeCert.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDischargeCert.LinkColor = System.Drawing.Color.DodgerBlue
        Me.lblDischargeCert.Location = New System.Drawing.Point(286, 197)
        Me.lblDischargeCert.Name = "lblDischargeCert"
        Me.lblDischargeCert.Size = New System.Drawing.Size(122, 15)
        Me.lblDischargeCert.TabIndex = 1299
        Me.lblDischargeCert.TabStop = True
        Me.lblDischargeCert.Text = "Discharge Certificate"
        '
        'lblDeathCert
        '
        Me.lblDeathCert.AutoSize = True
        Me.lblDeathCert.BackColor = System.Drawing.Color.Transparent
        Me.lblDeathCert.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeathCert.LinkColor = System.Drawing.Color.DodgerBlue
        Me.lblDeathCert.Location = New System.Drawing.Point(286, 178)
        Me.lblDeathCert.Name = "lblDeathCert"
        Me.lblDeathCert.Size = New System.Drawing.Size(98, 15)
        Me.lblDeathCert.TabIndex = 1298
        Me.lblDeathCert.TabStop = True
        Me.lblDeathCert.Text = "Death Certificate"
        '
        'lblReferenceCert
        '
        Me.lblReferenceCert.AutoSize = True
        Me.lblReferenceCert.BackColor = System.Drawing.Color.Transparent
        Me.lblReferenceCert.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReferenceCert.LinkColor = System.Drawing.Color.DodgerBlue
        Me.lblReferenceCert.Location = New System.Drawing.Point(286, 159)
        Me.lblReferenceCert.Name = "lblReferenceCert"
        Me.lblReferenceCert.Size = New System.Drawing.Size(122, 15)
        Me.lblReferenceCert.TabIndex = 1297
        Me.lblReferenceCert.TabStop = True
        Me.lblReferenceCert.Text = "Reference Certificate"
        '
        'lblLeaveLetter
        '
        Me.lblLeaveLetter.AutoSize = True
        Me.lblLeaveLetter.BackColor = System.Drawing.Color.Transparent
        Me.lblLeaveLetter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLeaveLetter.LinkColor = System.Drawing.Color.DodgerBlue
        Me.lblLeaveLetter.Location = New System.Drawing.Point(286, 140)
        Me.lblLeaveLetter.Name = "lblLeaveLetter"
        Me.lblLeaveLetter.Size = New System.Drawing.Size(74, 15)
        Me.lblLeaveLetter.TabIndex = 1296
        Me.lblLeaveLetter.TabStop = True
        Me.lblLeaveLetter.Text = "Leave Letter"
        '
        'lblMedicalCert
        '
        Me.lblMedicalCert.AutoSize = True
        Me.lblMedicalCert.BackColor = System.Drawing.Color.Transparent
        Me.lblMedicalCert.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMedicalCert.LinkColor = System.Drawing.Color.DodgerBlue
        Me.lblMedicalCert.Location = New System.Drawing.Point(286, 121)
        Me.lblMedicalCert.Name = "lblMedicalCert"
        Me.lblMedicalCert.Size = New System.Drawing.Size(107, 15)
        Me.lblMedicalCert.TabIndex = 1295
        Me.lblMedicalCert.TabStop = True
        Me.lblMedicalCert.Text = "Medical Certificate"
        '
        'lblDischarge
        '
        Me.lblDischarge.AutoSize = True
        Me.lblDischarge.BackColor = System.Drawing.Color.Transparent
        Me.lblDischarge.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDischarge.LinkColor = System.Drawing.Color.DodgerBlue
        Me.lblDischarge.Location = New System.Drawing.Point(74, 254)
        Me.lblDischarge.Name = "lblDischarge"
        Me.lblDischarge.Size = New System.Drawing.Size(64, 15)
        Me.lblDischarge.TabIndex = 1294
        Me.lblDischarge.TabStop = True
        Me.lblDischarge.Text = "Discharge"
        '
        'lblNewIPD
        '
        Me.lblNewIPD.AutoSize = True
        Me.lblNewIPD.BackColor = System.Drawing.Color.Transparent
        Me.lblNewIPD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewIPD.LinkColor = System.Drawing.Color.DodgerBlue
        Me.lblNewIPD.Location = New System.Drawing.Point(74, 235)
        Me.lblNewIPD.Name = "lblNewIPD"
        Me.lblNewIPD.Size = New System.Drawing.Size(57, 15)
        Me.lblNewIPD.TabIndex = 1293
        Me.lblNewIPD.TabStop = True
        Me.lblNewIPD.Text = "IPD Entry"
        '
        'lblPrescription
        '
        Me.lblPrescription.AutoSize = True
        Me.lblPrescription.BackColor = System.Drawing.Color.Transparent
        Me.lblPrescription.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrescription.LinkColor = System.Drawing.Color.DodgerBlue
        Me.lblPrescription.Location = New System.Drawing.Point(74, 216)
        Me.lblPrescription.Name = "lblPrescription"
        Me.lblPrescription.Size = New System.Drawing.Size(73, 15)
        Me.lblPrescription.TabIndex = 1292
        Me.lblPrescription.TabStop = True
        Me.lblPrescription.Text = "Prescription"
        '
        'lblLabTest
        '
        Me.lblLabTest.AutoSize = True
        Me.lblLabTest.BackColor = System.Drawing.Color.Transparent
        Me.lblLabTest.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLabTest.LinkColor = System.Drawing.Color.DodgerBlue
        Me.lblLabTest.Location = New System.Drawing.Point(74, 197)
        Me.lblLabTest.Name = "lblLabTest"
        Me.lblLabTest.Size = New System.Drawing.Size(55, 15)
        Me.lblLabTest.TabIndex = 1291
        Me.lblLabTest.TabStop = True
        Me.lblLabTest.Text = "Lab Test"
        '
        'lblSysExamination
        '
        Me.lblSysExamination.AutoSize = True
        Me.lblSysExamination.BackColor = System.Drawing.Color.Transparent
        Me.lblSysExamination.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSysExamination.LinkColor = System.Drawing.Color.DodgerBlue
        Me.lblSysExamination.Location = New System.Drawing.Point(74, 178)
        Me.lblSysExamination.Name = "lblSysExamination"
        Me.lblSysExamination.Size = New System.Drawing.Size(119, 15)
        Me.lblSysExamination.TabIndex = 1290
        Me.lblSysExamination.TabStop = True
        Me.lblSysExamination.Text = "System Examination"
        '
        'lblGenExamination
        '
        Me.lblGenExamination.AutoSize = True
        Me.lblGenExamination.BackColor = System.Drawing.Color.Transparent
        Me.lblGenExamination.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGenExamination.LinkColor = System.Drawing.Color.DodgerBlue
        Me.lblGenExamination.Location = New System.Drawing.Point(74, 159)
        Me.lblGenExamination.Name = "lblGenExamination"
        Me.lblGenExamination.Size = New System.Drawing.Size(122, 15)
        Me.lblGenExamination.TabIndex = 1289
        Me.lblGenExamination.TabStop = True
        Me.lblGenExamination.Text = "General Examination"
        '
        'lblPatHistory
        '
        Me.lblPatHistory.AutoSize = True
        Me.lblPatHistory.BackColor = System.Drawing.Color.Transparent
        Me.lblPatHistory.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPatHistory.LinkColor = System.Drawing.Color.DodgerBlue
        Me.lblPatHistory.Location = New System.Drawing.Point(74, 140)
        Me.lblPatHistory.Name = "lblPatHistory"
        Me.lblPatHistory.Size = New System.Drawing.Size(86, 15)
        Me.lblPatHistory.TabIndex = 1288
        Me.lblPatHistory.TabStop = True
        Me.lblPatHistory.Text = "Patient History"
        '
        'lblConfiguration
        '
        Me.lblConfiguration.AutoSize = True
        Me.lblConfiguration.BackColor = System.Drawing.Color.Transparent
        Me.lblConfiguration.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConfiguration.LinkColor = System.Drawing.Color.DodgerBlue
        Me.lblConfiguration.Location = New System.Drawing.Point(678, 119)
        Me.lblConfiguration.Name = "lblConfiguration"
        Me.lblConfiguration.Size = New System.Drawing.Size(128, 15)
        Me.lblConfiguration.TabIndex = 1287
        Me.lblConfiguration.TabStop = True
        Me.lblConfiguration.Text = "Change Configuration"
        '
        'lblOPDPaper
        '
        Me.lblOPDPaper.AutoSize = True
        Me.lblOPDPaper.BackColor = System.Drawing.Color.Transparent
        Me.lblOPDPaper.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOPDPaper.LinkColor = System.Drawing.Color.DodgerBlue
        Me.lblOPDPaper.Location = New System.Drawing.Point(492, 121)
        Me.lblOPDPaper.Name = "lblOPDPaper"
        Me.lblOPDPaper.Size = New System.Drawing.Size(69, 15)
        Me.lblOPDPaper.TabIndex = 1286
        Me.lblOPDPaper.TabStop = True
        Me.lblOPDPaper.Text = "OPD Paper"
        '
        'lblIPDPaper
        '
        Me.lblIPDPaper.AutoSize = True
        Me.lblIPDPaper.BackColor = System.Drawing.Color.Transparent
        Me.lblIPDPaper.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIPDPaper.LinkColor = System.Drawing.Color.DodgerBlue
        Me.lblIPDPaper.Location = New System.Drawing.Point(492, 140)
        Me.lblIPDPaper.Name = "lblIPDPaper"
        Me.lblIPDPaper.Size = New System.Drawing.Size(63, 15)
        Me.lblIPDPaper.TabIndex = 1285
        Me.lblIPDPaper.TabStop = True
        Me.lblIPDPaper.Text = "IPD Paper"
        '
        'lblNewOPD
        '
        Me.lblNewOPD.AutoSize = True
        Me.lblNewOPD.BackColor = System.Drawing.Color.Transparent
        Me.lblNewOPD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewOPD.LinkColor = System.Drawing.Color.DodgerBlue
        Me.lblNewOPD.Location = New System.Drawing.Point(74, 121)
        Me.lblNewOPD.Name = "lblNewOPD"
        Me.lblNewOPD.Size = New System.Drawing.Size(101, 15)
        Me.lblNewOPD.TabIndex = 1284
        Me.lblNewOPD.TabStop = True
        Me.lblNewOPD.Text = "Create New OPD"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label39.Location = New System.Drawing.Point(678, 102)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(89, 17)
        Me.Label39.TabIndex = 37
        Me.Label39.Text = "Tool Options"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label5.Location = New System.Drawing.Point(286, 102)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 17)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "Certificate"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Image = My.Resources.Resources.My_System1
        Me.PictureBox4.Location = New System.Drawing.Point(615, 102)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(57, 56)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 33
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = My.Resources.Resources.print_view
        Me.PictureBox3.Location = New System.Drawing.Point(223, 102)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(57, 56)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 32
        Me.PictureBox3.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label15.Location = New System.Drawing.Point(74, 102)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(124, 17)
        Me.Label15.TabIndex = 38
        Me.Label15.Text = "OPD Management"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.doctor
        Me.PictureBox1.Location = New System.Drawing.Point(11, 102)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(57, 56)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 35
        Me.PictureBox1.TabStop = False
        '
        'UserPermissionsBindingSource
        '
        Me.UserPermissionsBindingSource.DataMember = "UserPermissions"
        Me.UserPermissionsBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MenuStrip
        '
        Me.MenuStrip.AutoSize = False
        Me.MenuStrip.BackgroundImage = My.Resources.Resources.BG01
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.ReceptionToolStripMenuItem, Me.EditMenu, Me.ToolStripMenuItem7, Me.ViewMenu, Me.ToolStripMenuItem11, Me.TransactionToolStripMenuItem, Me.AccountsToolStripMenuItem, Me.AdminToolStripMenuItem, Me.ToolsMenu, Me.HelpMenu})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1028, 34)
        Me.MenuStrip.TabIndex = 53
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.AddNewSalesPersonToolStripMenuItem, Me.ToolStripMenuItem2, Me.ExaminationHeadingToolStripMenuItem, Me.ExaminationTitleToolStripMenuItem, Me.ToolStripMenuItem12, Me.LABTestsToolStripMenuItem, Me.LabTestsToolStripMenuItem1, Me.ToolStripMenuItem20, Me.DrugTypeToolStripMenuItem, Me.ToolStripMenuItem15, Me.ToolStripMenuItem13, Me.WardManagmentToolStripMenuItem, Me.BedSetupToolStripMenuItem, Me.ToolStripMenuItem14, Me.MultipleBusinessesToolStripMenuItem, Me.ToolStripMenuItem3, Me.LoggOffToolStripMenuItem, Me.ExitTurnOffToolStripMenuItem})
        Me.FileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(52, 30)
        Me.FileMenu.Text = "&Master"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Image = CType(resources.GetObject("NewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.NewToolStripMenuItem.Text = "Patient Registration"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.OpenToolStripMenuItem.Text = "Doctor Registration"
        '
        'AddNewSalesPersonToolStripMenuItem
        '
        Me.AddNewSalesPersonToolStripMenuItem.Image = CType(resources.GetObject("AddNewSalesPersonToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AddNewSalesPersonToolStripMenuItem.Name = "AddNewSalesPersonToolStripMenuItem"
        Me.AddNewSalesPersonToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.AddNewSalesPersonToolStripMenuItem.Text = "Add New Employee"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(216, 6)
        '
        'ExaminationHeadingToolStripMenuItem
        '
        Me.ExaminationHeadingToolStripMenuItem.Image = My.Resources.Resources.Stethoscope
        Me.ExaminationHeadingToolStripMenuItem.Name = "ExaminationHeadingToolStripMenuItem"
        Me.ExaminationHeadingToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.ExaminationHeadingToolStripMenuItem.Text = "Examination Heading"
        '
        'ExaminationTitleToolStripMenuItem
        '
        Me.ExaminationTitleToolStripMenuItem.Name = "ExaminationTitleToolStripMenuItem"
        Me.ExaminationTitleToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.ExaminationTitleToolStripMenuItem.Text = "Examination Title"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(216, 6)
        '
        'LABTestsToolStripMenuItem
        '
        Me.LABTestsToolStripMenuItem.Image = My.Resources.Resources.TestTubes
        Me.LABTestsToolStripMenuItem.Name = "LABTestsToolStripMenuItem"
        Me.LABTestsToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.LABTestsToolStripMenuItem.Text = "LAB Test Type"
        '
        'LabTestsToolStripMenuItem1
        '
        Me.LabTestsToolStripMenuItem1.Name = "LabTestsToolStripMenuItem1"
        Me.LabTestsToolStripMenuItem1.Size = New System.Drawing.Size(219, 22)
        Me.LabTestsToolStripMenuItem1.Text = "Sub-Tests"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(216, 6)
        '
        'DrugTypeToolStripMenuItem
        '
        Me.DrugTypeToolStripMenuItem.Name = "DrugTypeToolStripMenuItem"
        Me.DrugTypeToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.DrugTypeToolStripMenuItem.Text = "Drug Type"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Image = My.Resources.Resources.Pills
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(219, 22)
        Me.ToolStripMenuItem15.Text = "Drugs"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(216, 6)
        '
        'WardManagmentToolStripMenuItem
        '
        Me.WardManagmentToolStripMenuItem.Image = My.Resources.Resources.building
        Me.WardManagmentToolStripMenuItem.Name = "WardManagmentToolStripMenuItem"
        Me.WardManagmentToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.WardManagmentToolStripMenuItem.Text = "Ward Managment"
        Me.WardManagmentToolStripMenuItem.Visible = False
        '
        'BedSetupToolStripMenuItem
        '
        Me.BedSetupToolStripMenuItem.Name = "BedSetupToolStripMenuItem"
        Me.BedSetupToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.BedSetupToolStripMenuItem.Text = "Bed Setup"
        Me.BedSetupToolStripMenuItem.Visible = False
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(216, 6)
        Me.ToolStripMenuItem14.Visible = False
        '
        'MultipleBusinessesToolStripMenuItem
        '
        Me.MultipleBusinessesToolStripMenuItem.Image = CType(resources.GetObject("MultipleBusinessesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MultipleBusinessesToolStripMenuItem.Name = "MultipleBusinessesToolStripMenuItem"
        Me.MultipleBusinessesToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.MultipleBusinessesToolStripMenuItem.Text = "Add Clinic Informations..."
        Me.MultipleBusinessesToolStripMenuItem.Visible = False
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(216, 6)
        Me.ToolStripMenuItem3.Visible = False
        '
        'LoggOffToolStripMenuItem
        '
        Me.LoggOffToolStripMenuItem.Image = My.Resources.Resources.gnome_session_logout
        Me.LoggOffToolStripMenuItem.Name = "LoggOffToolStripMenuItem"
        Me.LoggOffToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.LoggOffToolStripMenuItem.Text = "Logg Off"
        '
        'ExitTurnOffToolStripMenuItem
        '
        Me.ExitTurnOffToolStripMenuItem.Image = My.Resources.Resources.stock_exit
        Me.ExitTurnOffToolStripMenuItem.Name = "ExitTurnOffToolStripMenuItem"
        Me.ExitTurnOffToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.ExitTurnOffToolStripMenuItem.Text = "Exit (Turn Off)"
        '
        'ReceptionToolStripMenuItem
        '
        Me.ReceptionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MedicalRecordToolStripMenuItem})
        Me.ReceptionToolStripMenuItem.Name = "ReceptionToolStripMenuItem"
        Me.ReceptionToolStripMenuItem.Size = New System.Drawing.Size(67, 30)
        Me.ReceptionToolStripMenuItem.Text = "Reception"
        '
        'MedicalRecordToolStripMenuItem
        '
        Me.MedicalRecordToolStripMenuItem.Name = "MedicalRecordToolStripMenuItem"
        Me.MedicalRecordToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.MedicalRecordToolStripMenuItem.Text = "Medical Record"
        '
        'EditMenu
        '
        Me.EditMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.RedoToolStripMenuItem, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.SalespersonToolStripMenuItem, Me.SelectAllToolStripMenuItem, Me.InventoryToolStripMenuItem, Me.ToolStripMenuItem16, Me.DischargeToolStripMenuItem1})
        Me.EditMenu.Name = "EditMenu"
        Me.EditMenu.Size = New System.Drawing.Size(105, 30)
        Me.EditMenu.Text = "&OPD Management"
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Image = CType(resources.GetObject("UndoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UndoToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.UndoToolStripMenuItem.Text = "OPD"
        '
        'RedoToolStripMenuItem
        '
        Me.RedoToolStripMenuItem.Image = CType(resources.GetObject("RedoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RedoToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        Me.RedoToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.RedoToolStripMenuItem.Text = "Patient History"
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Image = CType(resources.GetObject("CutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CutToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.CutToolStripMenuItem.Text = "General Examination"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Image = CType(resources.GetObject("CopyToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopyToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.CopyToolStripMenuItem.Text = "System Examination"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Image = CType(resources.GetObject("PasteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PasteToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.PasteToolStripMenuItem.Text = "Lab Tests"
        '
        'SalespersonToolStripMenuItem
        '
        Me.SalespersonToolStripMenuItem.Image = CType(resources.GetObject("SalespersonToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SalespersonToolStripMenuItem.Name = "SalespersonToolStripMenuItem"
        Me.SalespersonToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.SalespersonToolStripMenuItem.Text = "Treatment"
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(197, 6)
        '
        'InventoryToolStripMenuItem
        '
        Me.InventoryToolStripMenuItem.Image = My.Resources.Resources.Hospital_Bed_icon
        Me.InventoryToolStripMenuItem.Name = "InventoryToolStripMenuItem"
        Me.InventoryToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.InventoryToolStripMenuItem.Text = "Admit Treatment Details"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(197, 6)
        '
        'DischargeToolStripMenuItem1
        '
        Me.DischargeToolStripMenuItem1.Image = CType(resources.GetObject("DischargeToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.DischargeToolStripMenuItem1.Name = "DischargeToolStripMenuItem1"
        Me.DischargeToolStripMenuItem1.Size = New System.Drawing.Size(200, 22)
        Me.DischargeToolStripMenuItem1.Text = "Discharge"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MedicalCertificateToolStripMenuItem, Me.LeaveLetterToolStripMenuItem, Me.ThankyouLetterToolStripMenuItem, Me.DeathLetterToolStripMenuItem, Me.ToolStripMenuItem17, Me.DispatchedToolStripMenuItem})
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(74, 30)
        Me.ToolStripMenuItem7.Text = "Certificates"
        '
        'MedicalCertificateToolStripMenuItem
        '
        Me.MedicalCertificateToolStripMenuItem.Image = My.Resources.Resources.script_text
        Me.MedicalCertificateToolStripMenuItem.Name = "MedicalCertificateToolStripMenuItem"
        Me.MedicalCertificateToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.MedicalCertificateToolStripMenuItem.Text = "Medical Certificate"
        '
        'LeaveLetterToolStripMenuItem
        '
        Me.LeaveLetterToolStripMenuItem.Name = "LeaveLetterToolStripMenuItem"
        Me.LeaveLetterToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.LeaveLetterToolStripMenuItem.Text = "Leave Letter"
        '
        'ThankyouLetterToolStripMenuItem
        '
        Me.ThankyouLetterToolStripMenuItem.Name = "ThankyouLetterToolStripMenuItem"
        Me.ThankyouLetterToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.ThankyouLetterToolStripMenuItem.Text = "Refrence Letter"
        '
        'DeathLetterToolStripMenuItem
        '
        Me.DeathLetterToolStripMenuItem.Name = "DeathLetterToolStripMenuItem"
        Me.DeathLetterToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.DeathLetterToolStripMenuItem.Text = "Death Certificate"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(193, 6)
        '
        'DispatchedToolStripMenuItem
        '
        Me.DispatchedToolStripMenuItem.Image = My.Resources.Resources.documents_text
        Me.DispatchedToolStripMenuItem.Name = "DispatchedToolStripMenuItem"
        Me.DispatchedToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.DispatchedToolStripMenuItem.Text = "Dispatched Certificates"
        '
        'ViewMenu
        '
        Me.ViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem8, Me.ToolBarToolStripMenuItem, Me.StatusBarToolStripMenuItem})
        Me.ViewMenu.Name = "ViewMenu"
        Me.ViewMenu.Size = New System.Drawing.Size(71, 30)
        Me.ViewMenu.Text = "&CasePaper"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Image = My.Resources.Resources.documents_text1
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(201, 22)
        Me.ToolStripMenuItem8.Text = "Patient OPD Case Paper"
        '
        'ToolBarToolStripMenuItem
        '
        Me.ToolBarToolStripMenuItem.Name = "ToolBarToolStripMenuItem"
        Me.ToolBarToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.ToolBarToolStripMenuItem.Text = "Admit Case Paper"
        '
        'StatusBarToolStripMenuItem
        '
        Me.StatusBarToolStripMenuItem.Name = "StatusBarToolStripMenuItem"
        Me.StatusBarToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.StatusBarToolStripMenuItem.Text = "Discharge Report"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AppointmentToolStripMenuItem, Me.EnquiryToolStripMenuItem})
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(85, 30)
        Me.ToolStripMenuItem11.Text = "Appointments"
        '
        'AppointmentToolStripMenuItem
        '
        Me.AppointmentToolStripMenuItem.Image = My.Resources.Resources.appointment
        Me.AppointmentToolStripMenuItem.Name = "AppointmentToolStripMenuItem"
        Me.AppointmentToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.AppointmentToolStripMenuItem.Text = "Appointment"
        '
        'EnquiryToolStripMenuItem
        '
        Me.EnquiryToolStripMenuItem.Image = My.Resources.Resources.application_form_magnify
        Me.EnquiryToolStripMenuItem.Name = "EnquiryToolStripMenuItem"
        Me.EnquiryToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.EnquiryToolStripMenuItem.Text = "Enquiry's"
        '
        'TransactionToolStripMenuItem
        '
        Me.TransactionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AccountMasterToolStripMenuItem, Me.LedgerToolStripMenuItem2, Me.ToolStripMenuItem19, Me.AdmitInvoiceToolStripMenuItem, Me.PurToolStripMenuItem, Me.ToolStripMenuItem1, Me.AccountingVouchersToolStripMenuItem, Me.ToolStripSeparator5, Me.DisplayTransactionsToolStripMenuItem})
        Me.TransactionToolStripMenuItem.Name = "TransactionToolStripMenuItem"
        Me.TransactionToolStripMenuItem.Size = New System.Drawing.Size(80, 30)
        Me.TransactionToolStripMenuItem.Text = "&Transactions"
        Me.TransactionToolStripMenuItem.Visible = False
        '
        'AccountMasterToolStripMenuItem
        '
        Me.AccountMasterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreateLedgerGroupToolStripMenuItem, Me.DisplayLedgerGroupToolStripMenuItem})
        Me.AccountMasterToolStripMenuItem.Name = "AccountMasterToolStripMenuItem"
        Me.AccountMasterToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.AccountMasterToolStripMenuItem.Text = "Ledger Group"
        '
        'CreateLedgerGroupToolStripMenuItem
        '
        Me.CreateLedgerGroupToolStripMenuItem.Name = "CreateLedgerGroupToolStripMenuItem"
        Me.CreateLedgerGroupToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.CreateLedgerGroupToolStripMenuItem.Text = "Create Ledger Group"
        '
        'DisplayLedgerGroupToolStripMenuItem
        '
        Me.DisplayLedgerGroupToolStripMenuItem.Name = "DisplayLedgerGroupToolStripMenuItem"
        Me.DisplayLedgerGroupToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.DisplayLedgerGroupToolStripMenuItem.Text = "Display Ledger Group"
        '
        'LedgerToolStripMenuItem2
        '
        Me.LedgerToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreateLedgerToolStripMenuItem1, Me.DisplayLedgerToolStripMenuItem1})
        Me.LedgerToolStripMenuItem2.Name = "LedgerToolStripMenuItem2"
        Me.LedgerToolStripMenuItem2.Size = New System.Drawing.Size(185, 22)
        Me.LedgerToolStripMenuItem2.Text = "Ledger"
        '
        'CreateLedgerToolStripMenuItem1
        '
        Me.CreateLedgerToolStripMenuItem1.Name = "CreateLedgerToolStripMenuItem1"
        Me.CreateLedgerToolStripMenuItem1.Size = New System.Drawing.Size(155, 22)
        Me.CreateLedgerToolStripMenuItem1.Text = "Create Ledger"
        '
        'DisplayLedgerToolStripMenuItem1
        '
        Me.DisplayLedgerToolStripMenuItem1.Name = "DisplayLedgerToolStripMenuItem1"
        Me.DisplayLedgerToolStripMenuItem1.Size = New System.Drawing.Size(155, 22)
        Me.DisplayLedgerToolStripMenuItem1.Text = "Display Ledger"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(182, 6)
        '
        'AdmitInvoiceToolStripMenuItem
        '
        Me.AdmitInvoiceToolStripMenuItem.Name = "AdmitInvoiceToolStripMenuItem"
        Me.AdmitInvoiceToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.AdmitInvoiceToolStripMenuItem.Text = "Admit Invoice"
        '
        'PurToolStripMenuItem
        '
        Me.PurToolStripMenuItem.Name = "PurToolStripMenuItem"
        Me.PurToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.PurToolStripMenuItem.Text = "OPD Invoice"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(182, 6)
        '
        'AccountingVouchersToolStripMenuItem
        '
        Me.AccountingVouchersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContraToolStripMenuItem, Me.PaymentToolStripMenuItem, Me.ReceiptToolStripMenuItem1, Me.ToolStripSeparator4, Me.JournalToolStripMenuItem1, Me.CreditNoteToolStripMenuItem1, Me.DebitNoteToolStripMenuItem1})
        Me.AccountingVouchersToolStripMenuItem.Name = "AccountingVouchersToolStripMenuItem"
        Me.AccountingVouchersToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.AccountingVouchersToolStripMenuItem.Text = "Accounting Vouchers"
        '
        'ContraToolStripMenuItem
        '
        Me.ContraToolStripMenuItem.Name = "ContraToolStripMenuItem"
        Me.ContraToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.ContraToolStripMenuItem.Text = "Contra"
        '
        'PaymentToolStripMenuItem
        '
        Me.PaymentToolStripMenuItem.Name = "PaymentToolStripMenuItem"
        Me.PaymentToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.PaymentToolStripMenuItem.Text = "Payment"
        '
        'ReceiptToolStripMenuItem1
        '
        Me.ReceiptToolStripMenuItem1.Name = "ReceiptToolStripMenuItem1"
        Me.ReceiptToolStripMenuItem1.Size = New System.Drawing.Size(140, 22)
        Me.ReceiptToolStripMenuItem1.Text = "Receipt"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(137, 6)
        '
        'JournalToolStripMenuItem1
        '
        Me.JournalToolStripMenuItem1.Name = "JournalToolStripMenuItem1"
        Me.JournalToolStripMenuItem1.Size = New System.Drawing.Size(140, 22)
        Me.JournalToolStripMenuItem1.Text = "Journal"
        '
        'CreditNoteToolStripMenuItem1
        '
        Me.CreditNoteToolStripMenuItem1.Name = "CreditNoteToolStripMenuItem1"
        Me.CreditNoteToolStripMenuItem1.Size = New System.Drawing.Size(140, 22)
        Me.CreditNoteToolStripMenuItem1.Text = "Credit Note"
        '
        'DebitNoteToolStripMenuItem1
        '
        Me.DebitNoteToolStripMenuItem1.Name = "DebitNoteToolStripMenuItem1"
        Me.DebitNoteToolStripMenuItem1.Size = New System.Drawing.Size(140, 22)
        Me.DebitNoteToolStripMenuItem1.Text = "Debit Note"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(182, 6)
        '
        'DisplayTransactionsToolStripMenuItem
        '
        Me.DisplayTransactionsToolStripMenuItem.Name = "DisplayTransactionsToolStripMenuItem"
        Me.DisplayTransactionsToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.DisplayTransactionsToolStripMenuItem.Text = "Display Transactions"
        '
        'AccountsToolStripMenuItem
        '
        Me.AccountsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TrialBalanceToolStripMenuItem1, Me.DayBookToolStripMenuItem1, Me.ToolStripSeparator3, Me.BalanceSheetToolStripMenuItem, Me.ProfitLossAcToolStripMenuItem, Me.ToolStripSeparator6, Me.AccontBookToolStripMenuItem})
        Me.AccountsToolStripMenuItem.Name = "AccountsToolStripMenuItem"
        Me.AccountsToolStripMenuItem.Size = New System.Drawing.Size(57, 30)
        Me.AccountsToolStripMenuItem.Text = "&Reports"
        Me.AccountsToolStripMenuItem.Visible = False
        '
        'TrialBalanceToolStripMenuItem1
        '
        Me.TrialBalanceToolStripMenuItem1.Name = "TrialBalanceToolStripMenuItem1"
        Me.TrialBalanceToolStripMenuItem1.Size = New System.Drawing.Size(157, 22)
        Me.TrialBalanceToolStripMenuItem1.Text = "Trial Balance"
        '
        'DayBookToolStripMenuItem1
        '
        Me.DayBookToolStripMenuItem1.Name = "DayBookToolStripMenuItem1"
        Me.DayBookToolStripMenuItem1.Size = New System.Drawing.Size(157, 22)
        Me.DayBookToolStripMenuItem1.Text = "Day Book"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(154, 6)
        '
        'BalanceSheetToolStripMenuItem
        '
        Me.BalanceSheetToolStripMenuItem.Name = "BalanceSheetToolStripMenuItem"
        Me.BalanceSheetToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.BalanceSheetToolStripMenuItem.Text = "Balance Sheet"
        '
        'ProfitLossAcToolStripMenuItem
        '
        Me.ProfitLossAcToolStripMenuItem.Name = "ProfitLossAcToolStripMenuItem"
        Me.ProfitLossAcToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.ProfitLossAcToolStripMenuItem.Text = "Profit & Loss A/c"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(154, 6)
        '
        'AccontBookToolStripMenuItem
        '
        Me.AccontBookToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CashBankBookToolStripMenuItem, Me.ToolStripMenuItem18, Me.LedgerToolStripMenuItem, Me.GroupSummaryToolStripMenuItem1})
        Me.AccontBookToolStripMenuItem.Name = "AccontBookToolStripMenuItem"
        Me.AccontBookToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.AccontBookToolStripMenuItem.Text = "Accont Books"
        '
        'CashBankBookToolStripMenuItem
        '
        Me.CashBankBookToolStripMenuItem.Name = "CashBankBookToolStripMenuItem"
        Me.CashBankBookToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.CashBankBookToolStripMenuItem.Text = "Cash/Bank Book"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(159, 6)
        '
        'LedgerToolStripMenuItem
        '
        Me.LedgerToolStripMenuItem.Name = "LedgerToolStripMenuItem"
        Me.LedgerToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.LedgerToolStripMenuItem.Text = "Ledger"
        '
        'GroupSummaryToolStripMenuItem1
        '
        Me.GroupSummaryToolStripMenuItem1.Name = "GroupSummaryToolStripMenuItem1"
        Me.GroupSummaryToolStripMenuItem1.Size = New System.Drawing.Size(162, 22)
        Me.GroupSummaryToolStripMenuItem1.Text = "Group Summary"
        '
        'AdminToolStripMenuItem
        '
        Me.AdminToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreateUserToolStripMenuItem, Me.SetPermissionToolStripMenuItem, Me.LoginHistoryToolStripMenuItem})
        Me.AdminToolStripMenuItem.Name = "AdminToolStripMenuItem"
        Me.AdminToolStripMenuItem.Size = New System.Drawing.Size(48, 30)
        Me.AdminToolStripMenuItem.Text = "Admin"
        Me.AdminToolStripMenuItem.Visible = False
        '
        'CreateUserToolStripMenuItem
        '
        Me.CreateUserToolStripMenuItem.Image = My.Resources.Resources.group
        Me.CreateUserToolStripMenuItem.Name = "CreateUserToolStripMenuItem"
        Me.CreateUserToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.CreateUserToolStripMenuItem.Text = "Create User"
        '
        'SetPermissionToolStripMenuItem
        '
        Me.SetPermissionToolStripMenuItem.Image = My.Resources.Resources.key
        Me.SetPermissionToolStripMenuItem.Name = "SetPermissionToolStripMenuItem"
        Me.SetPermissionToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.SetPermissionToolStripMenuItem.Text = "Edit Permission"
        '
        'LoginHistoryToolStripMenuItem
        '
        Me.LoginHistoryToolStripMenuItem.Image = My.Resources.Resources.History
        Me.LoginHistoryToolStripMenuItem.Name = "LoginHistoryToolStripMenuItem"
        Me.LoginHistoryToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.LoginHistoryToolStripMenuItem.Text = "Login History"
        '
        'ToolsMenu
        '
        Me.ToolsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem, Me.RunAutomaticStatementsToolStripMenuItem, Me.ToolStripMenuItem4, Me.BackupDataToolStripMenuItem, Me.RestoreDataToolStripMenuItem, Me.ToolStripMenuItem5, Me.RegisterSoftwareToolStripMenuItem, Me.OptionsToolStripMenuItem1, Me.ToolStripMenuItem6, Me.CalciToolStripMenuItem, Me.NotepadToolStripMenuItem})
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.Size = New System.Drawing.Size(44, 30)
        Me.ToolsMenu.Text = "&Tools"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Image = My.Resources.Resources.book_open
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.OptionsToolStripMenuItem.Text = "Address Book"
        '
        'RunAutomaticStatementsToolStripMenuItem
        '
        Me.RunAutomaticStatementsToolStripMenuItem.Image = My.Resources.Resources.text_edit1
        Me.RunAutomaticStatementsToolStripMenuItem.Name = "RunAutomaticStatementsToolStripMenuItem"
        Me.RunAutomaticStatementsToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.RunAutomaticStatementsToolStripMenuItem.Text = "Daily Notes"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(176, 6)
        '
        'BackupDataToolStripMenuItem
        '
        Me.BackupDataToolStripMenuItem.Image = My.Resources.Resources.cd_edit
        Me.BackupDataToolStripMenuItem.Name = "BackupDataToolStripMenuItem"
        Me.BackupDataToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.BackupDataToolStripMenuItem.Text = "Backup Data"
        '
        'RestoreDataToolStripMenuItem
        '
        Me.RestoreDataToolStripMenuItem.Image = My.Resources.Resources._24_tool_a
        Me.RestoreDataToolStripMenuItem.Name = "RestoreDataToolStripMenuItem"
        Me.RestoreDataToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.RestoreDataToolStripMenuItem.Text = "Restore Data"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(176, 6)
        '
        'RegisterSoftwareToolStripMenuItem
        '
        Me.RegisterSoftwareToolStripMenuItem.Name = "RegisterSoftwareToolStripMenuItem"
        Me.RegisterSoftwareToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.RegisterSoftwareToolStripMenuItem.Text = "System Information"
        '
        'OptionsToolStripMenuItem1
        '
        Me.OptionsToolStripMenuItem1.Image = My.Resources.Resources._24_settings_silver
        Me.OptionsToolStripMenuItem1.Name = "OptionsToolStripMenuItem1"
        Me.OptionsToolStripMenuItem1.Size = New System.Drawing.Size(179, 22)
        Me.OptionsToolStripMenuItem1.Text = "Options..."
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(176, 6)
        '
        'CalciToolStripMenuItem
        '
        Me.CalciToolStripMenuItem.Image = My.Resources.Resources.calculator
        Me.CalciToolStripMenuItem.Name = "CalciToolStripMenuItem"
        Me.CalciToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.CalciToolStripMenuItem.Text = "Calculator"
        '
        'NotepadToolStripMenuItem
        '
        Me.NotepadToolStripMenuItem.Image = My.Resources.Resources.tool_timer
        Me.NotepadToolStripMenuItem.Name = "NotepadToolStripMenuItem"
        Me.NotepadToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.NotepadToolStripMenuItem.Text = "Stop Watch"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.SearchToolStripMenuItem, Me.ToolStripMenuItem9, Me.ToolStripSeparator8, Me.AboutToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(40, 30)
        Me.HelpMenu.Text = "&Help"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Image = My.Resources.Resources.question_blue
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.ContentsToolStripMenuItem.Text = "Technical Support"
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.Image = CType(resources.GetObject("SearchToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SearchToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        Me.SearchToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.SearchToolStripMenuItem.Text = "GARLELIA Home Page"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Image = My.Resources.Resources.application_key
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(199, 22)
        Me.ToolStripMenuItem9.Text = "Register Software..."
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(196, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = My.Resources.Resources.information1
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.AboutToolStripMenuItem.Text = "About VeldaBex"
        '
        'UserPermissionsTableAdapter
        '
        Me.UserPermissionsTableAdapter.ClearBeforeFill = True
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "LoginHistory"
        Me.BindingSource2.DataSource = Me.DataSet1
        '
        'LoginHistoryTableAdapter
        '
        Me.LoginHistoryTableAdapter.ClearBeforeFill = True
        '
        'SettingATableAdapter
        '
        Me.SettingATableAdapter.ClearBeforeFill = True
        '
        'OPDDataSet
        '
        Me.OPDDataSet.DataSetName = "OPDDataSet"
        Me.OPDDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ClinicInformtionTableAdapter1
        '
        Me.ClinicInformtionTableAdapter1.ClearBeforeFill = True
        '
        'VeldaBexDataSet
        '
        Me.VeldaBexDataSet.DataSetName = "VeldaBexDataSet"
        Me.VeldaBexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "SettingA"
        '
        'MDIParent1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(1028, 734)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "MDIParent1"
        Me.Text = "Health Express"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mpic1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelBottom.ResumeLayout(False)
        Me.PanelBottom.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserPermissionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OPDDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VeldaBexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
