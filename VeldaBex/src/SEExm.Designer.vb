<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SEExm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SEExm))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS = New AdminPassControle.OPDDataSet()
        Me.SEParticularBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SEHistoryDBTableAdapter = New VeldaBex.OPDDataSetTableAdapters.SEHistoryDBTableAdapter()
        Me.SEParticularTableAdapter = New VeldaBex.OPDDataSetTableAdapters.SEParticularTableAdapter()
        Me.BindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SEHistoryDBBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FHdesignTableAdapter = New VeldaBex.OPDDataSetTableAdapters.FHdesignTableAdapter()
        Me.FTdesignTableAdapter = New VeldaBex.OPDDataSetTableAdapters.FTdesignTableAdapter()
        Me.FHdesignFTdesignBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button5 = New System.Windows.Forms.Button()
        Me.PB = New System.Windows.Forms.BindingSource(Me.components)
        Me.PviewTableAdapter = New VeldaBex.OPDDataSetTableAdapters.PviewTableAdapter()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.GEVisitHistory = New System.Windows.Forms.TreeView()
        Me.PanelTop = New System.Windows.Forms.Panel()
        Me.PHeading = New System.Windows.Forms.ComboBox()
        Me.Ptitle = New System.Windows.Forms.ComboBox()
        Me.PDesc = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.OPDIDL = New System.Windows.Forms.Label()
        Me.pn = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.pci = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pph = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pdoc = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PanelBottom = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PHnote = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Heading = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Title = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Des = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ParticularID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.POP = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SEParticularBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SEHistoryDBBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FHdesignFTdesignBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTop.SuspendLayout()
        Me.PanelBottom.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.POP.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "text_edit.png")
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "SEHistoryDB"
        Me.BindingSource2.DataSource = Me.DS
        '
        'DS
        '
        Me.DS.DataSetName = "OPDDataSet"
        Me.DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SEParticularBindingSource
        '
        Me.SEParticularBindingSource.DataMember = "SEParticular"
        Me.SEParticularBindingSource.DataSource = Me.DS
        '
        'SEHistoryDBTableAdapter
        '
        Me.SEHistoryDBTableAdapter.ClearBeforeFill = True
        '
        'SEParticularTableAdapter
        '
        Me.SEParticularTableAdapter.ClearBeforeFill = True
        '
        'BindingSource3
        '
        Me.BindingSource3.DataMember = "SEParticular"
        Me.BindingSource3.DataSource = Me.DS
        '
        'SEHistoryDBBindingSource
        '
        Me.SEHistoryDBBindingSource.DataMember = "SEHistoryDB"
        Me.SEHistoryDBBindingSource.DataSource = Me.DS
        '
        'FHdesignTableAdapter
        '
        Me.FHdesignTableAdapter.ClearBeforeFill = True
        '
        'FTdesignTableAdapter
        '
        Me.FTdesignTableAdapter.ClearBeforeFill = True
        '
        'FHdesignFTdesignBindingSource
        '
        Me.FHdesignFTdesignBindingSource.DataMember = "FK_FTdesign_FHdesign"
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "FHdesign"
        Me.BindingSource1.DataSource = Me.DS
        Me.BindingSource1.Filter = "TypeID=1"
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.Location = New System.Drawing.Point(760, 27)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(84, 23)
        Me.Button5.TabIndex = 9
        Me.Button5.Tag = ""
        Me.Button5.Text = "NEW "
        Me.Button5.UseVisualStyleBackColor = True
        '
        'PB
        '
        Me.PB.DataMember = "Pview"
        '
        'PviewTableAdapter
        '
        Me.PviewTableAdapter.ClearBeforeFill = True
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(776, 105)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(248, 22)
        Me.DateTimePicker1.TabIndex = 0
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
        Me.GEVisitHistory.TabIndex = 10
        '
        'PanelTop
        '
        Me.PanelTop.BackColor = System.Drawing.Color.Transparent
        Me.PanelTop.Controls.Add(Me.PHeading)
        Me.PanelTop.Controls.Add(Me.Ptitle)
        Me.PanelTop.Controls.Add(Me.PDesc)
        Me.PanelTop.Controls.Add(Me.Label8)
        Me.PanelTop.Controls.Add(Me.Label19)
        Me.PanelTop.Controls.Add(Me.Label7)
        Me.PanelTop.Controls.Add(Me.DateTimePicker1)
        Me.PanelTop.Controls.Add(Me.OPDIDL)
        Me.PanelTop.Controls.Add(Me.GEVisitHistory)
        Me.PanelTop.Controls.Add(Me.pn)
        Me.PanelTop.Controls.Add(Me.Label15)
        Me.PanelTop.Controls.Add(Me.Button6)
        Me.PanelTop.Controls.Add(Me.pci)
        Me.PanelTop.Controls.Add(Me.Button7)
        Me.PanelTop.Controls.Add(Me.Label1)
        Me.PanelTop.Controls.Add(Me.Label3)
        Me.PanelTop.Controls.Add(Me.pph)
        Me.PanelTop.Controls.Add(Me.Label5)
        Me.PanelTop.Controls.Add(Me.pdoc)
        Me.PanelTop.Controls.Add(Me.Label12)
        Me.PanelTop.Controls.Add(Me.Label2)
        Me.PanelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTop.Location = New System.Drawing.Point(0, 0)
        Me.PanelTop.Name = "PanelTop"
        Me.PanelTop.Size = New System.Drawing.Size(1036, 345)
        Me.PanelTop.TabIndex = 1250
        '
        'PHeading
        '
        Me.PHeading.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.PHeading.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.PHeading.DataSource = Me.BindingSource1
        Me.PHeading.DisplayMember = "HName"
        Me.PHeading.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PHeading.FormattingEnabled = True
        Me.PHeading.Location = New System.Drawing.Point(2, 286)
        Me.PHeading.Name = "PHeading"
        Me.PHeading.Size = New System.Drawing.Size(270, 24)
        Me.PHeading.TabIndex = 1
        Me.PHeading.ValueMember = "FHHeadID"
        '
        'Ptitle
        '
        Me.Ptitle.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.Ptitle.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Ptitle.DataSource = Me.FHdesignFTdesignBindingSource
        Me.Ptitle.DisplayMember = "FTName"
        Me.Ptitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ptitle.FormattingEnabled = True
        Me.Ptitle.Location = New System.Drawing.Point(278, 286)
        Me.Ptitle.Name = "Ptitle"
        Me.Ptitle.Size = New System.Drawing.Size(283, 24)
        Me.Ptitle.TabIndex = 2
        Me.Ptitle.ValueMember = "FTTitleID"
        '
        'PDesc
        '
        Me.PDesc.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.PDesc.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.PDesc.DataSource = Me.FHdesignFTdesignBindingSource
        Me.PDesc.DisplayMember = "TDesc"
        Me.PDesc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PDesc.FormattingEnabled = True
        Me.PDesc.Location = New System.Drawing.Point(567, 286)
        Me.PDesc.Name = "PDesc"
        Me.PDesc.Size = New System.Drawing.Size(576, 24)
        Me.PDesc.TabIndex = 3
        Me.PDesc.ValueMember = "FTTitleID"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.Location = New System.Drawing.Point(3, 318)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(103, 15)
        Me.Label8.TabIndex = 1282
        Me.Label8.Text = "Previous History:"
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.Location = New System.Drawing.Point(921, 132)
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
        Me.Label7.Size = New System.Drawing.Size(199, 22)
        Me.Label7.TabIndex = 1234
        Me.Label7.Text = "System Examination"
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
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(8, 176)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(40, 16)
        Me.Label15.TabIndex = 1037
        Me.Label15.Text = "City :"
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.Location = New System.Drawing.Point(948, 313)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(76, 25)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "Remove"
        Me.Button6.UseVisualStyleBackColor = True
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
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7.Location = New System.Drawing.Point(866, 313)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(76, 25)
        Me.Button7.TabIndex = 4
        Me.Button7.Tag = ""
        Me.Button7.Text = "Add"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(8, 120)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 16)
        Me.Label1.TabIndex = 1034
        Me.Label1.Text = "OPD No."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(8, 210)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(117, 16)
        Me.Label3.TabIndex = 1036
        Me.Label3.Text = "Doctor Incharge :"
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
        Me.Label12.Location = New System.Drawing.Point(700, 108)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(70, 16)
        Me.Label12.TabIndex = 1014
        Me.Label12.Text = "Entry Date"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(8, 146)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 16)
        Me.Label2.TabIndex = 1034
        Me.Label2.Text = "Name :"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label20.Location = New System.Drawing.Point(8, 8)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(38, 17)
        Me.Label20.TabIndex = 1045
        Me.Label20.Text = "Note"
        '
        'PanelBottom
        '
        Me.PanelBottom.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelBottom.Controls.Add(Me.Label20)
        Me.PanelBottom.Controls.Add(Me.Button3)
        Me.PanelBottom.Controls.Add(Me.Button2)
        Me.PanelBottom.Controls.Add(Me.PHnote)
        Me.PanelBottom.Controls.Add(Me.Button5)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Location = New System.Drawing.Point(0, 490)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(1036, 55)
        Me.PanelBottom.TabIndex = 1249
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Location = New System.Drawing.Point(850, 27)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(84, 23)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "Save"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Location = New System.Drawing.Point(940, 27)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(84, 23)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Close"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PHnote
        '
        Me.PHnote.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PHnote.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PHnote.Location = New System.Drawing.Point(57, 5)
        Me.PHnote.Multiline = True
        Me.PHnote.Name = "PHnote"
        Me.PHnote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.PHnote.Size = New System.Drawing.Size(504, 42)
        Me.PHnote.TabIndex = 6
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
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Heading, Me.Title, Me.Des, Me.ParticularID})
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
        Me.DataGridView1.Location = New System.Drawing.Point(0, 345)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1036, 145)
        Me.DataGridView1.TabIndex = 1252
        '
        'Heading
        '
        Me.Heading.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Heading.DataPropertyName = "Heading"
        Me.Heading.FillWeight = 25.0!
        Me.Heading.HeaderText = "Heading"
        Me.Heading.Name = "Heading"
        Me.Heading.ReadOnly = True
        '
        'Title
        '
        Me.Title.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Title.DataPropertyName = "Title"
        Me.Title.FillWeight = 25.0!
        Me.Title.HeaderText = "Sub Title"
        Me.Title.Name = "Title"
        Me.Title.ReadOnly = True
        '
        'Des
        '
        Me.Des.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Des.DataPropertyName = "Des"
        Me.Des.FillWeight = 50.0!
        Me.Des.HeaderText = "Description"
        Me.Des.Name = "Des"
        Me.Des.ReadOnly = True
        '
        'ParticularID
        '
        Me.ParticularID.DataPropertyName = "SEParticularID"
        Me.ParticularID.HeaderText = "PID"
        Me.ParticularID.Name = "ParticularID"
        Me.ParticularID.ReadOnly = True
        Me.ParticularID.Visible = False
        Me.ParticularID.Width = 607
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
        'SEExm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.BG02
        Me.ClientSize = New System.Drawing.Size(1036, 545)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.PanelTop)
        Me.Controls.Add(Me.PanelBottom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SEExm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Patient History"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SEParticularBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SEHistoryDBBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FHdesignFTdesignBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTop.ResumeLayout(False)
        Me.PanelTop.PerformLayout()
        Me.PanelBottom.ResumeLayout(False)
        Me.PanelBottom.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.POP.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents DS As AdminPassControle.OPDDataSet
    Friend WithEvents SEParticularBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SEHistoryDBTableAdapter As VeldaBex.OPDDataSetTableAdapters.SEHistoryDBTableAdapter
    Friend WithEvents SEParticularTableAdapter As VeldaBex.OPDDataSetTableAdapters.SEParticularTableAdapter
    Friend WithEvents BindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents SEHistoryDBBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FHdesignTableAdapter As VeldaBex.OPDDataSetTableAdapters.FHdesignTableAdapter
    Friend WithEvents FTdesignTableAdapter As VeldaBex.OPDDataSetTableAdapters.FTdesignTableAdapter
    Friend WithEvents FHdesignFTdesignBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents PB As System.Windows.Forms.BindingSource
    Friend WithEvents PviewTableAdapter As VeldaBex.OPDDataSetTableAdapters.PviewTableAdapter
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents GEVisitHistory As System.Windows.Forms.TreeView
    Friend WithEvents PanelTop As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents OPDIDL As System.Windows.Forms.Label
    Friend WithEvents pn As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents pci As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pph As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pdoc As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PHnote As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents POP As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PHeading As System.Windows.Forms.ComboBox
    Friend WithEvents Ptitle As System.Windows.Forms.ComboBox
    Friend WithEvents PDesc As System.Windows.Forms.ComboBox
    Friend WithEvents Heading As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Title As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Des As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ParticularID As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
