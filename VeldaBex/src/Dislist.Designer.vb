<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dislist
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dislist))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.DataSet1 = New VeldaBex.DataSet1
        Me.DS = New AdminPassControle.OPDDataSet
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.OPDHistoryTableAdapter = New VeldaBex.OPDDataSetTableAdapters.OPDHistoryTableAdapter
        Me.BindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.OpdGEviewTableAdapter = New VeldaBex.OPDDataSetTableAdapters.OpdGEviewTableAdapter
        Me.BindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.OpdSEviewTableAdapter = New VeldaBex.OPDDataSetTableAdapters.OpdSEviewTableAdapter
        Me.BindingSource5 = New System.Windows.Forms.BindingSource(Me.components)
        Me.OpdtreatviewTableAdapter = New VeldaBex.OPDDataSetTableAdapters.opdtreatviewTableAdapter
        Me.BindingSource6 = New System.Windows.Forms.BindingSource(Me.components)
        Me.OpdtreatmentviewTableAdapter = New VeldaBex.OPDDataSetTableAdapters.opdtreatmentviewTableAdapter
        Me.BindingSource7 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DisviewTableAdapter = New VeldaBex.OPDDataSetTableAdapters.DisviewTableAdapter
        Me.AtreatviewsTableAdapter = New VeldaBex.OPDDataSetTableAdapters.AtreatviewsTableAdapter
        Me.BindingSource8 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource9 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DischargeTableAdapter = New VeldaBex.OPDDataSetTableAdapters.DischargeTableAdapter
        Me.BindingSource10 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BedTableAdapter = New VeldaBex.OPDDataSetTableAdapters.BedTableAdapter
        Me.PatientID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PanelBottom = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.PName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.PanelTop = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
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
        Me.phonep = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Entrydate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.DischargeID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AdmitID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OPDID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PatName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AdmitDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DisDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BedID = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTop.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.ImageList1.Images.SetKeyName(13, "Hospital_Bed-icon.png")
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DS
        '
        Me.DS.DataSetName = "OPDDataSet"
        Me.DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "Admitview"
        Me.BindingSource1.DataSource = Me.DS
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "OPDHistory"
        Me.BindingSource2.DataSource = Me.DS
        '
        'OPDHistoryTableAdapter
        '
        Me.OPDHistoryTableAdapter.ClearBeforeFill = True
        '
        'BindingSource3
        '
        Me.BindingSource3.DataMember = "OpdGEview"
        Me.BindingSource3.DataSource = Me.DS
        '
        'OpdGEviewTableAdapter
        '
        Me.OpdGEviewTableAdapter.ClearBeforeFill = True
        '
        'BindingSource4
        '
        Me.BindingSource4.DataMember = "OpdSEview"
        Me.BindingSource4.DataSource = Me.DS
        '
        'OpdSEviewTableAdapter
        '
        Me.OpdSEviewTableAdapter.ClearBeforeFill = True
        '
        'BindingSource5
        '
        Me.BindingSource5.DataMember = "opdtreatview"
        Me.BindingSource5.DataSource = Me.DS
        '
        'OpdtreatviewTableAdapter
        '
        Me.OpdtreatviewTableAdapter.ClearBeforeFill = True
        '
        'BindingSource6
        '
        Me.BindingSource6.DataMember = "opdtreatmentview"
        Me.BindingSource6.DataSource = Me.DS
        '
        'OpdtreatmentviewTableAdapter
        '
        Me.OpdtreatmentviewTableAdapter.ClearBeforeFill = True
        '
        'BindingSource7
        '
        Me.BindingSource7.DataMember = "Disview"
        Me.BindingSource7.DataSource = Me.DS
        '
        'DisviewTableAdapter
        '
        Me.DisviewTableAdapter.ClearBeforeFill = True
        '
        'AtreatviewsTableAdapter
        '
        Me.AtreatviewsTableAdapter.ClearBeforeFill = True
        '
        'BindingSource8
        '
        Me.BindingSource8.DataMember = "Atreatviews"
        Me.BindingSource8.DataSource = Me.DS
        '
        'BindingSource9
        '
        Me.BindingSource9.DataMember = "Discharge"
        Me.BindingSource9.DataSource = Me.DS
        '
        'DischargeTableAdapter
        '
        Me.DischargeTableAdapter.ClearBeforeFill = True
        '
        'BindingSource10
        '
        Me.BindingSource10.DataMember = "Bed"
        Me.BindingSource10.DataSource = Me.DS
        '
        'BedTableAdapter
        '
        Me.BedTableAdapter.ClearBeforeFill = True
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
        Me.Label2.Size = New System.Drawing.Size(144, 22)
        Me.Label2.TabIndex = 1232
        Me.Label2.Text = "Discharge List"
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
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ModifyToolStripButton, Me.DeleteToolStripButton, Me.toolStripSeparator, Me.PrintToolStripButton, Me.ToolStripSeparator3, Me.ToolStripLabel3, Me.ToolStripTextBox2, Me.ToolStripSeparator4, Me.ToolStripLabel1, Me.ToolStripTextBox1, Me.toolStripSeparator1, Me.ToolStripLabel2, Me.ToolStripComboBox1, Me.ToolStripSeparator2, Me.HelpToolStripButton, Me.ToolStripButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 96)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0, 5, 1, 0)
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(850, 40)
        Me.ToolStrip1.TabIndex = 1004
        Me.ToolStrip1.Text = "5"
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
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(200, 35)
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
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(121, 35)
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
        'phonep
        '
        Me.phonep.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.phonep.DataPropertyName = "Phonep"
        Me.phonep.FillWeight = 25.0!
        Me.phonep.HeaderText = "Phone No."
        Me.phonep.Name = "phonep"
        Me.phonep.ReadOnly = True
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
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DischargeID, Me.AdmitID, Me.OPDID, Me.PatName, Me.AdmitDate, Me.DisDate, Me.BedID})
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
        'DischargeID
        '
        Me.DischargeID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DischargeID.DataPropertyName = "DischargeID"
        Me.DischargeID.FillWeight = 10.0!
        Me.DischargeID.HeaderText = "DisID"
        Me.DischargeID.Name = "DischargeID"
        Me.DischargeID.ReadOnly = True
        '
        'AdmitID
        '
        Me.AdmitID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.AdmitID.DataPropertyName = "AdmitID"
        Me.AdmitID.FillWeight = 10.0!
        Me.AdmitID.HeaderText = "AdmitID"
        Me.AdmitID.Name = "AdmitID"
        Me.AdmitID.ReadOnly = True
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
        'PatName
        '
        Me.PatName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PatName.DataPropertyName = "PName"
        Me.PatName.FillWeight = 30.0!
        Me.PatName.HeaderText = "Patent Name"
        Me.PatName.Name = "PatName"
        Me.PatName.ReadOnly = True
        '
        'AdmitDate
        '
        Me.AdmitDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.AdmitDate.DataPropertyName = "AdmitDate"
        Me.AdmitDate.FillWeight = 20.0!
        Me.AdmitDate.HeaderText = "Admit Date"
        Me.AdmitDate.Name = "AdmitDate"
        Me.AdmitDate.ReadOnly = True
        '
        'DisDate
        '
        Me.DisDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DisDate.DataPropertyName = "DisDate"
        Me.DisDate.FillWeight = 20.0!
        Me.DisDate.HeaderText = "Dis Date"
        Me.DisDate.Name = "DisDate"
        Me.DisDate.ReadOnly = True
        '
        'BedID
        '
        Me.BedID.DataPropertyName = "BedID"
        Me.BedID.HeaderText = "BedID"
        Me.BedID.Name = "BedID"
        Me.BedID.ReadOnly = True
        '
        'Dislist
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
        Me.Name = "Dislist"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTop.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DS As AdminPassControle.OPDDataSet
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents OPDHistoryTableAdapter As VeldaBex.OPDDataSetTableAdapters.OPDHistoryTableAdapter
    Friend WithEvents BindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents OpdGEviewTableAdapter As VeldaBex.OPDDataSetTableAdapters.OpdGEviewTableAdapter
    Friend WithEvents BindingSource4 As System.Windows.Forms.BindingSource
    Friend WithEvents OpdSEviewTableAdapter As VeldaBex.OPDDataSetTableAdapters.OpdSEviewTableAdapter
    Friend WithEvents BindingSource5 As System.Windows.Forms.BindingSource
    Friend WithEvents OpdtreatviewTableAdapter As VeldaBex.OPDDataSetTableAdapters.opdtreatviewTableAdapter
    Friend WithEvents BindingSource6 As System.Windows.Forms.BindingSource
    Friend WithEvents OpdtreatmentviewTableAdapter As VeldaBex.OPDDataSetTableAdapters.opdtreatmentviewTableAdapter
    Friend WithEvents BindingSource7 As System.Windows.Forms.BindingSource
    Friend WithEvents DisviewTableAdapter As VeldaBex.OPDDataSetTableAdapters.DisviewTableAdapter
    Friend WithEvents AtreatviewsTableAdapter As VeldaBex.OPDDataSetTableAdapters.AtreatviewsTableAdapter
    Friend WithEvents BindingSource8 As System.Windows.Forms.BindingSource
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents BindingSource9 As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet1 As VeldaBex.DataSet1
    Friend WithEvents DischargeTableAdapter As VeldaBex.OPDDataSetTableAdapters.DischargeTableAdapter
    Friend WithEvents BindingSource10 As System.Windows.Forms.BindingSource
    Friend WithEvents BedTableAdapter As VeldaBex.OPDDataSetTableAdapters.BedTableAdapter
    Friend WithEvents PatientID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents PanelTop As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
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
    Friend WithEvents phonep As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Entrydate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DischargeID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdmitID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OPDID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PatName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdmitDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DisDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BedID As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
