<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ptreat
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ptreat))
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Dnote = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.DS = New AdminPassControle.OPDDataSet()
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TreatDBTableAdapter = New AdminPassControle.OPDDataSetTableAdapters.TreatDBTableAdapter()
        Me.BindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrugsTreatDBTableAdapter = New VeldaBex.OPDDataSetTableAdapters.DrugsTreatDBTableAdapter()
        Me.DrugsTreatDBBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TreatDBBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TreatDBBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrugsTreatDBBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrugsTreatDBBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TreatDBBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrugsTreatDBBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TreatDBBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PB = New System.Windows.Forms.BindingSource(Me.components)
        Me.PviewTableAdapter = New VeldaBex.OPDDataSetTableAdapters.PviewTableAdapter()
        Me.BindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.FDrugCategaryTableAdapter = New VeldaBex.OPDDataSetTableAdapters.FDrugCategaryTableAdapter()
        Me.BindingSource5 = New System.Windows.Forms.BindingSource(Me.components)
        Me.FDDrugHeadTableAdapter = New VeldaBex.OPDDataSetTableAdapters.FDDrugHeadTableAdapter()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.FDTDrugTypeTableAdapter = New VeldaBex.OPDDataSetTableAdapters.FDTDrugTypeTableAdapter()
        Me.BindingSource6 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DignosisMasterTableAdapter = New VeldaBex.OPDDataSetTableAdapters.DignosisMasterTableAdapter()
        Me.POP = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PnlDetails = New System.Windows.Forms.Panel()
        Me.OID = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.DtEntryDate = New System.Windows.Forms.DateTimePicker()
        Me.txtDoctor = New System.Windows.Forms.TextBox()
        Me.txtPatient = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PanelTop = New System.Windows.Forms.Panel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.DeleteToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Dig = New System.Windows.Forms.ComboBox()
        Me.txtInstructions = New System.Windows.Forms.ComboBox()
        Me.txtDays = New System.Windows.Forms.ComboBox()
        Me.txtMethode = New System.Windows.Forms.ComboBox()
        Me.txtDoes = New System.Windows.Forms.ComboBox()
        Me.DType = New System.Windows.Forms.ComboBox()
        Me.FDName = New System.Windows.Forms.ComboBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GEVisitHistory = New System.Windows.Forms.TreeView()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PanelBottom = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DurgName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DrugType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dose = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Method = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Days = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Instructions = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dtreat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrugsTreatDBBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TreatDBBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TreatDBBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrugsTreatDBBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrugsTreatDBBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TreatDBBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrugsTreatDBBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TreatDBBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.POP.SuspendLayout()
        Me.PnlDetails.SuspendLayout()
        Me.PanelTop.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.PanelBottom.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button8
        '
        Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button8.Location = New System.Drawing.Point(769, 5)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(84, 23)
        Me.Button8.TabIndex = 297
        Me.Button8.Text = "Print"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Location = New System.Drawing.Point(859, 5)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(84, 23)
        Me.Button3.TabIndex = 301
        Me.Button3.Text = "Save"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Dnote
        '
        Me.Dnote.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dnote.Location = New System.Drawing.Point(114, 6)
        Me.Dnote.Name = "Dnote"
        Me.Dnote.Size = New System.Drawing.Size(379, 21)
        Me.Dnote.TabIndex = 383
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.Location = New System.Drawing.Point(949, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(84, 23)
        Me.Button5.TabIndex = 418
        Me.Button5.Text = "Close"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Pills.png")
        '
        'DS
        '
        Me.DS.DataSetName = "OPDDataSet"
        Me.DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "TreatDB"
        Me.BindingSource2.DataSource = Me.DS
        '
        'TreatDBTableAdapter
        '
        Me.TreatDBTableAdapter.ClearBeforeFill = True
        '
        'BindingSource3
        '
        Me.BindingSource3.DataMember = "DrugsTreatDB"
        Me.BindingSource3.DataSource = Me.DS
        '
        'DrugsTreatDBTableAdapter
        '
        Me.DrugsTreatDBTableAdapter.ClearBeforeFill = True
        '
        'DrugsTreatDBBindingSource
        '
        Me.DrugsTreatDBBindingSource.DataMember = "DrugsTreatDB"
        Me.DrugsTreatDBBindingSource.DataSource = Me.DS
        '
        'TreatDBBindingSource
        '
        Me.TreatDBBindingSource.DataMember = "TreatDB"
        Me.TreatDBBindingSource.DataSource = Me.DS
        '
        'TreatDBBindingSource1
        '
        Me.TreatDBBindingSource1.DataMember = "TreatDB"
        Me.TreatDBBindingSource1.DataSource = Me.DS
        '
        'DrugsTreatDBBindingSource1
        '
        Me.DrugsTreatDBBindingSource1.DataMember = "DrugsTreatDB"
        Me.DrugsTreatDBBindingSource1.DataSource = Me.DS
        '
        'DrugsTreatDBBindingSource2
        '
        Me.DrugsTreatDBBindingSource2.DataMember = "DrugsTreatDB"
        Me.DrugsTreatDBBindingSource2.DataSource = Me.DS
        '
        'TreatDBBindingSource2
        '
        Me.TreatDBBindingSource2.DataMember = "TreatDB"
        Me.TreatDBBindingSource2.DataSource = Me.DS
        '
        'DrugsTreatDBBindingSource3
        '
        Me.DrugsTreatDBBindingSource3.DataMember = "DrugsTreatDB"
        Me.DrugsTreatDBBindingSource3.DataSource = Me.DS
        '
        'DSBindingSource
        '
        Me.DSBindingSource.DataSource = Me.DS
        Me.DSBindingSource.Position = 0
        '
        'TreatDBBindingSource3
        '
        Me.TreatDBBindingSource3.DataMember = "TreatDB"
        Me.TreatDBBindingSource3.DataSource = Me.DS
        '
        'PB
        '
        Me.PB.DataMember = "Pview"
        '
        'PviewTableAdapter
        '
        Me.PviewTableAdapter.ClearBeforeFill = True
        '
        'BindingSource4
        '
        Me.BindingSource4.DataMember = "FDrugCategary"
        Me.BindingSource4.DataSource = Me.DS
        '
        'FDrugCategaryTableAdapter
        '
        Me.FDrugCategaryTableAdapter.ClearBeforeFill = True
        '
        'BindingSource5
        '
        Me.BindingSource5.DataMember = "FK_FDDrugHead_FDrugCategary"
        '
        'FDDrugHeadTableAdapter
        '
        Me.FDDrugHeadTableAdapter.ClearBeforeFill = True
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "FK_FDTDrugType_FDDrugHead"
        '
        'FDTDrugTypeTableAdapter
        '
        Me.FDTDrugTypeTableAdapter.ClearBeforeFill = True
        '
        'BindingSource6
        '
        Me.BindingSource6.DataMember = "DignosisMaster"
        Me.BindingSource6.DataSource = Me.DS
        '
        'DignosisMasterTableAdapter
        '
        Me.DignosisMasterTableAdapter.ClearBeforeFill = True
        '
        'POP
        '
        Me.POP.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteEntryToolStripMenuItem})
        Me.POP.Name = "ContextMenuStrip1"
        Me.POP.Size = New System.Drawing.Size(146, 26)
        '
        'DeleteEntryToolStripMenuItem
        '
        Me.DeleteEntryToolStripMenuItem.Image = My.Resources.Resources.Delete
        Me.DeleteEntryToolStripMenuItem.Name = "DeleteEntryToolStripMenuItem"
        Me.DeleteEntryToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.DeleteEntryToolStripMenuItem.Text = "Delete Entry"
        '
        'PnlDetails
        '
        Me.PnlDetails.BackColor = System.Drawing.Color.Transparent
        Me.PnlDetails.Controls.Add(Me.OID)
        Me.PnlDetails.Controls.Add(Me.Label23)
        Me.PnlDetails.Controls.Add(Me.Label22)
        Me.PnlDetails.Controls.Add(Me.Label21)
        Me.PnlDetails.Controls.Add(Me.Label18)
        Me.PnlDetails.Controls.Add(Me.Label17)
        Me.PnlDetails.Controls.Add(Me.Label16)
        Me.PnlDetails.Controls.Add(Me.Label15)
        Me.PnlDetails.Controls.Add(Me.Label14)
        Me.PnlDetails.Controls.Add(Me.DtEntryDate)
        Me.PnlDetails.Controls.Add(Me.txtDoctor)
        Me.PnlDetails.Controls.Add(Me.txtPatient)
        Me.PnlDetails.Controls.Add(Me.Label2)
        Me.PnlDetails.Controls.Add(Me.PanelTop)
        Me.PnlDetails.Controls.Add(Me.Label7)
        Me.PnlDetails.Controls.Add(Me.Button4)
        Me.PnlDetails.Controls.Add(Me.ComboBox1)
        Me.PnlDetails.Controls.Add(Me.Label9)
        Me.PnlDetails.Controls.Add(Me.Label10)
        Me.PnlDetails.Controls.Add(Me.Dig)
        Me.PnlDetails.Controls.Add(Me.txtInstructions)
        Me.PnlDetails.Controls.Add(Me.txtDays)
        Me.PnlDetails.Controls.Add(Me.txtMethode)
        Me.PnlDetails.Controls.Add(Me.txtDoes)
        Me.PnlDetails.Controls.Add(Me.DType)
        Me.PnlDetails.Controls.Add(Me.FDName)
        Me.PnlDetails.Controls.Add(Me.Button6)
        Me.PnlDetails.Controls.Add(Me.Button7)
        Me.PnlDetails.Controls.Add(Me.Label19)
        Me.PnlDetails.Controls.Add(Me.Label1)
        Me.PnlDetails.Controls.Add(Me.GEVisitHistory)
        Me.PnlDetails.Controls.Add(Me.Label5)
        Me.PnlDetails.Controls.Add(Me.Label12)
        Me.PnlDetails.Controls.Add(Me.Label11)
        Me.PnlDetails.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlDetails.Location = New System.Drawing.Point(0, 0)
        Me.PnlDetails.Name = "PnlDetails"
        Me.PnlDetails.Size = New System.Drawing.Size(1036, 424)
        Me.PnlDetails.TabIndex = 1253
        '
        'OID
        '
        Me.OID.BackColor = System.Drawing.Color.AliceBlue
        Me.OID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OID.Location = New System.Drawing.Point(114, 170)
        Me.OID.Name = "OID"
        Me.OID.ReadOnly = True
        Me.OID.Size = New System.Drawing.Size(150, 21)
        Me.OID.TabIndex = 1318
        Me.OID.TabStop = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(456, 318)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(37, 15)
        Me.Label23.TabIndex = 1331
        Me.Label23.Text = "Does"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(446, 343)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(47, 15)
        Me.Label22.TabIndex = 1330
        Me.Label22.Text = "Method"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(567, 318)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(35, 15)
        Me.Label21.TabIndex = 1329
        Me.Label21.Text = "Days"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(422, 370)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(71, 15)
        Me.Label18.TabIndex = 1328
        Me.Label18.Text = "Instructions"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(48, 370)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(63, 15)
        Me.Label17.TabIndex = 1327
        Me.Label17.Text = "Drug Type"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(40, 343)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(71, 15)
        Me.Label16.TabIndex = 1326
        Me.Label16.Text = "Drug Name"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label15.Location = New System.Drawing.Point(422, 290)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(50, 15)
        Me.Label15.TabIndex = 1325
        Me.Label15.Text = "Doeses"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.Location = New System.Drawing.Point(4, 290)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(76, 15)
        Me.Label14.TabIndex = 1324
        Me.Label14.Text = "Drug Details"
        '
        'DtEntryDate
        '
        Me.DtEntryDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DtEntryDate.CalendarForeColor = System.Drawing.Color.SteelBlue
        Me.DtEntryDate.CalendarTitleBackColor = System.Drawing.Color.OrangeRed
        Me.DtEntryDate.CalendarTrailingForeColor = System.Drawing.Color.DimGray
        Me.DtEntryDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtEntryDate.Location = New System.Drawing.Point(776, 144)
        Me.DtEntryDate.Name = "DtEntryDate"
        Me.DtEntryDate.Size = New System.Drawing.Size(257, 21)
        Me.DtEntryDate.TabIndex = 1321
        Me.DtEntryDate.TabStop = False
        '
        'txtDoctor
        '
        Me.txtDoctor.BackColor = System.Drawing.Color.White
        Me.txtDoctor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDoctor.Location = New System.Drawing.Point(114, 222)
        Me.txtDoctor.Name = "txtDoctor"
        Me.txtDoctor.ReadOnly = True
        Me.txtDoctor.Size = New System.Drawing.Size(274, 21)
        Me.txtDoctor.TabIndex = 1320
        Me.txtDoctor.TabStop = False
        '
        'txtPatient
        '
        Me.txtPatient.BackColor = System.Drawing.Color.White
        Me.txtPatient.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPatient.Location = New System.Drawing.Point(114, 197)
        Me.txtPatient.Name = "txtPatient"
        Me.txtPatient.ReadOnly = True
        Me.txtPatient.Size = New System.Drawing.Size(274, 21)
        Me.txtPatient.TabIndex = 1319
        Me.txtPatient.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(3, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(124, 22)
        Me.Label2.TabIndex = 1317
        Me.Label2.Text = "Prescription"
        '
        'PanelTop
        '
        Me.PanelTop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelTop.BackColor = System.Drawing.Color.Transparent
        Me.PanelTop.Controls.Add(Me.ToolStrip1)
        Me.PanelTop.Location = New System.Drawing.Point(0, 96)
        Me.PanelTop.Name = "PanelTop"
        Me.PanelTop.Size = New System.Drawing.Size(1036, 40)
        Me.PanelTop.TabIndex = 1316
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.menu
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButton, Me.DeleteToolStripButton, Me.toolStripSeparator, Me.PrintToolStripButton, Me.ToolStripSeparator3, Me.HelpToolStripButton, Me.ToolStripButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0, 5, 1, 0)
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(1036, 40)
        Me.ToolStrip1.TabIndex = 1004
        Me.ToolStrip1.Text = "5"
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton.Image = CType(resources.GetObject("NewToolStripButton.Image"), System.Drawing.Image)
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(23, 32)
        Me.NewToolStripButton.Text = "&New"
        '
        'DeleteToolStripButton
        '
        Me.DeleteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DeleteToolStripButton.Image = CType(resources.GetObject("DeleteToolStripButton.Image"), System.Drawing.Image)
        Me.DeleteToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DeleteToolStripButton.Name = "DeleteToolStripButton"
        Me.DeleteToolStripButton.Size = New System.Drawing.Size(23, 32)
        Me.DeleteToolStripButton.Text = "Delete"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 35)
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolStripButton.Image = CType(resources.GetObject("PrintToolStripButton.Image"), System.Drawing.Image)
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(23, 32)
        Me.PrintToolStripButton.Text = "&Print"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 35)
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(23, 32)
        Me.HelpToolStripButton.Text = "He&lp"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 32)
        Me.ToolStripButton1.Text = "&Close"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label7.Location = New System.Drawing.Point(4, 145)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(137, 15)
        Me.Label7.TabIndex = 1315
        Me.Label7.Text = "Medical Record Details"
        '
        'Button4
        '
        Me.Button4.BackgroundImage = My.Resources.Resources.AddNew
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(389, 252)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(22, 23)
        Me.Button4.TabIndex = 1314
        Me.Button4.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox1.DataSource = Me.BindingSource4
        Me.ComboBox1.DisplayMember = "Categary"
        Me.ComboBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(114, 313)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(274, 23)
        Me.ComboBox1.TabIndex = 1313
        Me.ComboBox1.ValueMember = "Categary"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(47, 256)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 15)
        Me.Label9.TabIndex = 1311
        Me.Label9.Text = "Diagonsis"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(25, 316)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(86, 15)
        Me.Label10.TabIndex = 1312
        Me.Label10.Text = "Drug Categary"
        '
        'Dig
        '
        Me.Dig.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.Dig.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Dig.DataSource = Me.BindingSource6
        Me.Dig.DisplayMember = "Disnosis"
        Me.Dig.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dig.FormattingEnabled = True
        Me.Dig.Location = New System.Drawing.Point(114, 252)
        Me.Dig.Name = "Dig"
        Me.Dig.Size = New System.Drawing.Size(274, 23)
        Me.Dig.TabIndex = 1302
        Me.Dig.ValueMember = "DigID"
        '
        'txtInstructions
        '
        Me.txtInstructions.DataSource = Me.BindingSource1
        Me.txtInstructions.DisplayMember = "Instruction"
        Me.txtInstructions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.txtInstructions.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInstructions.FormattingEnabled = True
        Me.txtInstructions.Location = New System.Drawing.Point(496, 367)
        Me.txtInstructions.Name = "txtInstructions"
        Me.txtInstructions.Size = New System.Drawing.Size(316, 23)
        Me.txtInstructions.TabIndex = 1308
        '
        'txtDays
        '
        Me.txtDays.DataSource = Me.BindingSource1
        Me.txtDays.DisplayMember = "Days"
        Me.txtDays.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.txtDays.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDays.FormattingEnabled = True
        Me.txtDays.Location = New System.Drawing.Point(607, 313)
        Me.txtDays.MaxLength = 2
        Me.txtDays.Name = "txtDays"
        Me.txtDays.Size = New System.Drawing.Size(40, 23)
        Me.txtDays.TabIndex = 1307
        '
        'txtMethode
        '
        Me.txtMethode.DataSource = Me.BindingSource1
        Me.txtMethode.DisplayMember = "Method"
        Me.txtMethode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.txtMethode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMethode.FormattingEnabled = True
        Me.txtMethode.Location = New System.Drawing.Point(496, 340)
        Me.txtMethode.Name = "txtMethode"
        Me.txtMethode.Size = New System.Drawing.Size(151, 23)
        Me.txtMethode.TabIndex = 1306
        '
        'txtDoes
        '
        Me.txtDoes.DataSource = Me.BindingSource1
        Me.txtDoes.DisplayMember = "Dose"
        Me.txtDoes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.txtDoes.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDoes.FormattingEnabled = True
        Me.txtDoes.Location = New System.Drawing.Point(496, 313)
        Me.txtDoes.MaxLength = 4
        Me.txtDoes.Name = "txtDoes"
        Me.txtDoes.Size = New System.Drawing.Size(68, 23)
        Me.txtDoes.TabIndex = 1305
        '
        'DType
        '
        Me.DType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.DType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.DType.DataSource = Me.BindingSource1
        Me.DType.DisplayMember = "DrugName"
        Me.DType.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DType.FormattingEnabled = True
        Me.DType.Location = New System.Drawing.Point(114, 367)
        Me.DType.Name = "DType"
        Me.DType.Size = New System.Drawing.Size(205, 23)
        Me.DType.TabIndex = 1304
        '
        'FDName
        '
        Me.FDName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.FDName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.FDName.DataSource = Me.BindingSource5
        Me.FDName.DisplayMember = "DrugName"
        Me.FDName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FDName.FormattingEnabled = True
        Me.FDName.Location = New System.Drawing.Point(114, 340)
        Me.FDName.Name = "FDName"
        Me.FDName.Size = New System.Drawing.Size(205, 23)
        Me.FDName.TabIndex = 1303
        Me.FDName.ValueMember = "DrugID"
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.Location = New System.Drawing.Point(957, 395)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(76, 23)
        Me.Button6.TabIndex = 1310
        Me.Button6.Text = "Remove"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7.Location = New System.Drawing.Point(875, 395)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(76, 23)
        Me.Button7.TabIndex = 1309
        Me.Button7.Text = "Add"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.Location = New System.Drawing.Point(930, 168)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(103, 15)
        Me.Label19.TabIndex = 1281
        Me.Label19.Text = "Previous History:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(60, 172)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 15)
        Me.Label1.TabIndex = 1034
        Me.Label1.Text = "OPD ID."
        '
        'GEVisitHistory
        '
        Me.GEVisitHistory.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GEVisitHistory.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GEVisitHistory.ImageIndex = 0
        Me.GEVisitHistory.ImageList = Me.ImageList1
        Me.GEVisitHistory.Location = New System.Drawing.Point(776, 186)
        Me.GEVisitHistory.Name = "GEVisitHistory"
        Me.GEVisitHistory.SelectedImageIndex = 0
        Me.GEVisitHistory.Size = New System.Drawing.Size(257, 89)
        Me.GEVisitHistory.TabIndex = 1038
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(17, 225)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 15)
        Me.Label5.TabIndex = 1036
        Me.Label5.Text = "Doctor Incharge"
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(311, 255)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(63, 15)
        Me.Label12.TabIndex = 1014
        Me.Label12.Text = "Entry Date"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(29, 200)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(82, 15)
        Me.Label11.TabIndex = 1034
        Me.Label11.Text = "Patient Name"
        '
        'PanelBottom
        '
        Me.PanelBottom.BackgroundImage = My.Resources.Resources._100
        Me.PanelBottom.Controls.Add(Me.Label20)
        Me.PanelBottom.Controls.Add(Me.Dnote)
        Me.PanelBottom.Controls.Add(Me.Button3)
        Me.PanelBottom.Controls.Add(Me.Button5)
        Me.PanelBottom.Controls.Add(Me.Button8)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Location = New System.Drawing.Point(0, 512)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(1036, 33)
        Me.PanelBottom.TabIndex = 1254
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label20.Location = New System.Drawing.Point(9, 9)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(102, 15)
        Me.Label20.TabIndex = 1045
        Me.Label20.Text = "Prescription Note"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DurgName, Me.DrugType, Me.Dose, Me.Method, Me.Days, Me.Instructions, Me.Dtreat})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.GridColor = System.Drawing.Color.LightBlue
        Me.DataGridView1.Location = New System.Drawing.Point(0, 424)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.RowHeadersWidth = 25
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1036, 88)
        Me.DataGridView1.TabIndex = 1257
        '
        'DurgName
        '
        Me.DurgName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DurgName.DataPropertyName = "DurgName"
        Me.DurgName.FillWeight = 20.0!
        Me.DurgName.HeaderText = "Drug Name"
        Me.DurgName.Name = "DurgName"
        Me.DurgName.ReadOnly = True
        '
        'DrugType
        '
        Me.DrugType.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DrugType.DataPropertyName = "DrugType"
        Me.DrugType.FillWeight = 20.0!
        Me.DrugType.HeaderText = "Drug Type"
        Me.DrugType.Name = "DrugType"
        Me.DrugType.ReadOnly = True
        '
        'Dose
        '
        Me.Dose.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Dose.DataPropertyName = "Dose"
        Me.Dose.FillWeight = 10.0!
        Me.Dose.HeaderText = "Dose"
        Me.Dose.Name = "Dose"
        Me.Dose.ReadOnly = True
        '
        'Method
        '
        Me.Method.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Method.DataPropertyName = "Method"
        Me.Method.FillWeight = 20.0!
        Me.Method.HeaderText = "Method"
        Me.Method.Name = "Method"
        Me.Method.ReadOnly = True
        '
        'Days
        '
        Me.Days.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Days.DataPropertyName = "Days"
        Me.Days.FillWeight = 10.0!
        Me.Days.HeaderText = "Days"
        Me.Days.Name = "Days"
        Me.Days.ReadOnly = True
        '
        'Instructions
        '
        Me.Instructions.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Instructions.DataPropertyName = "Instructions"
        Me.Instructions.FillWeight = 30.0!
        Me.Instructions.HeaderText = "Instructions"
        Me.Instructions.Name = "Instructions"
        Me.Instructions.ReadOnly = True
        '
        'Dtreat
        '
        Me.Dtreat.DataPropertyName = "Dtreat"
        Me.Dtreat.HeaderText = "TID"
        Me.Dtreat.Name = "Dtreat"
        Me.Dtreat.ReadOnly = True
        Me.Dtreat.Visible = False
        Me.Dtreat.Width = 5
        '
        'ptreat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.BG02
        Me.ClientSize = New System.Drawing.Size(1036, 545)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.PanelBottom)
        Me.Controls.Add(Me.PnlDetails)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ptreat"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "  Treatment"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrugsTreatDBBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TreatDBBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TreatDBBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrugsTreatDBBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrugsTreatDBBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TreatDBBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrugsTreatDBBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TreatDBBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.POP.ResumeLayout(False)
        Me.PnlDetails.ResumeLayout(False)
        Me.PnlDetails.PerformLayout()
        Me.PanelTop.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.PanelBottom.ResumeLayout(False)
        Me.PanelBottom.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Dnote As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents DS As AdminPassControle.OPDDataSet
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents TreatDBTableAdapter As AdminPassControle.OPDDataSetTableAdapters.TreatDBTableAdapter
    Friend WithEvents BindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents DrugsTreatDBTableAdapter As VeldaBex.OPDDataSetTableAdapters.DrugsTreatDBTableAdapter
    Friend WithEvents DrugsTreatDBBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TreatDBBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TreatDBBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DrugsTreatDBBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DrugsTreatDBBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents TreatDBBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents DSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DrugsTreatDBBindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents TreatDBBindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents PB As System.Windows.Forms.BindingSource
    Friend WithEvents PviewTableAdapter As VeldaBex.OPDDataSetTableAdapters.PviewTableAdapter
    Friend WithEvents BindingSource4 As System.Windows.Forms.BindingSource
    Friend WithEvents FDrugCategaryTableAdapter As VeldaBex.OPDDataSetTableAdapters.FDrugCategaryTableAdapter
    Friend WithEvents BindingSource5 As System.Windows.Forms.BindingSource
    Friend WithEvents FDDrugHeadTableAdapter As VeldaBex.OPDDataSetTableAdapters.FDDrugHeadTableAdapter
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents FDTDrugTypeTableAdapter As VeldaBex.OPDDataSetTableAdapters.FDTDrugTypeTableAdapter
    Friend WithEvents BindingSource6 As System.Windows.Forms.BindingSource
    Friend WithEvents DignosisMasterTableAdapter As VeldaBex.OPDDataSetTableAdapters.DignosisMasterTableAdapter
    Friend WithEvents POP As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PnlDetails As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Dig As System.Windows.Forms.ComboBox
    Friend WithEvents txtInstructions As System.Windows.Forms.ComboBox
    Friend WithEvents txtDays As System.Windows.Forms.ComboBox
    Friend WithEvents txtMethode As System.Windows.Forms.ComboBox
    Friend WithEvents txtDoes As System.Windows.Forms.ComboBox
    Friend WithEvents DType As System.Windows.Forms.ComboBox
    Friend WithEvents FDName As System.Windows.Forms.ComboBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GEVisitHistory As System.Windows.Forms.TreeView
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DurgName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DrugType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dose As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Method As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Days As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Instructions As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dtreat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PanelTop As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DeleteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPatient As System.Windows.Forms.TextBox
    Friend WithEvents txtDoctor As System.Windows.Forms.TextBox
    Friend WithEvents DtEntryDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents OID As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
