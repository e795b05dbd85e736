<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LabTests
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LabTests))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Tnote = New System.Windows.Forms.TextBox
        Me.FHdesignFTdesignBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS = New AdminPassControle.OPDDataSet
        Me.FHdesignTableAdapter = New VeldaBex.OPDDataSetTableAdapters.FHdesignTableAdapter
        Me.FTdesignTableAdapter = New VeldaBex.OPDDataSetTableAdapters.FTdesignTableAdapter
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvLABTableAdapter = New VeldaBex.OPDDataSetTableAdapters.InvLABTableAdapter
        Me.BindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabparticularsTableAdapter = New VeldaBex.OPDDataSetTableAdapters.LabparticularsTableAdapter
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button2 = New System.Windows.Forms.Button
        Me.PviewTableAdapter = New VeldaBex.OPDDataSetTableAdapters.PviewTableAdapter
        Me.PB = New System.Windows.Forms.BindingSource(Me.components)
        Me.POP = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabTemplateTableAdapter = New AdminPassControle.OPDDataSetTableAdapters.LabTemplateTableAdapter
        Me.PanelTop = New System.Windows.Forms.Panel
        Me.Label10 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.bttnPeriod = New System.Windows.Forms.Button
        Me.CMBName = New System.Windows.Forms.ComboBox
        Me.cmbSubtest = New System.Windows.Forms.ComboBox
        Me.cmbTestHead = New System.Windows.Forms.ComboBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.LAddress = New System.Windows.Forms.TextBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.Result = New System.Windows.Forms.TextBox
        Me.Lcity = New System.Windows.Forms.TextBox
        Me.Lphone = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Lpin = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Tdate = New System.Windows.Forms.DateTimePicker
        Me.OPDIDL = New System.Windows.Forms.Label
        Me.GEVisitHistory = New System.Windows.Forms.TreeView
        Me.pn = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.pci = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.pph = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.pdoc = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.PanelBottom = New System.Windows.Forms.Panel
        Me.Label20 = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Testtype = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Subtest = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Remark = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LParticularID = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.FHdesignFTdesignBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.POP.SuspendLayout()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTop.SuspendLayout()
        Me.PanelBottom.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Location = New System.Drawing.Point(856, 23)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(84, 23)
        Me.Button3.TabIndex = 14
        Me.Button3.Text = "Save"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.Location = New System.Drawing.Point(943, 23)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(84, 23)
        Me.Button5.TabIndex = 15
        Me.Button5.Text = "Close"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Tnote
        '
        Me.Tnote.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Tnote.Location = New System.Drawing.Point(61, 6)
        Me.Tnote.Multiline = True
        Me.Tnote.Name = "Tnote"
        Me.Tnote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Tnote.Size = New System.Drawing.Size(504, 42)
        Me.Tnote.TabIndex = 13
        '
        'FHdesignFTdesignBindingSource
        '
        Me.FHdesignFTdesignBindingSource.DataMember = "FK_FTdesign_FHdesign"
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "FHdesign"
        Me.BindingSource1.DataSource = Me.DS
        Me.BindingSource1.Filter = "TypeID=2"
        '
        'DS
        '
        Me.DS.DataSetName = "OPDDataSet"
        Me.DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FHdesignTableAdapter
        '
        Me.FHdesignTableAdapter.ClearBeforeFill = True
        '
        'FTdesignTableAdapter
        '
        Me.FTdesignTableAdapter.ClearBeforeFill = True
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "InvLAB"
        Me.BindingSource2.DataSource = Me.DS
        '
        'InvLABTableAdapter
        '
        Me.InvLABTableAdapter.ClearBeforeFill = True
        '
        'BindingSource3
        '
        Me.BindingSource3.DataMember = "Labparticulars"
        Me.BindingSource3.DataSource = Me.DS
        '
        'LabparticularsTableAdapter
        '
        Me.LabparticularsTableAdapter.ClearBeforeFill = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "text_edit.png")
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Location = New System.Drawing.Point(766, 23)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(84, 23)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "New"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PviewTableAdapter
        '
        Me.PviewTableAdapter.ClearBeforeFill = True
        '
        'PB
        '
        Me.PB.DataMember = "Pview"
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
        'BindingSource4
        '
        Me.BindingSource4.DataMember = "LabTemplate"
        Me.BindingSource4.DataSource = Me.DS
        '
        'LabTemplateTableAdapter
        '
        Me.LabTemplateTableAdapter.ClearBeforeFill = True
        '
        'PanelTop
        '
        Me.PanelTop.BackColor = System.Drawing.Color.Transparent
        Me.PanelTop.Controls.Add(Me.Label10)
        Me.PanelTop.Controls.Add(Me.Button4)
        Me.PanelTop.Controls.Add(Me.bttnPeriod)
        Me.PanelTop.Controls.Add(Me.CMBName)
        Me.PanelTop.Controls.Add(Me.cmbSubtest)
        Me.PanelTop.Controls.Add(Me.cmbTestHead)
        Me.PanelTop.Controls.Add(Me.Button6)
        Me.PanelTop.Controls.Add(Me.LAddress)
        Me.PanelTop.Controls.Add(Me.Button7)
        Me.PanelTop.Controls.Add(Me.Result)
        Me.PanelTop.Controls.Add(Me.Lcity)
        Me.PanelTop.Controls.Add(Me.Lphone)
        Me.PanelTop.Controls.Add(Me.Label14)
        Me.PanelTop.Controls.Add(Me.Lpin)
        Me.PanelTop.Controls.Add(Me.Label2)
        Me.PanelTop.Controls.Add(Me.Label16)
        Me.PanelTop.Controls.Add(Me.Label15)
        Me.PanelTop.Controls.Add(Me.Label13)
        Me.PanelTop.Controls.Add(Me.Label19)
        Me.PanelTop.Controls.Add(Me.Label7)
        Me.PanelTop.Controls.Add(Me.Tdate)
        Me.PanelTop.Controls.Add(Me.OPDIDL)
        Me.PanelTop.Controls.Add(Me.GEVisitHistory)
        Me.PanelTop.Controls.Add(Me.pn)
        Me.PanelTop.Controls.Add(Me.Label1)
        Me.PanelTop.Controls.Add(Me.pci)
        Me.PanelTop.Controls.Add(Me.Label3)
        Me.PanelTop.Controls.Add(Me.Label4)
        Me.PanelTop.Controls.Add(Me.pph)
        Me.PanelTop.Controls.Add(Me.Label5)
        Me.PanelTop.Controls.Add(Me.pdoc)
        Me.PanelTop.Controls.Add(Me.Label12)
        Me.PanelTop.Controls.Add(Me.Label8)
        Me.PanelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTop.Location = New System.Drawing.Point(0, 0)
        Me.PanelTop.Name = "PanelTop"
        Me.PanelTop.Size = New System.Drawing.Size(1036, 446)
        Me.PanelTop.TabIndex = 1252
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.Location = New System.Drawing.Point(773, 289)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(103, 15)
        Me.Label10.TabIndex = 1301
        Me.Label10.Text = "Previous History:"
        '
        'Button4
        '
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.Location = New System.Drawing.Point(432, 286)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(22, 23)
        Me.Button4.TabIndex = 3
        Me.Button4.UseVisualStyleBackColor = True
        '
        'bttnPeriod
        '
        Me.bttnPeriod.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bttnPeriod.Image = My.Resources.Resources.FirstAidKit
        Me.bttnPeriod.Location = New System.Drawing.Point(406, 285)
        Me.bttnPeriod.Name = "bttnPeriod"
        Me.bttnPeriod.Size = New System.Drawing.Size(22, 23)
        Me.bttnPeriod.TabIndex = 2
        Me.bttnPeriod.TabStop = False
        Me.bttnPeriod.UseVisualStyleBackColor = True
        '
        'CMBName
        '
        Me.CMBName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CMBName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CMBName.DataSource = Me.BindingSource4
        Me.CMBName.DisplayMember = "LabName"
        Me.CMBName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.CMBName.FormattingEnabled = True
        Me.CMBName.Location = New System.Drawing.Point(80, 286)
        Me.CMBName.Name = "CMBName"
        Me.CMBName.Size = New System.Drawing.Size(320, 24)
        Me.CMBName.TabIndex = 1
        Me.CMBName.ValueMember = "LTID"
        '
        'cmbSubtest
        '
        Me.cmbSubtest.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbSubtest.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbSubtest.DataSource = Me.FHdesignFTdesignBindingSource
        Me.cmbSubtest.DisplayMember = "FTName"
        Me.cmbSubtest.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.cmbSubtest.FormattingEnabled = True
        Me.cmbSubtest.Location = New System.Drawing.Point(286, 418)
        Me.cmbSubtest.Name = "cmbSubtest"
        Me.cmbSubtest.Size = New System.Drawing.Size(279, 24)
        Me.cmbSubtest.TabIndex = 9
        Me.cmbSubtest.ValueMember = "FTTitleID"
        '
        'cmbTestHead
        '
        Me.cmbTestHead.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbTestHead.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbTestHead.DataSource = Me.BindingSource1
        Me.cmbTestHead.DisplayMember = "HName"
        Me.cmbTestHead.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.cmbTestHead.FormattingEnabled = True
        Me.cmbTestHead.Location = New System.Drawing.Point(1, 418)
        Me.cmbTestHead.Name = "cmbTestHead"
        Me.cmbTestHead.Size = New System.Drawing.Size(279, 24)
        Me.cmbTestHead.TabIndex = 8
        Me.cmbTestHead.ValueMember = "FHHeadID"
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.Location = New System.Drawing.Point(951, 417)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(76, 25)
        Me.Button6.TabIndex = 12
        Me.Button6.Text = "Remove"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'LAddress
        '
        Me.LAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.LAddress.Location = New System.Drawing.Point(80, 314)
        Me.LAddress.Multiline = True
        Me.LAddress.Name = "LAddress"
        Me.LAddress.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.LAddress.Size = New System.Drawing.Size(320, 45)
        Me.LAddress.TabIndex = 4
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7.Location = New System.Drawing.Point(869, 417)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(76, 25)
        Me.Button7.TabIndex = 11
        Me.Button7.Text = "Add"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Result
        '
        Me.Result.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Result.Location = New System.Drawing.Point(571, 418)
        Me.Result.Name = "Result"
        Me.Result.Size = New System.Drawing.Size(292, 24)
        Me.Result.TabIndex = 10
        '
        'Lcity
        '
        Me.Lcity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Lcity.Location = New System.Drawing.Point(80, 363)
        Me.Lcity.Name = "Lcity"
        Me.Lcity.Size = New System.Drawing.Size(140, 23)
        Me.Lcity.TabIndex = 5
        '
        'Lphone
        '
        Me.Lphone.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Lphone.Location = New System.Drawing.Point(80, 390)
        Me.Lphone.Name = "Lphone"
        Me.Lphone.Size = New System.Drawing.Size(140, 23)
        Me.Lphone.TabIndex = 7
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(7, 318)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(55, 15)
        Me.Label14.TabIndex = 1290
        Me.Label14.Text = "Address"
        '
        'Lpin
        '
        Me.Lpin.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Lpin.Location = New System.Drawing.Point(257, 363)
        Me.Lpin.Name = "Lpin"
        Me.Lpin.Size = New System.Drawing.Size(143, 23)
        Me.Lpin.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 367)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 15)
        Me.Label2.TabIndex = 1292
        Me.Label2.Text = "City"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(7, 394)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 15)
        Me.Label16.TabIndex = 1293
        Me.Label16.Text = "Phone No."
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(226, 367)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(25, 15)
        Me.Label15.TabIndex = 1291
        Me.Label15.Text = "Pin"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(7, 291)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 15)
        Me.Label13.TabIndex = 1289
        Me.Label13.Text = "Lab Name"
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.Location = New System.Drawing.Point(921, 131)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(103, 15)
        Me.Label19.TabIndex = 1281
        Me.Label19.Text = "Previous History:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label7.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(3, 72)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(91, 22)
        Me.Label7.TabIndex = 1234
        Me.Label7.Text = "Lab Test"
        '
        'Tdate
        '
        Me.Tdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tdate.Location = New System.Drawing.Point(776, 102)
        Me.Tdate.Name = "Tdate"
        Me.Tdate.Size = New System.Drawing.Size(248, 22)
        Me.Tdate.TabIndex = 0
        '
        'OPDIDL
        '
        Me.OPDIDL.AutoSize = True
        Me.OPDIDL.BackColor = System.Drawing.Color.Transparent
        Me.OPDIDL.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPDIDL.ForeColor = System.Drawing.Color.Maroon
        Me.OPDIDL.Location = New System.Drawing.Point(78, 120)
        Me.OPDIDL.Name = "OPDIDL"
        Me.OPDIDL.Size = New System.Drawing.Size(22, 16)
        Me.OPDIDL.TabIndex = 1016
        Me.OPDIDL.Text = "01"
        '
        'GEVisitHistory
        '
        Me.GEVisitHistory.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GEVisitHistory.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GEVisitHistory.ImageIndex = 0
        Me.GEVisitHistory.ImageList = Me.ImageList1
        Me.GEVisitHistory.Location = New System.Drawing.Point(776, 150)
        Me.GEVisitHistory.Name = "GEVisitHistory"
        Me.GEVisitHistory.SelectedImageIndex = 0
        Me.GEVisitHistory.Size = New System.Drawing.Size(248, 127)
        Me.GEVisitHistory.TabIndex = 17
        '
        'pn
        '
        Me.pn.AutoSize = True
        Me.pn.BackColor = System.Drawing.Color.Transparent
        Me.pn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pn.ForeColor = System.Drawing.Color.Green
        Me.pn.Location = New System.Drawing.Point(142, 146)
        Me.pn.Name = "pn"
        Me.pn.Size = New System.Drawing.Size(22, 16)
        Me.pn.TabIndex = 1016
        Me.pn.Text = "01"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(8, 176)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 16)
        Me.Label1.TabIndex = 1037
        Me.Label1.Text = "City :"
        '
        'pci
        '
        Me.pci.AutoSize = True
        Me.pci.BackColor = System.Drawing.Color.Transparent
        Me.pci.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pci.ForeColor = System.Drawing.Color.Black
        Me.pci.Location = New System.Drawing.Point(142, 176)
        Me.pci.Name = "pci"
        Me.pci.Size = New System.Drawing.Size(22, 16)
        Me.pci.TabIndex = 1016
        Me.pci.Text = "01"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(8, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 16)
        Me.Label3.TabIndex = 1034
        Me.Label3.Text = "OPD No."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(8, 210)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(117, 16)
        Me.Label4.TabIndex = 1036
        Me.Label4.Text = "Doctor Incharge :"
        '
        'pph
        '
        Me.pph.AutoSize = True
        Me.pph.BackColor = System.Drawing.Color.Transparent
        Me.pph.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pph.ForeColor = System.Drawing.Color.Black
        Me.pph.Location = New System.Drawing.Point(142, 236)
        Me.pph.Name = "pph"
        Me.pph.Size = New System.Drawing.Size(22, 16)
        Me.pph.TabIndex = 1016
        Me.pph.Text = "01"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(8, 236)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(119, 16)
        Me.Label5.TabIndex = 1036
        Me.Label5.Text = "Phone (Primary) :"
        '
        'pdoc
        '
        Me.pdoc.AutoSize = True
        Me.pdoc.BackColor = System.Drawing.Color.Transparent
        Me.pdoc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pdoc.ForeColor = System.Drawing.Color.Black
        Me.pdoc.Location = New System.Drawing.Point(142, 210)
        Me.pdoc.Name = "pdoc"
        Me.pdoc.Size = New System.Drawing.Size(22, 16)
        Me.pdoc.TabIndex = 1016
        Me.pdoc.Text = "01"
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(700, 105)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(70, 16)
        Me.Label12.TabIndex = 1014
        Me.Label12.Text = "Entry Date"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(8, 146)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 16)
        Me.Label8.TabIndex = 1034
        Me.Label8.Text = "Name :"
        '
        'PanelBottom
        '
        Me.PanelBottom.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelBottom.Controls.Add(Me.Label20)
        Me.PanelBottom.Controls.Add(Me.Button2)
        Me.PanelBottom.Controls.Add(Me.Button3)
        Me.PanelBottom.Controls.Add(Me.Tnote)
        Me.PanelBottom.Controls.Add(Me.Button5)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Location = New System.Drawing.Point(0, 490)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(1036, 55)
        Me.PanelBottom.TabIndex = 1253
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label20.Location = New System.Drawing.Point(12, 6)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(38, 17)
        Me.Label20.TabIndex = 1045
        Me.Label20.Text = "Note"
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
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Testtype, Me.Subtest, Me.Remark, Me.LParticularID})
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
        Me.DataGridView1.Location = New System.Drawing.Point(0, 446)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1036, 44)
        Me.DataGridView1.TabIndex = 1254
        '
        'Testtype
        '
        Me.Testtype.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Testtype.DataPropertyName = "Testtype"
        Me.Testtype.FillWeight = 25.0!
        Me.Testtype.HeaderText = "Heading"
        Me.Testtype.Name = "Testtype"
        Me.Testtype.ReadOnly = True
        '
        'Subtest
        '
        Me.Subtest.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Subtest.DataPropertyName = "Subtest"
        Me.Subtest.FillWeight = 25.0!
        Me.Subtest.HeaderText = "Sub Title"
        Me.Subtest.Name = "Subtest"
        Me.Subtest.ReadOnly = True
        '
        'Remark
        '
        Me.Remark.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Remark.DataPropertyName = "Remark"
        Me.Remark.FillWeight = 50.0!
        Me.Remark.HeaderText = "Result"
        Me.Remark.Name = "Remark"
        Me.Remark.ReadOnly = True
        '
        'LParticularID
        '
        Me.LParticularID.DataPropertyName = "LParticularID"
        Me.LParticularID.HeaderText = "PID"
        Me.LParticularID.Name = "LParticularID"
        Me.LParticularID.ReadOnly = True
        Me.LParticularID.Visible = False
        Me.LParticularID.Width = 5
        '
        'LabTests
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.BG02
        Me.ClientSize = New System.Drawing.Size(1036, 545)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.PanelBottom)
        Me.Controls.Add(Me.PanelTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LabTests"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "  Lab Tests"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.FHdesignFTdesignBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.POP.ResumeLayout(False)
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTop.ResumeLayout(False)
        Me.PanelTop.PerformLayout()
        Me.PanelBottom.ResumeLayout(False)
        Me.PanelBottom.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Tnote As System.Windows.Forms.TextBox
    Friend WithEvents DS As AdminPassControle.OPDDataSet
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents FHdesignTableAdapter As VeldaBex.OPDDataSetTableAdapters.FHdesignTableAdapter
    Friend WithEvents FHdesignFTdesignBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FTdesignTableAdapter As VeldaBex.OPDDataSetTableAdapters.FTdesignTableAdapter
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents InvLABTableAdapter As VeldaBex.OPDDataSetTableAdapters.InvLABTableAdapter
    Friend WithEvents BindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents LabparticularsTableAdapter As VeldaBex.OPDDataSetTableAdapters.LabparticularsTableAdapter
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents PviewTableAdapter As VeldaBex.OPDDataSetTableAdapters.PviewTableAdapter
    Friend WithEvents PB As System.Windows.Forms.BindingSource
    Friend WithEvents POP As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BindingSource4 As System.Windows.Forms.BindingSource
    Friend WithEvents LabTemplateTableAdapter As AdminPassControle.OPDDataSetTableAdapters.LabTemplateTableAdapter
    Friend WithEvents PanelTop As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Tdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents OPDIDL As System.Windows.Forms.Label
    Friend WithEvents GEVisitHistory As System.Windows.Forms.TreeView
    Friend WithEvents pn As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pci As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents pph As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pdoc As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Private WithEvents bttnPeriod As System.Windows.Forms.Button
    Friend WithEvents CMBName As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSubtest As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTestHead As System.Windows.Forms.ComboBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents LAddress As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Result As System.Windows.Forms.TextBox
    Friend WithEvents Lcity As System.Windows.Forms.TextBox
    Friend WithEvents Lphone As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Lpin As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Testtype As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Subtest As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Remark As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LParticularID As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
