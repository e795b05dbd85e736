<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RoundNotes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RoundNotes))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GEVisitHistory = New System.Windows.Forms.TreeView()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label12 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.DS = New AdminPassControle.OPDDataSet()
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrugsTreatDBBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AtreatDBTableAdapter = New VeldaBex.OPDDataSetTableAdapters.AtreatDBTableAdapter()
        Me.AdrugtreatTableAdapter = New VeldaBex.OPDDataSetTableAdapters.AdrugtreatTableAdapter()
        Me.DocDBTableAdapter = New VeldaBex.OPDDataSetTableAdapters.DocDBTableAdapter()
        Me.BindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TemplateTableAdapter = New AdminPassControle.OPDDataSetTableAdapters.TemplateTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.pdoc = New System.Windows.Forms.Label()
        Me.pn = New System.Windows.Forms.Label()
        Me.OPDIDL = New System.Windows.Forms.Label()
        Me.Lward = New System.Windows.Forms.Label()
        Me.LBED = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.LAID = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.BindingSource5 = New System.Windows.Forms.BindingSource(Me.components)
        Me.APviewTableAdapter = New VeldaBex.OPDDataSetTableAdapters.APviewTableAdapter()
        Me.Dign = New System.Windows.Forms.Label()
        Me.FDrugCategaryTableAdapter = New VeldaBex.OPDDataSetTableAdapters.FDrugCategaryTableAdapter()
        Me.BindingSource6 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.FDDrugHeadTableAdapter = New VeldaBex.OPDDataSetTableAdapters.FDDrugHeadTableAdapter()
        Me.BindingSource7 = New System.Windows.Forms.BindingSource(Me.components)
        Me.FDTDrugTypeTableAdapter = New VeldaBex.OPDDataSetTableAdapters.FDTDrugTypeTableAdapter()
        Me.POP = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanelTop = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PanelBottom = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.General = New System.Windows.Forms.TabPage()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.bttnPeriod = New System.Windows.Forms.Button()
        Me.Tempcombo = New System.Windows.Forms.ComboBox()
        Me.Idoc = New System.Windows.Forms.ComboBox()
        Me.Dnote = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tplan = New System.Windows.Forms.TextBox()
        Me.tgna = New System.Windows.Forms.TextBox()
        Me.tasses = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.texm = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tsym = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Work = New System.Windows.Forms.TabPage()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DurgName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DrugType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dose = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Method = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Days = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Instructions = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Atreat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Instructionse = New System.Windows.Forms.ComboBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Dayse = New System.Windows.Forms.ComboBox()
        Me.FDName = New System.Windows.Forms.ComboBox()
        Me.Methode = New System.Windows.Forms.ComboBox()
        Me.DType = New System.Windows.Forms.ComboBox()
        Me.Dosee = New System.Windows.Forms.ComboBox()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrugsTreatDBBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.POP.SuspendLayout()
        Me.PanelTop.SuspendLayout()
        Me.PanelBottom.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.General.SuspendLayout()
        Me.Work.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GEVisitHistory
        '
        Me.GEVisitHistory.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GEVisitHistory.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GEVisitHistory.ImageIndex = 0
        Me.GEVisitHistory.ImageList = Me.ImageList1
        Me.GEVisitHistory.Location = New System.Drawing.Point(755, 155)
        Me.GEVisitHistory.Name = "GEVisitHistory"
        Me.GEVisitHistory.SelectedImageIndex = 0
        Me.GEVisitHistory.Size = New System.Drawing.Size(269, 119)
        Me.GEVisitHistory.TabIndex = 24
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Stethoscope.png")
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(713, 108)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(33, 15)
        Me.Label12.TabIndex = 1012
        Me.Label12.Text = "Date"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(755, 104)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(269, 22)
        Me.DateTimePicker1.TabIndex = 23
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(97, 8)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(84, 23)
        Me.Button5.TabIndex = 24
        Me.Button5.Tag = ""
        Me.Button5.Text = "NEW"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(9, 8)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(82, 23)
        Me.Button8.TabIndex = 23
        Me.Button8.Text = "Print"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Location = New System.Drawing.Point(940, 8)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(84, 23)
        Me.Button2.TabIndex = 22
        Me.Button2.Text = "Close"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Location = New System.Drawing.Point(850, 8)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(84, 23)
        Me.Button3.TabIndex = 21
        Me.Button3.Text = "Save"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'DS
        '
        Me.DS.DataSetName = "OPDDataSet"
        Me.DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "AtreatDB"
        Me.BindingSource2.DataSource = Me.DS
        '
        'BindingSource3
        '
        Me.BindingSource3.DataMember = "Adrugtreat"
        Me.BindingSource3.DataSource = Me.DS
        '
        'DrugsTreatDBBindingSource
        '
        Me.DrugsTreatDBBindingSource.DataMember = "Adrugtreat"
        Me.DrugsTreatDBBindingSource.DataSource = Me.DS
        '
        'AtreatDBTableAdapter
        '
        Me.AtreatDBTableAdapter.ClearBeforeFill = True
        '
        'AdrugtreatTableAdapter
        '
        Me.AdrugtreatTableAdapter.ClearBeforeFill = True
        '
        'DocDBTableAdapter
        '
        Me.DocDBTableAdapter.ClearBeforeFill = True
        '
        'BindingSource4
        '
        Me.BindingSource4.DataMember = "Template"
        Me.BindingSource4.DataSource = Me.DS
        '
        'TemplateTableAdapter
        '
        Me.TemplateTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(642, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 15)
        Me.Label1.TabIndex = 1059
        Me.Label1.Text = "Doctor Incharge :"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(6, 249)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(62, 15)
        Me.Label15.TabIndex = 1058
        Me.Label15.Text = "Dignosis :"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(6, 113)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 15)
        Me.Label16.TabIndex = 1056
        Me.Label16.Text = "OPD No."
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(6, 139)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(46, 15)
        Me.Label17.TabIndex = 1057
        Me.Label17.Text = "Name :"
        '
        'pdoc
        '
        Me.pdoc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pdoc.AutoSize = True
        Me.pdoc.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pdoc.ForeColor = System.Drawing.Color.Black
        Me.pdoc.Location = New System.Drawing.Point(752, 72)
        Me.pdoc.Name = "pdoc"
        Me.pdoc.Size = New System.Drawing.Size(21, 15)
        Me.pdoc.TabIndex = 1052
        Me.pdoc.Text = "01"
        '
        'pn
        '
        Me.pn.AutoSize = True
        Me.pn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pn.ForeColor = System.Drawing.Color.Green
        Me.pn.Location = New System.Drawing.Point(90, 139)
        Me.pn.Name = "pn"
        Me.pn.Size = New System.Drawing.Size(21, 15)
        Me.pn.TabIndex = 1054
        Me.pn.Text = "01"
        '
        'OPDIDL
        '
        Me.OPDIDL.AutoSize = True
        Me.OPDIDL.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPDIDL.ForeColor = System.Drawing.Color.Maroon
        Me.OPDIDL.Location = New System.Drawing.Point(90, 113)
        Me.OPDIDL.Name = "OPDIDL"
        Me.OPDIDL.Size = New System.Drawing.Size(21, 15)
        Me.OPDIDL.TabIndex = 1053
        Me.OPDIDL.Text = "01"
        '
        'Lward
        '
        Me.Lward.AutoSize = True
        Me.Lward.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lward.ForeColor = System.Drawing.Color.Maroon
        Me.Lward.Location = New System.Drawing.Point(90, 219)
        Me.Lward.Name = "Lward"
        Me.Lward.Size = New System.Drawing.Size(21, 15)
        Me.Lward.TabIndex = 1051
        Me.Lward.Text = "01"
        '
        'LBED
        '
        Me.LBED.AutoSize = True
        Me.LBED.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBED.ForeColor = System.Drawing.Color.Green
        Me.LBED.Location = New System.Drawing.Point(90, 193)
        Me.LBED.Name = "LBED"
        Me.LBED.Size = New System.Drawing.Size(21, 15)
        Me.LBED.TabIndex = 1052
        Me.LBED.Text = "01"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(6, 219)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(57, 15)
        Me.Label21.TabIndex = 1060
        Me.Label21.Text = "In Ward :"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(6, 193)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(49, 15)
        Me.Label22.TabIndex = 1059
        Me.Label22.Text = "Bed ID :"
        '
        'LAID
        '
        Me.LAID.AutoSize = True
        Me.LAID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAID.ForeColor = System.Drawing.Color.Maroon
        Me.LAID.Location = New System.Drawing.Point(90, 165)
        Me.LAID.Name = "LAID"
        Me.LAID.Size = New System.Drawing.Size(21, 15)
        Me.LAID.TabIndex = 1053
        Me.LAID.Text = "01"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(6, 165)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(57, 15)
        Me.Label24.TabIndex = 1056
        Me.Label24.Text = "Admit ID."
        '
        'BindingSource5
        '
        Me.BindingSource5.DataMember = "APview"
        Me.BindingSource5.DataSource = Me.DS
        '
        'APviewTableAdapter
        '
        Me.APviewTableAdapter.ClearBeforeFill = True
        '
        'Dign
        '
        Me.Dign.AutoSize = True
        Me.Dign.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dign.ForeColor = System.Drawing.Color.Green
        Me.Dign.Location = New System.Drawing.Point(90, 249)
        Me.Dign.Name = "Dign"
        Me.Dign.Size = New System.Drawing.Size(21, 15)
        Me.Dign.TabIndex = 1054
        Me.Dign.Text = "01"
        '
        'FDrugCategaryTableAdapter
        '
        Me.FDrugCategaryTableAdapter.ClearBeforeFill = True
        '
        'BindingSource6
        '
        Me.BindingSource6.DataMember = "FDrugCategary"
        Me.BindingSource6.DataSource = Me.DS
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "FK_FDDrugHead_FDrugCategary"
        '
        'FDDrugHeadTableAdapter
        '
        Me.FDDrugHeadTableAdapter.ClearBeforeFill = True
        '
        'BindingSource7
        '
        Me.BindingSource7.DataMember = "FK_FDTDrugType_FDDrugHead"
        '
        'FDTDrugTypeTableAdapter
        '
        Me.FDTDrugTypeTableAdapter.ClearBeforeFill = True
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
        'PanelTop
        '
        Me.PanelTop.BackColor = System.Drawing.Color.Transparent
        Me.PanelTop.Controls.Add(Me.Label3)
        Me.PanelTop.Controls.Add(Me.Label26)
        Me.PanelTop.Controls.Add(Me.Label16)
        Me.PanelTop.Controls.Add(Me.DateTimePicker1)
        Me.PanelTop.Controls.Add(Me.Label12)
        Me.PanelTop.Controls.Add(Me.GEVisitHistory)
        Me.PanelTop.Controls.Add(Me.Label18)
        Me.PanelTop.Controls.Add(Me.OPDIDL)
        Me.PanelTop.Controls.Add(Me.pn)
        Me.PanelTop.Controls.Add(Me.Label22)
        Me.PanelTop.Controls.Add(Me.Dign)
        Me.PanelTop.Controls.Add(Me.Label21)
        Me.PanelTop.Controls.Add(Me.LAID)
        Me.PanelTop.Controls.Add(Me.Label1)
        Me.PanelTop.Controls.Add(Me.Label15)
        Me.PanelTop.Controls.Add(Me.Label24)
        Me.PanelTop.Controls.Add(Me.pdoc)
        Me.PanelTop.Controls.Add(Me.Lward)
        Me.PanelTop.Controls.Add(Me.LBED)
        Me.PanelTop.Controls.Add(Me.Label17)
        Me.PanelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTop.Location = New System.Drawing.Point(0, 0)
        Me.PanelTop.Name = "PanelTop"
        Me.PanelTop.Size = New System.Drawing.Size(1036, 289)
        Me.PanelTop.TabIndex = 1286
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.Location = New System.Drawing.Point(921, 134)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 15)
        Me.Label3.TabIndex = 1282
        Me.Label3.Text = "Previous History:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label26.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(3, 72)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(116, 22)
        Me.Label26.TabIndex = 1234
        Me.Label26.Text = "Round Visit"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.DarkRed
        Me.Label18.Location = New System.Drawing.Point(501, 249)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(248, 25)
        Me.Label18.TabIndex = 1065
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelBottom
        '
        Me.PanelBottom.Controls.Add(Me.Button8)
        Me.PanelBottom.Controls.Add(Me.Button2)
        Me.PanelBottom.Controls.Add(Me.Button3)
        Me.PanelBottom.Controls.Add(Me.Button5)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Location = New System.Drawing.Point(0, 657)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(1036, 43)
        Me.PanelBottom.TabIndex = 1287
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.General)
        Me.TabControl1.Controls.Add(Me.Work)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 289)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1036, 368)
        Me.TabControl1.TabIndex = 11
        '
        'General
        '
        Me.General.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.General.Controls.Add(Me.Button4)
        Me.General.Controls.Add(Me.bttnPeriod)
        Me.General.Controls.Add(Me.Tempcombo)
        Me.General.Controls.Add(Me.Idoc)
        Me.General.Controls.Add(Me.Dnote)
        Me.General.Controls.Add(Me.Label6)
        Me.General.Controls.Add(Me.Label9)
        Me.General.Controls.Add(Me.Label4)
        Me.General.Controls.Add(Me.tplan)
        Me.General.Controls.Add(Me.tgna)
        Me.General.Controls.Add(Me.tasses)
        Me.General.Controls.Add(Me.Label10)
        Me.General.Controls.Add(Me.Label8)
        Me.General.Controls.Add(Me.texm)
        Me.General.Controls.Add(Me.Label7)
        Me.General.Controls.Add(Me.Label11)
        Me.General.Controls.Add(Me.tsym)
        Me.General.Controls.Add(Me.Label5)
        Me.General.Controls.Add(Me.Label14)
        Me.General.Location = New System.Drawing.Point(4, 22)
        Me.General.Name = "General"
        Me.General.Padding = New System.Windows.Forms.Padding(3)
        Me.General.Size = New System.Drawing.Size(1028, 342)
        Me.General.TabIndex = 0
        Me.General.Text = "Round Notes             "
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.Location = New System.Drawing.Point(972, 29)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(22, 23)
        Me.Button4.TabIndex = 4
        Me.Button4.UseVisualStyleBackColor = True
        '
        'bttnPeriod
        '
        Me.bttnPeriod.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bttnPeriod.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bttnPeriod.Image = My.Resources.Resources.FirstAidKit
        Me.bttnPeriod.Location = New System.Drawing.Point(946, 29)
        Me.bttnPeriod.Name = "bttnPeriod"
        Me.bttnPeriod.Size = New System.Drawing.Size(22, 23)
        Me.bttnPeriod.TabIndex = 3
        Me.bttnPeriod.TabStop = False
        Me.bttnPeriod.UseVisualStyleBackColor = True
        '
        'Tempcombo
        '
        Me.Tempcombo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tempcombo.DataSource = Me.BindingSource4
        Me.Tempcombo.DisplayMember = "TemplateName"
        Me.Tempcombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Tempcombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tempcombo.FormattingEnabled = True
        Me.Tempcombo.Location = New System.Drawing.Point(718, 26)
        Me.Tempcombo.Name = "Tempcombo"
        Me.Tempcombo.Size = New System.Drawing.Size(222, 24)
        Me.Tempcombo.TabIndex = 2
        Me.Tempcombo.ValueMember = "TemplateID"
        '
        'Idoc
        '
        Me.Idoc.DataSource = Me.DS.DocDB
        Me.Idoc.DisplayMember = "DocName"
        Me.Idoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Idoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Idoc.FormattingEnabled = True
        Me.Idoc.Location = New System.Drawing.Point(103, 29)
        Me.Idoc.Name = "Idoc"
        Me.Idoc.Size = New System.Drawing.Size(276, 24)
        Me.Idoc.TabIndex = 1
        Me.Idoc.ValueMember = "DoctID"
        '
        'Dnote
        '
        Me.Dnote.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dnote.Location = New System.Drawing.Point(718, 207)
        Me.Dnote.Multiline = True
        Me.Dnote.Name = "Dnote"
        Me.Dnote.Size = New System.Drawing.Size(276, 65)
        Me.Dnote.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(16, 154)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 15)
        Me.Label6.TabIndex = 332
        Me.Label6.Text = "Advise   :"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(16, 208)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 15)
        Me.Label9.TabIndex = 332
        Me.Label9.Text = "Plan  :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(16, 139)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 15)
        Me.Label4.TabIndex = 332
        Me.Label4.Text = "General"
        '
        'tplan
        '
        Me.tplan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tplan.Location = New System.Drawing.Point(103, 207)
        Me.tplan.Multiline = True
        Me.tplan.Name = "tplan"
        Me.tplan.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tplan.Size = New System.Drawing.Size(276, 65)
        Me.tplan.TabIndex = 9
        '
        'tgna
        '
        Me.tgna.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tgna.Location = New System.Drawing.Point(103, 136)
        Me.tgna.Multiline = True
        Me.tgna.Name = "tgna"
        Me.tgna.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tgna.Size = New System.Drawing.Size(276, 65)
        Me.tgna.TabIndex = 7
        '
        'tasses
        '
        Me.tasses.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tasses.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tasses.Location = New System.Drawing.Point(718, 136)
        Me.tasses.Multiline = True
        Me.tasses.Name = "tasses"
        Me.tasses.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tasses.Size = New System.Drawing.Size(276, 65)
        Me.tasses.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(667, 208)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 15)
        Me.Label10.TabIndex = 332
        Me.Label10.Text = "Note :"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(621, 139)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(91, 15)
        Me.Label8.TabIndex = 332
        Me.Label8.Text = "Assessment :"
        '
        'texm
        '
        Me.texm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.texm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texm.Location = New System.Drawing.Point(718, 65)
        Me.texm.Multiline = True
        Me.texm.Name = "texm"
        Me.texm.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.texm.Size = New System.Drawing.Size(276, 65)
        Me.texm.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(617, 68)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(95, 15)
        Me.Label7.TabIndex = 332
        Me.Label7.Text = "Examination :"
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(604, 29)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(108, 15)
        Me.Label11.TabIndex = 332
        Me.Label11.Text = "From Template:"
        '
        'tsym
        '
        Me.tsym.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsym.Location = New System.Drawing.Point(103, 65)
        Me.tsym.Multiline = True
        Me.tsym.Name = "tsym"
        Me.tsym.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tsym.Size = New System.Drawing.Size(276, 65)
        Me.tsym.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(11, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 15)
        Me.Label5.TabIndex = 332
        Me.Label5.Text = "Doc Name :"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(16, 68)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(81, 15)
        Me.Label14.TabIndex = 332
        Me.Label14.Text = "Symptoms :"
        '
        'Work
        '
        Me.Work.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Work.Controls.Add(Me.DataGridView1)
        Me.Work.Controls.Add(Me.Panel1)
        Me.Work.Location = New System.Drawing.Point(4, 22)
        Me.Work.Name = "Work"
        Me.Work.Padding = New System.Windows.Forms.Padding(3)
        Me.Work.Size = New System.Drawing.Size(1028, 342)
        Me.Work.TabIndex = 2
        Me.Work.Text = "Medication                   "
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DurgName, Me.DrugType, Me.Dose, Me.Method, Me.Days, Me.Instructions, Me.Atreat})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.GridColor = System.Drawing.Color.LightBlue
        Me.DataGridView1.Location = New System.Drawing.Point(3, 103)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1022, 236)
        Me.DataGridView1.TabIndex = 1071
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
        'Atreat
        '
        Me.Atreat.DataPropertyName = "Atreat"
        Me.Atreat.HeaderText = "TID"
        Me.Atreat.Name = "Atreat"
        Me.Atreat.ReadOnly = True
        Me.Atreat.Visible = False
        Me.Atreat.Width = 5
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Instructionse)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Dayse)
        Me.Panel1.Controls.Add(Me.FDName)
        Me.Panel1.Controls.Add(Me.Methode)
        Me.Panel1.Controls.Add(Me.DType)
        Me.Panel1.Controls.Add(Me.Dosee)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1022, 100)
        Me.Panel1.TabIndex = 1070
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(0, 12)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(111, 15)
        Me.Label20.TabIndex = 1068
        Me.Label20.Text = "Drug By Categary :"
        '
        'Instructionse
        '
        Me.Instructionse.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Instructionse.DataSource = Me.BindingSource7
        Me.Instructionse.DisplayMember = "Instruction"
        Me.Instructionse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Instructionse.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Instructionse.FormattingEnabled = True
        Me.Instructionse.Location = New System.Drawing.Point(817, 39)
        Me.Instructionse.Name = "Instructionse"
        Me.Instructionse.Size = New System.Drawing.Size(193, 24)
        Me.Instructionse.TabIndex = 18
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(934, 69)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(76, 25)
        Me.Button6.TabIndex = 20
        Me.Button6.Text = "Remove"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(852, 69)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(76, 25)
        Me.Button7.TabIndex = 19
        Me.Button7.Text = "Add"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox1.DataSource = Me.BindingSource6
        Me.ComboBox1.DisplayMember = "Categary"
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(114, 9)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(333, 24)
        Me.ComboBox1.TabIndex = 12
        Me.ComboBox1.ValueMember = "Categary"
        '
        'Dayse
        '
        Me.Dayse.DataSource = Me.BindingSource7
        Me.Dayse.DisplayMember = "Days"
        Me.Dayse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Dayse.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dayse.FormattingEnabled = True
        Me.Dayse.Location = New System.Drawing.Point(722, 39)
        Me.Dayse.Name = "Dayse"
        Me.Dayse.Size = New System.Drawing.Size(89, 24)
        Me.Dayse.TabIndex = 17
        '
        'FDName
        '
        Me.FDName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.FDName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.FDName.DataSource = Me.BindingSource1
        Me.FDName.DisplayMember = "DrugName"
        Me.FDName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FDName.FormattingEnabled = True
        Me.FDName.Location = New System.Drawing.Point(0, 39)
        Me.FDName.Name = "FDName"
        Me.FDName.Size = New System.Drawing.Size(205, 24)
        Me.FDName.TabIndex = 13
        Me.FDName.ValueMember = "DrugID"
        '
        'Methode
        '
        Me.Methode.DataSource = Me.BindingSource7
        Me.Methode.DisplayMember = "Method"
        Me.Methode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Methode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Methode.FormattingEnabled = True
        Me.Methode.Location = New System.Drawing.Point(513, 39)
        Me.Methode.Name = "Methode"
        Me.Methode.Size = New System.Drawing.Size(203, 24)
        Me.Methode.TabIndex = 16
        '
        'DType
        '
        Me.DType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.DType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.DType.DataSource = Me.BindingSource7
        Me.DType.DisplayMember = "DrugName"
        Me.DType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DType.FormattingEnabled = True
        Me.DType.Location = New System.Drawing.Point(214, 39)
        Me.DType.Name = "DType"
        Me.DType.Size = New System.Drawing.Size(195, 24)
        Me.DType.TabIndex = 14
        '
        'Dosee
        '
        Me.Dosee.DataSource = Me.BindingSource7
        Me.Dosee.DisplayMember = "Dose"
        Me.Dosee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Dosee.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dosee.FormattingEnabled = True
        Me.Dosee.Location = New System.Drawing.Point(415, 39)
        Me.Dosee.Name = "Dosee"
        Me.Dosee.Size = New System.Drawing.Size(92, 24)
        Me.Dosee.TabIndex = 15
        '
        'RoundNotes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.BG02
        Me.ClientSize = New System.Drawing.Size(1036, 700)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PanelBottom)
        Me.Controls.Add(Me.PanelTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RoundNotes"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Patient History"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrugsTreatDBBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.POP.ResumeLayout(False)
        Me.PanelTop.ResumeLayout(False)
        Me.PanelTop.PerformLayout()
        Me.PanelBottom.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.General.ResumeLayout(False)
        Me.General.PerformLayout()
        Me.Work.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GEVisitHistory As System.Windows.Forms.TreeView
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents DS As AdminPassControle.OPDDataSet
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents DrugsTreatDBBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AtreatDBTableAdapter As VeldaBex.OPDDataSetTableAdapters.AtreatDBTableAdapter
    Friend WithEvents AdrugtreatTableAdapter As VeldaBex.OPDDataSetTableAdapters.AdrugtreatTableAdapter
    Friend WithEvents DocDBTableAdapter As VeldaBex.OPDDataSetTableAdapters.DocDBTableAdapter
    Friend WithEvents BindingSource4 As System.Windows.Forms.BindingSource
    Friend WithEvents TemplateTableAdapter As AdminPassControle.OPDDataSetTableAdapters.TemplateTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents pdoc As System.Windows.Forms.Label
    Friend WithEvents pn As System.Windows.Forms.Label
    Friend WithEvents OPDIDL As System.Windows.Forms.Label
    Friend WithEvents Lward As System.Windows.Forms.Label
    Friend WithEvents LBED As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents LAID As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents BindingSource5 As System.Windows.Forms.BindingSource
    Friend WithEvents APviewTableAdapter As VeldaBex.OPDDataSetTableAdapters.APviewTableAdapter
    Friend WithEvents Dign As System.Windows.Forms.Label
    Friend WithEvents FDrugCategaryTableAdapter As VeldaBex.OPDDataSetTableAdapters.FDrugCategaryTableAdapter
    Friend WithEvents BindingSource6 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents FDDrugHeadTableAdapter As VeldaBex.OPDDataSetTableAdapters.FDDrugHeadTableAdapter
    Friend WithEvents BindingSource7 As System.Windows.Forms.BindingSource
    Friend WithEvents FDTDrugTypeTableAdapter As VeldaBex.OPDDataSetTableAdapters.FDTDrugTypeTableAdapter
    Friend WithEvents POP As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PanelTop As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents General As System.Windows.Forms.TabPage
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Private WithEvents bttnPeriod As System.Windows.Forms.Button
    Friend WithEvents Tempcombo As System.Windows.Forms.ComboBox
    Friend WithEvents Idoc As System.Windows.Forms.ComboBox
    Friend WithEvents Dnote As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tplan As System.Windows.Forms.TextBox
    Friend WithEvents tgna As System.Windows.Forms.TextBox
    Friend WithEvents tasses As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents texm As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents tsym As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Work As System.Windows.Forms.TabPage
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Instructionse As System.Windows.Forms.ComboBox
    Friend WithEvents Dayse As System.Windows.Forms.ComboBox
    Friend WithEvents Methode As System.Windows.Forms.ComboBox
    Friend WithEvents Dosee As System.Windows.Forms.ComboBox
    Friend WithEvents DType As System.Windows.Forms.ComboBox
    Friend WithEvents FDName As System.Windows.Forms.ComboBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DurgName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DrugType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dose As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Method As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Days As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Instructions As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Atreat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
End Class
