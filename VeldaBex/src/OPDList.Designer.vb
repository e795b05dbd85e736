<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OPDList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OPDList))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.phonep = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PatientID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PanelBottom = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.PanelTop = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ModifyToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.DeleteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.Entrydate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.OPDID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Edate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PatName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DocName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AdmitDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DisDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AdmitID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS = New AdminPassControle.OPDDataSet
        Me.OpdGEviewTableAdapter = New VeldaBex.OPDDataSetTableAdapters.OpdGEviewTableAdapter
        Me.BindingSource5 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource7 = New System.Windows.Forms.BindingSource(Me.components)
        Me.OpdtreatmentviewTableAdapter = New VeldaBex.OPDDataSetTableAdapters.opdtreatmentviewTableAdapter
        Me.BindingSource6 = New System.Windows.Forms.BindingSource(Me.components)
        Me.OpdSEviewTableAdapter = New VeldaBex.OPDDataSetTableAdapters.OpdSEviewTableAdapter
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.OPDHistoryTableAdapter = New VeldaBex.OPDDataSetTableAdapters.OPDHistoryTableAdapter
        Me.OPDDisTableAdapter = New VeldaBex.OPDDataSetTableAdapters.OPDDisTableAdapter
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.OPDDBTableAdapter = New VeldaBex.OPDDataSetTableAdapters.OPDDBTableAdapter
        Me.OpdtreatviewTableAdapter = New VeldaBex.OPDDataSetTableAdapters.opdtreatviewTableAdapter
        Me.OpdDisTableAdapter1 = New VeldaBex.OPDDataSetTableAdapters.OPDDisTableAdapter
        Me.BindingSource8 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MedicalRecordTableAdapter = New AdminPassControle.OPDDataSetTableAdapters.MedicalRecordTableAdapter
        Me.PanelTop.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'phonep
        '
        Me.phonep.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.phonep.DataPropertyName = "Phonep"
        Me.phonep.FillWeight = 25.0!
        Me.phonep.HeaderText = "Phone No."
        Me.phonep.Name = "phonep"
        Me.phonep.ReadOnly = True
        '
        'PName
        '
        Me.PName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PName.DataPropertyName = "PName"
        Me.PName.FillWeight = 35.0!
        Me.PName.HeaderText = "Patent Name"
        Me.PName.Name = "PName"
        Me.PName.ReadOnly = True
        '
        'PatientID
        '
        Me.PatientID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PatientID.DataPropertyName = "PatientID"
        Me.PatientID.FillWeight = 15.0!
        Me.PatientID.HeaderText = "PatientID"
        Me.PatientID.Name = "PatientID"
        Me.PatientID.ReadOnly = True
        '
        'PanelBottom
        '
        Me.PanelBottom.BackgroundImage = My.Resources.Resources._100
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Location = New System.Drawing.Point(0, 517)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(850, 33)
        Me.PanelBottom.TabIndex = 1233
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
        Me.Label2.Size = New System.Drawing.Size(91, 22)
        Me.Label2.TabIndex = 1232
        Me.Label2.Text = "OPD List"
        '
        'PanelTop
        '
        Me.PanelTop.BackColor = System.Drawing.Color.Transparent
        Me.PanelTop.Controls.Add(Me.ToolStrip1)
        Me.PanelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTop.Location = New System.Drawing.Point(0, 0)
        Me.PanelTop.Name = "PanelTop"
        Me.PanelTop.Size = New System.Drawing.Size(850, 136)
        Me.PanelTop.TabIndex = 1231
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.menu
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButton, Me.ModifyToolStripButton, Me.DeleteToolStripButton, Me.toolStripSeparator, Me.PrintToolStripButton, Me.ToolStripSeparator3, Me.ToolStripLabel3, Me.ToolStripTextBox2, Me.ToolStripSeparator4, Me.ToolStripLabel1, Me.ToolStripTextBox1, Me.toolStripSeparator1, Me.ToolStripLabel2, Me.ToolStripComboBox1, Me.ToolStripSeparator2, Me.HelpToolStripButton, Me.ToolStripButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 96)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0, 5, 1, 0)
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(850, 40)
        Me.ToolStrip1.TabIndex = 1005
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
        'ModifyToolStripButton
        '
        Me.ModifyToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ModifyToolStripButton.Image = CType(resources.GetObject("ModifyToolStripButton.Image"), System.Drawing.Image)
        Me.ModifyToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ModifyToolStripButton.Name = "ModifyToolStripButton"
        Me.ModifyToolStripButton.Size = New System.Drawing.Size(23, 32)
        Me.ModifyToolStripButton.Text = "Modify"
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
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(79, 32)
        Me.ToolStripLabel3.Text = "Search by ID:"
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTextBox2.MaxLength = 10
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(100, 35)
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 35)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(101, 32)
        Me.ToolStripLabel1.Text = "Search by Name:"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(150, 35)
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(6, 35)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(29, 32)
        Me.ToolStripLabel2.Text = "Sort"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.ToolStripComboBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"(ALL)", "Ascending", "Descending"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(100, 35)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 35)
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
        'Entrydate
        '
        Me.Entrydate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Entrydate.DataPropertyName = "Entrydate"
        Me.Entrydate.FillWeight = 25.0!
        Me.Entrydate.HeaderText = "Registration Date"
        Me.Entrydate.Name = "Entrydate"
        Me.Entrydate.ReadOnly = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "patient.gif")
        Me.ImageList1.Images.SetKeyName(1, "briefcase.png")
        Me.ImageList1.Images.SetKeyName(2, "Stethoscope.png")
        Me.ImageList1.Images.SetKeyName(3, "tool_timer.png")
        Me.ImageList1.Images.SetKeyName(4, "RerunQualityControl.png")
        Me.ImageList1.Images.SetKeyName(5, "TestTubes.png")
        Me.ImageList1.Images.SetKeyName(6, "Pills.png")
        Me.ImageList1.Images.SetKeyName(7, "DefinedParameters.png")
        Me.ImageList1.Images.SetKeyName(8, "Calendar.png")
        Me.ImageList1.Images.SetKeyName(9, "Edit.png")
        Me.ImageList1.Images.SetKeyName(10, "find.png")
        Me.ImageList1.Images.SetKeyName(11, "XRay.png")
        Me.ImageList1.Images.SetKeyName(12, "FirstAidKit.png")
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
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OPDID, Me.Edate, Me.PatName, Me.DocName, Me.AdmitDate, Me.DisDate, Me.AdmitID})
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
        Me.DataGridView1.Location = New System.Drawing.Point(0, 136)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(850, 381)
        Me.DataGridView1.TabIndex = 1234
        '
        'OPDID
        '
        Me.OPDID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.OPDID.DataPropertyName = "OPDID"
        Me.OPDID.FillWeight = 10.0!
        Me.OPDID.HeaderText = "OPDID"
        Me.OPDID.Name = "OPDID"
        Me.OPDID.ReadOnly = True
        '
        'Edate
        '
        Me.Edate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Edate.DataPropertyName = "Edate"
        Me.Edate.FillWeight = 15.0!
        Me.Edate.HeaderText = "OPD Date"
        Me.Edate.Name = "Edate"
        Me.Edate.ReadOnly = True
        '
        'PatName
        '
        Me.PatName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PatName.DataPropertyName = "PName"
        Me.PatName.FillWeight = 25.0!
        Me.PatName.HeaderText = "Patent Name"
        Me.PatName.Name = "PatName"
        Me.PatName.ReadOnly = True
        '
        'DocName
        '
        Me.DocName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DocName.DataPropertyName = "DocName"
        Me.DocName.FillWeight = 20.0!
        Me.DocName.HeaderText = "Doc Incharge"
        Me.DocName.Name = "DocName"
        Me.DocName.ReadOnly = True
        '
        'AdmitDate
        '
        Me.AdmitDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.AdmitDate.DataPropertyName = "AdmitDate"
        Me.AdmitDate.FillWeight = 15.0!
        Me.AdmitDate.HeaderText = "Admit Date"
        Me.AdmitDate.Name = "AdmitDate"
        Me.AdmitDate.ReadOnly = True
        '
        'DisDate
        '
        Me.DisDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DisDate.DataPropertyName = "DisDate"
        Me.DisDate.FillWeight = 15.0!
        Me.DisDate.HeaderText = "Discharge"
        Me.DisDate.Name = "DisDate"
        Me.DisDate.ReadOnly = True
        '
        'AdmitID
        '
        Me.AdmitID.DataPropertyName = "AdmitID"
        Me.AdmitID.HeaderText = "AdmitID"
        Me.AdmitID.Name = "AdmitID"
        Me.AdmitID.ReadOnly = True
        Me.AdmitID.Visible = False
        '
        'BindingSource4
        '
        Me.BindingSource4.DataMember = "OpdGEview"
        Me.BindingSource4.DataSource = Me.DS
        '
        'DS
        '
        Me.DS.DataSetName = "OPDDataSet"
        Me.DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OpdGEviewTableAdapter
        '
        Me.OpdGEviewTableAdapter.ClearBeforeFill = True
        '
        'BindingSource5
        '
        Me.BindingSource5.DataMember = "OpdSEview"
        Me.BindingSource5.DataSource = Me.DS
        '
        'BindingSource7
        '
        Me.BindingSource7.DataMember = "opdtreatview"
        Me.BindingSource7.DataSource = Me.DS
        '
        'OpdtreatmentviewTableAdapter
        '
        Me.OpdtreatmentviewTableAdapter.ClearBeforeFill = True
        '
        'BindingSource6
        '
        Me.BindingSource6.DataMember = "opdtreatmentview"
        Me.BindingSource6.DataSource = Me.DS
        '
        'OpdSEviewTableAdapter
        '
        Me.OpdSEviewTableAdapter.ClearBeforeFill = True
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "OPDDis"
        Me.BindingSource1.DataSource = Me.DS
        '
        'OPDHistoryTableAdapter
        '
        Me.OPDHistoryTableAdapter.ClearBeforeFill = True
        '
        'OPDDisTableAdapter
        '
        Me.OPDDisTableAdapter.ClearBeforeFill = True
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "OPDDB"
        Me.BindingSource2.DataSource = Me.DS
        '
        'BindingSource3
        '
        Me.BindingSource3.DataMember = "OPDHistory"
        Me.BindingSource3.DataSource = Me.DS
        '
        'OPDDBTableAdapter
        '
        Me.OPDDBTableAdapter.ClearBeforeFill = True
        '
        'OpdtreatviewTableAdapter
        '
        Me.OpdtreatviewTableAdapter.ClearBeforeFill = True
        '
        'OpdDisTableAdapter1
        '
        Me.OpdDisTableAdapter1.ClearBeforeFill = True
        '
        'BindingSource8
        '
        Me.BindingSource8.DataMember = "MedicalRecord"
        Me.BindingSource8.DataSource = Me.DS
        '
        'MedicalRecordTableAdapter
        '
        Me.MedicalRecordTableAdapter.ClearBeforeFill = True
        '
        'OPDList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.BG03
        Me.ClientSize = New System.Drawing.Size(850, 550)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.PanelBottom)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PanelTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "OPDList"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.PanelTop.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents phonep As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PatientID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PanelTop As System.Windows.Forms.Panel
    Friend WithEvents Entrydate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BindingSource4 As System.Windows.Forms.BindingSource
    Friend WithEvents DS As AdminPassControle.OPDDataSet
    Friend WithEvents OpdGEviewTableAdapter As VeldaBex.OPDDataSetTableAdapters.OpdGEviewTableAdapter
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents BindingSource5 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource7 As System.Windows.Forms.BindingSource
    Friend WithEvents OpdtreatmentviewTableAdapter As VeldaBex.OPDDataSetTableAdapters.opdtreatmentviewTableAdapter
    Friend WithEvents BindingSource6 As System.Windows.Forms.BindingSource
    Friend WithEvents OpdSEviewTableAdapter As VeldaBex.OPDDataSetTableAdapters.OpdSEviewTableAdapter
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents OPDHistoryTableAdapter As VeldaBex.OPDDataSetTableAdapters.OPDHistoryTableAdapter
    Friend WithEvents OPDDisTableAdapter As VeldaBex.OPDDataSetTableAdapters.OPDDisTableAdapter
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents OPDDBTableAdapter As VeldaBex.OPDDataSetTableAdapters.OPDDBTableAdapter
    Friend WithEvents OpdtreatviewTableAdapter As VeldaBex.OPDDataSetTableAdapters.opdtreatviewTableAdapter
    Friend WithEvents OpdDisTableAdapter1 As VeldaBex.OPDDataSetTableAdapters.OPDDisTableAdapter
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ModifyToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DeleteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents OPDID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Edate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PatName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DocName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdmitDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DisDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdmitID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BindingSource8 As System.Windows.Forms.BindingSource
    Friend WithEvents MedicalRecordTableAdapter As AdminPassControle.OPDDataSetTableAdapters.MedicalRecordTableAdapter

End Class
