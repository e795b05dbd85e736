<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GeneralExamination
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GeneralExamination))
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.GEHeight = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GEWeight = New System.Windows.Forms.TextBox()
        Me.Oedema = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Lympha = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Nutritional = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Appearance = New System.Windows.Forms.TextBox()
        Me.Pallar = New System.Windows.Forms.ComboBox()
        Me.Stigmata = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.GEBuild = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Tempreture = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Pulse = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Resp = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Blood = New System.Windows.Forms.TextBox()
        Me.PviewTableAdapter = New VeldaBex.OPDDataSetTableAdapters.PviewTableAdapter()
        Me.PB = New System.Windows.Forms.BindingSource(Me.components)
        Me.POP = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanelTop = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.OPDIDL = New System.Windows.Forms.Label()
        Me.GEVisitHistory = New System.Windows.Forms.TreeView()
        Me.pn = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pci = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pph = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pdoc = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PanelBottom = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        CType(Me.PB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.POP.SuspendLayout()
        Me.PanelTop.SuspendLayout()
        Me.PanelBottom.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Location = New System.Drawing.Point(850, 6)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(84, 23)
        Me.Button3.TabIndex = 14
        Me.Button3.Text = "Save"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(4, 318)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(77, 15)
        Me.Label25.TabIndex = 426
        Me.Label25.Text = "Height in CM"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(4, 345)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(55, 15)
        Me.Label27.TabIndex = 425
        Me.Label27.Text = "Oedema"
        '
        'GEHeight
        '
        Me.GEHeight.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GEHeight.Location = New System.Drawing.Point(93, 315)
        Me.GEHeight.Name = "GEHeight"
        Me.GEHeight.Size = New System.Drawing.Size(120, 22)
        Me.GEHeight.TabIndex = 1
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(5, 476)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(39, 15)
        Me.Label16.TabIndex = 455
        Me.Label16.Text = "Pulse"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(246, 318)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(45, 15)
        Me.Label17.TabIndex = 426
        Me.Label17.Text = "Weight"
        '
        'GEWeight
        '
        Me.GEWeight.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GEWeight.Location = New System.Drawing.Point(357, 314)
        Me.GEWeight.Name = "GEWeight"
        Me.GEWeight.Size = New System.Drawing.Size(71, 22)
        Me.GEWeight.TabIndex = 2
        '
        'Oedema
        '
        Me.Oedema.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Oedema.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oedema.FormattingEnabled = True
        Me.Oedema.Items.AddRange(New Object() {"Yes", "No"})
        Me.Oedema.Location = New System.Drawing.Point(93, 341)
        Me.Oedema.Name = "Oedema"
        Me.Oedema.Size = New System.Drawing.Size(120, 24)
        Me.Oedema.TabIndex = 4
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(246, 345)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(108, 15)
        Me.Label20.TabIndex = 425
        Me.Label20.Text = "Lymphadenopathy"
        '
        'Lympha
        '
        Me.Lympha.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Lympha.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lympha.FormattingEnabled = True
        Me.Lympha.Items.AddRange(New Object() {"Yes", "No"})
        Me.Lympha.Location = New System.Drawing.Point(357, 341)
        Me.Lympha.Name = "Lympha"
        Me.Lympha.Size = New System.Drawing.Size(71, 24)
        Me.Lympha.TabIndex = 5
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(477, 345)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(63, 15)
        Me.Label18.TabIndex = 426
        Me.Label18.Text = "Nutritional"
        '
        'Nutritional
        '
        Me.Nutritional.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nutritional.Location = New System.Drawing.Point(554, 341)
        Me.Nutritional.Name = "Nutritional"
        Me.Nutritional.Size = New System.Drawing.Size(71, 22)
        Me.Nutritional.TabIndex = 6
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(477, 373)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(73, 15)
        Me.Label21.TabIndex = 426
        Me.Label21.Text = "Appearance"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(4, 373)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(39, 15)
        Me.Label22.TabIndex = 425
        Me.Label22.Text = "Pallor"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(246, 373)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(69, 15)
        Me.Label23.TabIndex = 425
        Me.Label23.Text = "Stigmata of"
        '
        'Appearance
        '
        Me.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Location = New System.Drawing.Point(554, 369)
        Me.Appearance.Name = "Appearance"
        Me.Appearance.Size = New System.Drawing.Size(71, 22)
        Me.Appearance.TabIndex = 9
        '
        'Pallar
        '
        Me.Pallar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Pallar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pallar.FormattingEnabled = True
        Me.Pallar.Items.AddRange(New Object() {"Yes", "No"})
        Me.Pallar.Location = New System.Drawing.Point(93, 369)
        Me.Pallar.Name = "Pallar"
        Me.Pallar.Size = New System.Drawing.Size(120, 24)
        Me.Pallar.TabIndex = 7
        '
        'Stigmata
        '
        Me.Stigmata.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Stigmata.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stigmata.FormattingEnabled = True
        Me.Stigmata.Items.AddRange(New Object() {"Present", "Absent"})
        Me.Stigmata.Location = New System.Drawing.Point(357, 369)
        Me.Stigmata.Name = "Stigmata"
        Me.Stigmata.Size = New System.Drawing.Size(71, 24)
        Me.Stigmata.TabIndex = 8
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(477, 319)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(35, 15)
        Me.Label24.TabIndex = 426
        Me.Label24.Text = "Build"
        '
        'GEBuild
        '
        Me.GEBuild.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GEBuild.Location = New System.Drawing.Point(554, 314)
        Me.GEBuild.Name = "GEBuild"
        Me.GEBuild.Size = New System.Drawing.Size(71, 22)
        Me.GEBuild.TabIndex = 3
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(5, 450)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(39, 15)
        Me.Label26.TabIndex = 426
        Me.Label26.Text = "Blood"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(316, 450)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(78, 15)
        Me.Label28.TabIndex = 426
        Me.Label28.Text = "Temperature"
        '
        'Tempreture
        '
        Me.Tempreture.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tempreture.Location = New System.Drawing.Point(404, 446)
        Me.Tempreture.Name = "Tempreture"
        Me.Tempreture.Size = New System.Drawing.Size(120, 22)
        Me.Tempreture.TabIndex = 12
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(527, 450)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(58, 15)
        Me.Label34.TabIndex = 426
        Me.Label34.Text = "Degree F"
        '
        'Pulse
        '
        Me.Pulse.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pulse.Location = New System.Drawing.Point(93, 472)
        Me.Pulse.Name = "Pulse"
        Me.Pulse.Size = New System.Drawing.Size(120, 22)
        Me.Pulse.TabIndex = 11
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(216, 476)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(48, 15)
        Me.Label35.TabIndex = 455
        Me.Label35.Text = "Per Min"
        '
        'Resp
        '
        Me.Resp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resp.Location = New System.Drawing.Point(404, 472)
        Me.Resp.Name = "Resp"
        Me.Resp.Size = New System.Drawing.Size(120, 22)
        Me.Resp.TabIndex = 13
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(316, 476)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(71, 15)
        Me.Label36.TabIndex = 455
        Me.Label36.Text = "Respiration"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(527, 476)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(48, 15)
        Me.Label37.TabIndex = 455
        Me.Label37.Text = "Per Min"
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.Location = New System.Drawing.Point(940, 6)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(84, 23)
        Me.Button5.TabIndex = 15
        Me.Button5.Text = "Close"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "text_edit.png")
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(216, 450)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(61, 15)
        Me.Label15.TabIndex = 455
        Me.Label15.Text = "mm of Hq"
        '
        'Blood
        '
        Me.Blood.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Blood.Location = New System.Drawing.Point(93, 446)
        Me.Blood.Name = "Blood"
        Me.Blood.Size = New System.Drawing.Size(120, 22)
        Me.Blood.TabIndex = 10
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
        Me.DeleteEntryToolStripMenuItem.Image = Global.VeldaBex.My.Resources.Resources.Delete
        Me.DeleteEntryToolStripMenuItem.Name = "DeleteEntryToolStripMenuItem"
        Me.DeleteEntryToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.DeleteEntryToolStripMenuItem.Text = "Delete Entry"
        '
        'PanelTop
        '
        Me.PanelTop.BackColor = System.Drawing.Color.Transparent
        Me.PanelTop.Controls.Add(Me.Label19)
        Me.PanelTop.Controls.Add(Me.Label7)
        Me.PanelTop.Controls.Add(Me.DateTimePicker1)
        Me.PanelTop.Controls.Add(Me.OPDIDL)
        Me.PanelTop.Controls.Add(Me.GEVisitHistory)
        Me.PanelTop.Controls.Add(Me.pn)
        Me.PanelTop.Controls.Add(Me.Label1)
        Me.PanelTop.Controls.Add(Me.pci)
        Me.PanelTop.Controls.Add(Me.Label2)
        Me.PanelTop.Controls.Add(Me.Label3)
        Me.PanelTop.Controls.Add(Me.pph)
        Me.PanelTop.Controls.Add(Me.Label5)
        Me.PanelTop.Controls.Add(Me.pdoc)
        Me.PanelTop.Controls.Add(Me.Label12)
        Me.PanelTop.Controls.Add(Me.Label6)
        Me.PanelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTop.Location = New System.Drawing.Point(0, 0)
        Me.PanelTop.Name = "PanelTop"
        Me.PanelTop.Size = New System.Drawing.Size(1036, 283)
        Me.PanelTop.TabIndex = 1251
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
        Me.Label7.Size = New System.Drawing.Size(203, 22)
        Me.Label7.TabIndex = 1234
        Me.Label7.Text = "General Examination"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(776, 102)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(248, 22)
        Me.DateTimePicker1.TabIndex = 17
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
        Me.GEVisitHistory.Size = New System.Drawing.Size(248, 116)
        Me.GEVisitHistory.TabIndex = 16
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
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(8, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 16)
        Me.Label2.TabIndex = 1034
        Me.Label2.Text = "OPD No."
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
        Me.Label12.Location = New System.Drawing.Point(700, 105)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(70, 16)
        Me.Label12.TabIndex = 1014
        Me.Label12.Text = "Entry Date"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(8, 146)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 16)
        Me.Label6.TabIndex = 1034
        Me.Label6.Text = "Name :"
        '
        'PanelBottom
        '
        Me.PanelBottom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelBottom.BackgroundImage = Global.VeldaBex.My.Resources.Resources._100
        Me.PanelBottom.Controls.Add(Me.Button3)
        Me.PanelBottom.Controls.Add(Me.Button2)
        Me.PanelBottom.Controls.Add(Me.Button5)
        Me.PanelBottom.Location = New System.Drawing.Point(0, 496)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(1036, 34)
        Me.PanelBottom.TabIndex = 1283
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(7, 6)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(84, 23)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "New"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label9.Location = New System.Drawing.Point(4, 424)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(114, 16)
        Me.Label9.TabIndex = 1284
        Me.Label9.Text = "Vital Parameters"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label10.Location = New System.Drawing.Point(4, 293)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(106, 16)
        Me.Label10.TabIndex = 1285
        Me.Label10.Text = "General Details"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.Location = New System.Drawing.Point(246, 294)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(103, 15)
        Me.Label8.TabIndex = 1282
        Me.Label8.Text = "Previous History:"
        '
        'GeneralExamination
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = Global.VeldaBex.My.Resources.Resources.BG02
        Me.ClientSize = New System.Drawing.Size(1036, 530)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PanelBottom)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.PanelTop)
        Me.Controls.Add(Me.Stigmata)
        Me.Controls.Add(Me.Lympha)
        Me.Controls.Add(Me.Pallar)
        Me.Controls.Add(Me.Oedema)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Appearance)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.GEWeight)
        Me.Controls.Add(Me.Nutritional)
        Me.Controls.Add(Me.GEBuild)
        Me.Controls.Add(Me.Blood)
        Me.Controls.Add(Me.Resp)
        Me.Controls.Add(Me.Pulse)
        Me.Controls.Add(Me.GEHeight)
        Me.Controls.Add(Me.Tempreture)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label28)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GeneralExamination"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "  General Examination"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.POP.ResumeLayout(False)
        Me.PanelTop.ResumeLayout(False)
        Me.PanelTop.PerformLayout()
        Me.PanelBottom.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents GEHeight As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GEWeight As System.Windows.Forms.TextBox
    Friend WithEvents Oedema As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Lympha As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Nutritional As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Appearance As System.Windows.Forms.TextBox
    Friend WithEvents Pallar As System.Windows.Forms.ComboBox
    Friend WithEvents Stigmata As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents GEBuild As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Tempreture As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Pulse As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Resp As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Blood As System.Windows.Forms.TextBox
    Friend WithEvents PviewTableAdapter As VeldaBex.OPDDataSetTableAdapters.PviewTableAdapter
    Friend WithEvents PB As System.Windows.Forms.BindingSource
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents POP As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PanelTop As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents OPDIDL As System.Windows.Forms.Label
    Friend WithEvents GEVisitHistory As System.Windows.Forms.TreeView
    Friend WithEvents pn As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pci As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pph As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pdoc As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
