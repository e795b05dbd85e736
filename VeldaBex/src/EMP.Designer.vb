<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EMP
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EMP))
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.OpdDataSet1 = New AdminPassControle.OPDDataSet
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.DepartmentTableAdapter = New VeldaBex.OPDDataSetTableAdapters.DepartmentTableAdapter
        Me.JobtitleTableAdapter = New VeldaBex.OPDDataSetTableAdapters.JobtitleTableAdapter
        Me.LedgersTableAdapter = New VeldaBex.VeldaBexDataSetTableAdapters.LedgersTableAdapter
        Me.VeldaBexDataSet = New VeldaBex.VeldaBexDataSet
        Me.BindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelTop = New System.Windows.Forms.Panel
        Me.Label27 = New System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.DeleteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.General = New System.Windows.Forms.TabPage
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Title = New System.Windows.Forms.ComboBox
        Me.sex = New System.Windows.Forms.ComboBox
        Me.BOD = New System.Windows.Forms.DateTimePicker
        Me.web = New System.Windows.Forms.TextBox
        Me.State = New System.Windows.Forms.TextBox
        Me.pname = New System.Windows.Forms.TextBox
        Me.City = New System.Windows.Forms.TextBox
        Me.Email = New System.Windows.Forms.TextBox
        Me.Zip = New System.Windows.Forms.TextBox
        Me.phonep = New System.Windows.Forms.TextBox
        Me.phonea = New System.Windows.Forms.TextBox
        Me.Address = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Country = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.Work = New System.Windows.Forms.TabPage
        Me.Label34 = New System.Windows.Forms.Label
        Me.HDate = New System.Windows.Forms.DateTimePicker
        Me.Label26 = New System.Windows.Forms.Label
        Me.Button7 = New System.Windows.Forms.Button
        Me.bttnPeriod = New System.Windows.Forms.Button
        Me.Jobtitle = New System.Windows.Forms.ComboBox
        Me.Department = New System.Windows.Forms.ComboBox
        Me.OT = New System.Windows.Forms.TextBox
        Me.Salary = New System.Windows.Forms.TextBox
        Me.HW = New System.Windows.Forms.TextBox
        Me.Note = New System.Windows.Forms.TextBox
        Me.Education = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtDocNo = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.PID = New System.Windows.Forms.Label
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpdDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VeldaBexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTop.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.General.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.Work.SuspendLayout()
        Me.SuspendLayout()
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "Jobtitle"
        Me.BindingSource2.DataSource = Me.OpdDataSet1
        '
        'OpdDataSet1
        '
        Me.OpdDataSet1.DataSetName = "OPDDataSet"
        Me.OpdDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "Department"
        Me.BindingSource1.DataSource = Me.OpdDataSet1
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(722, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(84, 23)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(632, 5)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(84, 23)
        Me.Button3.TabIndex = 16
        Me.Button3.Text = "Save"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(109, 92)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(303, 22)
        Me.DateTimePicker1.TabIndex = 939
        '
        'Button4
        '
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(775, 329)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(84, 23)
        Me.Button4.TabIndex = 357
        Me.Button4.Text = "Close"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(685, 329)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(84, 23)
        Me.Button5.TabIndex = 356
        Me.Button5.Text = "Save"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Doctor Incharge", "Refrence Person Dr."})
        Me.ComboBox1.Location = New System.Drawing.Point(109, 52)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(240, 24)
        Me.ComboBox1.TabIndex = 271
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Doctor Incharge", "Refrence Person Dr."})
        Me.ComboBox2.Location = New System.Drawing.Point(109, 15)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(240, 24)
        Me.ComboBox2.TabIndex = 271
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(109, 168)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(303, 22)
        Me.TextBox1.TabIndex = 31
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(109, 131)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(303, 22)
        Me.TextBox2.TabIndex = 30
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(109, 201)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(303, 22)
        Me.TextBox3.TabIndex = 32
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(9, 131)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(99, 15)
        Me.Label16.TabIndex = 355
        Me.Label16.Text = "Salary/Month :"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(9, 81)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(76, 15)
        Me.Label17.TabIndex = 349
        Me.Label17.Text = "Hire Date :"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(9, 48)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(70, 15)
        Me.Label18.TabIndex = 349
        Me.Label18.Text = "Job Title :"
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(108, 232)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox4.Size = New System.Drawing.Size(751, 81)
        Me.TextBox4.TabIndex = 39
        Me.TextBox4.Text = "-- NA --"
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(486, 36)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox5.Size = New System.Drawing.Size(373, 187)
        Me.TextBox5.TabIndex = 29
        Me.TextBox5.Text = "1)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "--" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6)"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(9, 18)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(94, 15)
        Me.Label19.TabIndex = 349
        Me.Label19.Text = "Department  :"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(483, 15)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(79, 15)
        Me.Label20.TabIndex = 350
        Me.Label20.Text = "Education :"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(9, 232)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(45, 15)
        Me.Label21.TabIndex = 349
        Me.Label21.Text = "Note :"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(9, 159)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(80, 15)
        Me.Label22.TabIndex = 347
        Me.Label22.Text = "Over Time :"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(9, 208)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(87, 15)
        Me.Label23.TabIndex = 348
        Me.Label23.Text = "Hours work :"
        '
        'DepartmentTableAdapter
        '
        Me.DepartmentTableAdapter.ClearBeforeFill = True
        '
        'JobtitleTableAdapter
        '
        Me.JobtitleTableAdapter.ClearBeforeFill = True
        '
        'LedgersTableAdapter
        '
        Me.LedgersTableAdapter.ClearBeforeFill = True
        '
        'VeldaBexDataSet
        '
        Me.VeldaBexDataSet.DataSetName = "VeldaBexDataSet"
        Me.VeldaBexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingSource3
        '
        Me.BindingSource3.DataMember = "Ledgers"
        Me.BindingSource3.DataSource = Me.VeldaBexDataSet
        '
        'PanelTop
        '
        Me.PanelTop.BackColor = System.Drawing.Color.Transparent
        Me.PanelTop.Controls.Add(Me.Label27)
        Me.PanelTop.Controls.Add(Me.ToolStrip1)
        Me.PanelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTop.Location = New System.Drawing.Point(0, 0)
        Me.PanelTop.Name = "PanelTop"
        Me.PanelTop.Size = New System.Drawing.Size(816, 67)
        Me.PanelTop.TabIndex = 1237
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label27.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(3, 5)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(130, 19)
        Me.Label27.TabIndex = 1237
        Me.Label27.Text = "Employee Entry"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.menu
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButton, Me.DeleteToolStripButton, Me.toolStripSeparator, Me.PrintToolStripButton, Me.ToolStripSeparator3, Me.HelpToolStripButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 27)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0, 5, 1, 0)
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(816, 40)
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
        Me.HelpToolStripButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(23, 32)
        Me.HelpToolStripButton.Text = "He&lp"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources._100
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 433)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(816, 33)
        Me.Panel1.TabIndex = 1238
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label29.Location = New System.Drawing.Point(144, 9)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(77, 15)
        Me.Label29.TabIndex = 1178
        Me.Label29.Text = "are required."
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label30.Location = New System.Drawing.Point(130, 10)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(17, 22)
        Me.Label30.TabIndex = 1177
        Me.Label30.Text = "*"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label31.Location = New System.Drawing.Point(10, 9)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(123, 15)
        Me.Label31.TabIndex = 1176
        Me.Label31.Text = "All fields marked with"
        '
        'General
        '
        Me.General.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.General.Controls.Add(Me.Label37)
        Me.General.Controls.Add(Me.Label36)
        Me.General.Controls.Add(Me.Label35)
        Me.General.Controls.Add(Me.Label33)
        Me.General.Controls.Add(Me.Label32)
        Me.General.Controls.Add(Me.Label1)
        Me.General.Controls.Add(Me.Button2)
        Me.General.Controls.Add(Me.Button6)
        Me.General.Controls.Add(Me.Button8)
        Me.General.Controls.Add(Me.PictureBox1)
        Me.General.Controls.Add(Me.Title)
        Me.General.Controls.Add(Me.sex)
        Me.General.Controls.Add(Me.BOD)
        Me.General.Controls.Add(Me.web)
        Me.General.Controls.Add(Me.State)
        Me.General.Controls.Add(Me.pname)
        Me.General.Controls.Add(Me.City)
        Me.General.Controls.Add(Me.Email)
        Me.General.Controls.Add(Me.Zip)
        Me.General.Controls.Add(Me.phonep)
        Me.General.Controls.Add(Me.phonea)
        Me.General.Controls.Add(Me.Address)
        Me.General.Controls.Add(Me.Label7)
        Me.General.Controls.Add(Me.Label8)
        Me.General.Controls.Add(Me.Label6)
        Me.General.Controls.Add(Me.Label15)
        Me.General.Controls.Add(Me.Country)
        Me.General.Controls.Add(Me.Label5)
        Me.General.Controls.Add(Me.Label14)
        Me.General.Controls.Add(Me.Label3)
        Me.General.Controls.Add(Me.Label9)
        Me.General.Controls.Add(Me.Label12)
        Me.General.Controls.Add(Me.Label2)
        Me.General.Controls.Add(Me.Label13)
        Me.General.Controls.Add(Me.Label4)
        Me.General.Controls.Add(Me.Label10)
        Me.General.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.General.Location = New System.Drawing.Point(4, 22)
        Me.General.Name = "General"
        Me.General.Padding = New System.Windows.Forms.Padding(3)
        Me.General.Size = New System.Drawing.Size(807, 308)
        Me.General.TabIndex = 8
        Me.General.Text = "General"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label37.Location = New System.Drawing.Point(116, 72)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(214, 14)
        Me.Label37.TabIndex = 1182
        Me.Label37.Text = "First Name        Middle Name       Last Name"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label36.Location = New System.Drawing.Point(394, 207)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(17, 22)
        Me.Label36.TabIndex = 1181
        Me.Label36.Text = "*"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label35.Location = New System.Drawing.Point(394, 144)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(17, 22)
        Me.Label35.TabIndex = 1180
        Me.Label35.Text = "*"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label33.Location = New System.Drawing.Point(732, 172)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(17, 22)
        Me.Label33.TabIndex = 1179
        Me.Label33.Text = "*"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label32.Location = New System.Drawing.Point(394, 54)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(17, 22)
        Me.Label32.TabIndex = 1178
        Me.Label32.Text = "*"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(5, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 15)
        Me.Label1.TabIndex = 1168
        Me.Label1.Text = "General Details"
        '
        'Button2
        '
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(700, 133)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(32, 32)
        Me.Button2.TabIndex = 14
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.Location = New System.Drawing.Point(662, 133)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(32, 32)
        Me.Button6.TabIndex = 15
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(741, 271)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(60, 23)
        Me.Button8.TabIndex = 13
        Me.Button8.Text = "Next"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(526, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(130, 160)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 338
        Me.PictureBox1.TabStop = False
        '
        'Title
        '
        Me.Title.AccessibleName = "0"
        Me.Title.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Title.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Title.FormattingEnabled = True
        Me.Title.Items.AddRange(New Object() {"Mr", "Mrs", "Ms", "Miss"})
        Me.Title.Location = New System.Drawing.Point(119, 24)
        Me.Title.Name = "Title"
        Me.Title.Size = New System.Drawing.Size(118, 23)
        Me.Title.TabIndex = 0
        '
        'sex
        '
        Me.sex.AccessibleName = "0"
        Me.sex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sex.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sex.FormattingEnabled = True
        Me.sex.Items.AddRange(New Object() {"Male", "Female"})
        Me.sex.Location = New System.Drawing.Point(119, 114)
        Me.sex.Name = "sex"
        Me.sex.Size = New System.Drawing.Size(118, 23)
        Me.sex.TabIndex = 3
        '
        'BOD
        '
        Me.BOD.CalendarForeColor = System.Drawing.Color.SteelBlue
        Me.BOD.CalendarTitleBackColor = System.Drawing.Color.OrangeRed
        Me.BOD.CalendarTrailingForeColor = System.Drawing.Color.DimGray
        Me.BOD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BOD.Location = New System.Drawing.Point(119, 89)
        Me.BOD.Name = "BOD"
        Me.BOD.Size = New System.Drawing.Size(220, 21)
        Me.BOD.TabIndex = 2
        '
        'web
        '
        Me.web.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.web.Location = New System.Drawing.Point(526, 219)
        Me.web.Name = "web"
        Me.web.Size = New System.Drawing.Size(274, 21)
        Me.web.TabIndex = 11
        '
        'State
        '
        Me.State.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.State.Location = New System.Drawing.Point(119, 229)
        Me.State.Name = "State"
        Me.State.Size = New System.Drawing.Size(275, 21)
        Me.State.TabIndex = 6
        '
        'pname
        '
        Me.pname.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.pname.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.pname.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pname.Location = New System.Drawing.Point(119, 51)
        Me.pname.Name = "pname"
        Me.pname.Size = New System.Drawing.Size(275, 21)
        Me.pname.TabIndex = 1
        '
        'City
        '
        Me.City.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.City.Location = New System.Drawing.Point(119, 204)
        Me.City.Name = "City"
        Me.City.Size = New System.Drawing.Size(275, 21)
        Me.City.TabIndex = 5
        '
        'Email
        '
        Me.Email.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Email.Location = New System.Drawing.Point(526, 244)
        Me.Email.Name = "Email"
        Me.Email.Size = New System.Drawing.Size(274, 21)
        Me.Email.TabIndex = 12
        '
        'Zip
        '
        Me.Zip.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zip.Location = New System.Drawing.Point(119, 254)
        Me.Zip.Name = "Zip"
        Me.Zip.Size = New System.Drawing.Size(118, 21)
        Me.Zip.TabIndex = 7
        '
        'phonep
        '
        Me.phonep.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.phonep.Location = New System.Drawing.Point(526, 169)
        Me.phonep.Name = "phonep"
        Me.phonep.Size = New System.Drawing.Size(206, 21)
        Me.phonep.TabIndex = 9
        '
        'phonea
        '
        Me.phonea.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.phonea.Location = New System.Drawing.Point(526, 194)
        Me.phonea.Name = "phonea"
        Me.phonea.Size = New System.Drawing.Size(206, 21)
        Me.phonea.TabIndex = 10
        '
        'Address
        '
        Me.Address.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address.Location = New System.Drawing.Point(119, 141)
        Me.Address.Multiline = True
        Me.Address.Name = "Address"
        Me.Address.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Address.Size = New System.Drawing.Size(275, 59)
        Me.Address.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(491, 222)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 15)
        Me.Label7.TabIndex = 334
        Me.Label7.Text = "Web"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(484, 247)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 15)
        Me.Label8.TabIndex = 335
        Me.Label8.Text = "Email"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(413, 197)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 15)
        Me.Label6.TabIndex = 336
        Me.Label6.Text = "Phone (Alternetive)"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(89, 207)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(27, 15)
        Me.Label15.TabIndex = 337
        Me.Label15.Text = "City"
        '
        'Country
        '
        Me.Country.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Country.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Country.FormattingEnabled = True
        Me.Country.Items.AddRange(New Object() {"Afghanistan ", "Albania ", "Algeria ", "American Samoa", "Andorra ", "Angola ", "Anguilla ", "Antarctica", "Antigua and Barbuda ", "Argentina ", "Armenia ", "Aruba", "Australia ", "Austria ", "Azerbaijan ", "Bahamas", "Bahrain ", "Bangladesh ", "Barbados ", "Belarus", "Belgium ", "Belize ", "Benin ", "Bermuda", "Bhutan ", "Bolivia ", "Bosnia and Herzegovina ", "Botswana", "Bouvet Island ", "Brazil ", "British Indian Ocean Territory ", "Brunei", "Bulgaria ", "Burkina Faso ", "Burundi ", "Cambodia", "Cameroon ", "Canada ", "Cape Verde ", "Cayman Islands", "Central African Republic ", "Chad ", "Chile ", "China", "Christmas Island ", "Cocos (Keeling) Islands ", "Colombia ", "Comoros", "Congo ", "Congo, The Democratic Republic of the ", "Cook Islands ", "Costa Rica", "Côte d’Ivoire ", "Croatia ", "Cuba ", "Cyprus", "Czech Republic ", "Denmark ", "Djibouti ", "Dominica", "Dominican Republic ", "East Timor ", "Ecuador ", "Egypt", "El Salvador ", "Equatorial Guinea ", "Eritrea ", "Estonia", "Ethiopia ", "Falkland Islands ", "Faroe Islands ", "Fiji Islands", "Finland ", "France ", "French Guiana ", "French Polynesia", "French Southern territories ", "Gabon ", "Gambia ", "Georgia", "Germany ", "Ghana ", "Gibraltar ", "Greece", "Greenland ", "Grenada ", "Guadeloupe ", "Guam", "Guatemala ", "Guinea ", "Guinea-Bissau ", "Guyana", "Haiti ", "Heard Island and McDonald Islands ", "Holy See (Vatican City State) ", "Honduras", "Hong Kong ", "Hungary ", "Iceland ", "India", "Indonesia ", "Iran ", "Iraq ", "Ireland", "Israel ", "Italy ", "Jamaica ", "Japan", "Jordan ", "Kazakstan ", "Kenya ", "Kiribati", "Kuwait ", "Kyrgyzstan ", "Laos ", "Latvia", "Lebanon ", "Lesotho ", "Liberia ", "Libyan Arab Jamahiriya", "Liechtenstein ", "Lithuania ", "Luxembourg ", "Macao", "Macedonia ", "Madagascar ", "Malawi ", "Malaysia", "Maldives ", "Mali ", "Malta ", "Marshall Islands", "Martinique ", "Mauritania ", "Mauritius ", "Mayotte", "Mexico ", "Micronesia, Federated States of ", "Moldova ", "Monaco", "Mongolia ", "Montserrat ", "Morocco ", "Mozambique", "Myanmar ", "Namibia ", "Nauru ", "Nepal", "Netherlands ", "Netherlands Antilles ", "New Caledonia ", "New Zealand", "Nicaragua ", "Niger ", "Nigeria ", "Niue", "Norfolk Island ", "North Korea ", "Northern Mariana Islands ", "Norway", "Oman ", "Pakistan ", "Palau ", "Palestine", "Panama ", "Papua New Guinea ", "Paraguay ", "Peru", "Philippines ", "Pitcairn ", "Poland ", "Portugal", "Puerto Rico ", "Qatar ", "Réunion ", "Romania", "Russian Federation ", "Rwanda ", "Saint Helena ", "Saint Kitts and Nevis", "Saint Lucia ", "Saint Pierre and Miquelon ", "Saint Vincent and the Grenadines ", "Samoa", "San Marino ", "Sao Tome and Principe ", "Saudi Arabia ", "Senegal", "Seychelles ", "Sierra Leone ", "Singapore ", "Slovakia", "Slovenia ", "Solomon Islands ", "Somalia ", "South Africa", "South Georgia and the South Sandwich Islands ", "South Korea ", "Spain ", "Sri Lanka", "Sudan ", "Suriname ", "Svalbard and Jan Mayen ", "Swaziland", "Sweden ", "Switzerland ", "Syria ", "Taiwan", "Tajikistan ", "Tanzania ", "Thailand ", "Togo", "Tokelau ", "Tonga ", "Trinidad and Tobago ", "Tunisia", "Turkey ", "Turkmenistan ", "Turks and Caicos Islands ", "Tuvalu", "Uganda ", "Ukraine ", "United Arab Emirates ", "United Kingdom", "United States ", "United States Minor Outlying Islands ", "Uruguay ", "Uzbekistan", "Vanuatu ", "Venezuela ", "Vietnam ", "Virgin Islands, British", "Virgin Islands, U.S. ", "Wallis and Futuna ", "Western Sahara ", "Yemen", "Yugoslavia ", "Zambia ", "Zimbabwe"})
        Me.Country.Location = New System.Drawing.Point(119, 279)
        Me.Country.Name = "Country"
        Me.Country.Size = New System.Drawing.Size(275, 23)
        Me.Country.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(427, 172)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 15)
        Me.Label5.TabIndex = 333
        Me.Label5.Text = "Phone (Primary)"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(63, 144)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 15)
        Me.Label14.TabIndex = 332
        Me.Label14.Text = "Address"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(67, 282)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 15)
        Me.Label3.TabIndex = 328
        Me.Label3.Text = "Country"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(54, 27)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 15)
        Me.Label9.TabIndex = 331
        Me.Label9.Text = "Salutation"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(75, 54)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(41, 15)
        Me.Label12.TabIndex = 327
        Me.Label12.Text = "Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(68, 117)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 15)
        Me.Label2.TabIndex = 330
        Me.Label2.Text = "Gender"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(42, 92)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(74, 15)
        Me.Label13.TabIndex = 329
        Me.Label13.Text = "Date of Birth"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(81, 232)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 15)
        Me.Label4.TabIndex = 325
        Me.Label4.Text = "State"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(59, 257)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 15)
        Me.Label10.TabIndex = 326
        Me.Label10.Text = "Zip Code"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.General)
        Me.TabControl1.Controls.Add(Me.Work)
        Me.TabControl1.Location = New System.Drawing.Point(1, 102)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(815, 334)
        Me.TabControl1.TabIndex = 294
        '
        'Work
        '
        Me.Work.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Work.Controls.Add(Me.Label34)
        Me.Work.Controls.Add(Me.HDate)
        Me.Work.Controls.Add(Me.Label26)
        Me.Work.Controls.Add(Me.Button7)
        Me.Work.Controls.Add(Me.bttnPeriod)
        Me.Work.Controls.Add(Me.Jobtitle)
        Me.Work.Controls.Add(Me.Department)
        Me.Work.Controls.Add(Me.OT)
        Me.Work.Controls.Add(Me.Salary)
        Me.Work.Controls.Add(Me.HW)
        Me.Work.Controls.Add(Me.Note)
        Me.Work.Controls.Add(Me.Education)
        Me.Work.Controls.Add(Me.Label57)
        Me.Work.Controls.Add(Me.Label11)
        Me.Work.Controls.Add(Me.Label65)
        Me.Work.Controls.Add(Me.Label64)
        Me.Work.Controls.Add(Me.Label59)
        Me.Work.Controls.Add(Me.Label66)
        Me.Work.Controls.Add(Me.Label61)
        Me.Work.Controls.Add(Me.Label62)
        Me.Work.Location = New System.Drawing.Point(4, 22)
        Me.Work.Name = "Work"
        Me.Work.Padding = New System.Windows.Forms.Padding(3)
        Me.Work.Size = New System.Drawing.Size(807, 308)
        Me.Work.TabIndex = 9
        Me.Work.Text = "Work   "
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label34.Location = New System.Drawing.Point(193, 125)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(17, 22)
        Me.Label34.TabIndex = 1178
        Me.Label34.Text = "*"
        '
        'HDate
        '
        Me.HDate.CalendarForeColor = System.Drawing.Color.SteelBlue
        Me.HDate.CalendarTitleBackColor = System.Drawing.Color.OrangeRed
        Me.HDate.CalendarTrailingForeColor = System.Drawing.Color.DimGray
        Me.HDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HDate.Location = New System.Drawing.Point(119, 101)
        Me.HDate.Name = "HDate"
        Me.HDate.Size = New System.Drawing.Size(220, 21)
        Me.HDate.TabIndex = 20
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label26.Location = New System.Drawing.Point(5, 5)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(89, 15)
        Me.Label26.TabIndex = 1169
        Me.Label26.Text = "Official Details"
        '
        'Button7
        '
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.Image = CType(resources.GetObject("Button7.Image"), System.Drawing.Image)
        Me.Button7.Location = New System.Drawing.Point(400, 70)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(22, 23)
        Me.Button7.TabIndex = 17
        Me.Button7.UseVisualStyleBackColor = True
        '
        'bttnPeriod
        '
        Me.bttnPeriod.ForeColor = System.Drawing.Color.Black
        Me.bttnPeriod.Image = CType(resources.GetObject("bttnPeriod.Image"), System.Drawing.Image)
        Me.bttnPeriod.Location = New System.Drawing.Point(400, 43)
        Me.bttnPeriod.Name = "bttnPeriod"
        Me.bttnPeriod.Size = New System.Drawing.Size(22, 23)
        Me.bttnPeriod.TabIndex = 15
        Me.bttnPeriod.UseVisualStyleBackColor = True
        '
        'Jobtitle
        '
        Me.Jobtitle.DataSource = Me.BindingSource2
        Me.Jobtitle.DisplayMember = "Jobtitle"
        Me.Jobtitle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Jobtitle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Jobtitle.FormattingEnabled = True
        Me.Jobtitle.Location = New System.Drawing.Point(119, 70)
        Me.Jobtitle.Name = "Jobtitle"
        Me.Jobtitle.Size = New System.Drawing.Size(275, 23)
        Me.Jobtitle.TabIndex = 19
        Me.Jobtitle.ValueMember = "JobID"
        '
        'Department
        '
        Me.Department.DataSource = Me.BindingSource1
        Me.Department.DisplayMember = "Department"
        Me.Department.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Department.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Department.FormattingEnabled = True
        Me.Department.Location = New System.Drawing.Point(119, 43)
        Me.Department.Name = "Department"
        Me.Department.Size = New System.Drawing.Size(275, 23)
        Me.Department.TabIndex = 18
        Me.Department.ValueMember = "DepID"
        '
        'OT
        '
        Me.OT.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OT.Location = New System.Drawing.Point(119, 157)
        Me.OT.Name = "OT"
        Me.OT.Size = New System.Drawing.Size(74, 21)
        Me.OT.TabIndex = 22
        '
        'Salary
        '
        Me.Salary.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Salary.Location = New System.Drawing.Point(119, 128)
        Me.Salary.Name = "Salary"
        Me.Salary.Size = New System.Drawing.Size(74, 21)
        Me.Salary.TabIndex = 21
        '
        'HW
        '
        Me.HW.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HW.Location = New System.Drawing.Point(119, 184)
        Me.HW.Name = "HW"
        Me.HW.Size = New System.Drawing.Size(303, 21)
        Me.HW.TabIndex = 23
        '
        'Note
        '
        Me.Note.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Note.Location = New System.Drawing.Point(119, 211)
        Me.Note.Multiline = True
        Me.Note.Name = "Note"
        Me.Note.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Note.Size = New System.Drawing.Size(680, 62)
        Me.Note.TabIndex = 25
        '
        'Education
        '
        Me.Education.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Education.Location = New System.Drawing.Point(486, 64)
        Me.Education.Multiline = True
        Me.Education.Name = "Education"
        Me.Education.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Education.Size = New System.Drawing.Size(313, 141)
        Me.Education.TabIndex = 24
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(39, 131)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(77, 15)
        Me.Label57.TabIndex = 355
        Me.Label57.Text = "Salary/Month"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(57, 104)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 15)
        Me.Label11.TabIndex = 349
        Me.Label11.Text = "Hire Date"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(63, 74)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(53, 15)
        Me.Label65.TabIndex = 349
        Me.Label65.Text = "Job Title"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(44, 47)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(72, 15)
        Me.Label64.TabIndex = 349
        Me.Label64.Text = "Department"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.DimGray
        Me.Label59.Location = New System.Drawing.Point(483, 45)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(69, 15)
        Me.Label59.TabIndex = 350
        Me.Label59.Text = "Education :"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(58, 214)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(58, 15)
        Me.Label66.TabIndex = 349
        Me.Label66.Text = "Remarks"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(53, 160)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(63, 15)
        Me.Label61.TabIndex = 347
        Me.Label61.Text = "Over Time"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(46, 187)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(70, 15)
        Me.Label62.TabIndex = 348
        Me.Label62.Text = "Hours work"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CalendarForeColor = System.Drawing.Color.SteelBlue
        Me.DateTimePicker2.CalendarTitleBackColor = System.Drawing.Color.OrangeRed
        Me.DateTimePicker2.CalendarTrailingForeColor = System.Drawing.Color.DimGray
        Me.DateTimePicker2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(592, 70)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(220, 21)
        Me.DateTimePicker2.TabIndex = 1250
        Me.DateTimePicker2.TabStop = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(492, 73)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(97, 15)
        Me.Label24.TabIndex = 1251
        Me.Label24.Text = "Enrollment Date"
        '
        'txtDocNo
        '
        Me.txtDocNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtDocNo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDocNo.Location = New System.Drawing.Point(708, 95)
        Me.txtDocNo.Name = "txtDocNo"
        Me.txtDocNo.ReadOnly = True
        Me.txtDocNo.Size = New System.Drawing.Size(104, 22)
        Me.txtDocNo.TabIndex = 1249
        Me.txtDocNo.TabStop = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(626, 98)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(79, 15)
        Me.Label25.TabIndex = 1248
        Me.Label25.Text = "Ledger Code"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(4, 70)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(89, 15)
        Me.Label28.TabIndex = 1246
        Me.Label28.Text = "Enrollment No."
        '
        'PID
        '
        Me.PID.AutoSize = True
        Me.PID.BackColor = System.Drawing.Color.Transparent
        Me.PID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PID.ForeColor = System.Drawing.Color.OrangeRed
        Me.PID.Location = New System.Drawing.Point(99, 70)
        Me.PID.Name = "PID"
        Me.PID.Size = New System.Drawing.Size(14, 15)
        Me.PID.TabIndex = 1247
        Me.PID.Text = "0"
        '
        'EMP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BackgroundImage = My.Resources.Resources.BG04
        Me.ClientSize = New System.Drawing.Size(816, 466)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.txtDocNo)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.PID)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PanelTop)
        Me.Controls.Add(Me.TabControl1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EMP"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " HelthExpress V.1.5"
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpdDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VeldaBexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTop.ResumeLayout(False)
        Me.PanelTop.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.General.ResumeLayout(False)
        Me.General.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.Work.ResumeLayout(False)
        Me.Work.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents OpdDataSet1 As AdminPassControle.OPDDataSet
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DepartmentTableAdapter As VeldaBex.OPDDataSetTableAdapters.DepartmentTableAdapter
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents JobtitleTableAdapter As VeldaBex.OPDDataSetTableAdapters.JobtitleTableAdapter
    Friend WithEvents LedgersTableAdapter As VeldaBex.VeldaBexDataSetTableAdapters.LedgersTableAdapter
    Friend WithEvents VeldaBexDataSet As VeldaBex.VeldaBexDataSet
    Friend WithEvents BindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents PanelTop As System.Windows.Forms.Panel
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DeleteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents General As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Title As System.Windows.Forms.ComboBox
    Friend WithEvents sex As System.Windows.Forms.ComboBox
    Friend WithEvents BOD As System.Windows.Forms.DateTimePicker
    Friend WithEvents web As System.Windows.Forms.TextBox
    Friend WithEvents State As System.Windows.Forms.TextBox
    Friend WithEvents pname As System.Windows.Forms.TextBox
    Friend WithEvents City As System.Windows.Forms.TextBox
    Friend WithEvents Email As System.Windows.Forms.TextBox
    Friend WithEvents Zip As System.Windows.Forms.TextBox
    Friend WithEvents phonep As System.Windows.Forms.TextBox
    Friend WithEvents phonea As System.Windows.Forms.TextBox
    Friend WithEvents Address As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Country As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Work As System.Windows.Forms.TabPage
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents bttnPeriod As System.Windows.Forms.Button
    Friend WithEvents Jobtitle As System.Windows.Forms.ComboBox
    Friend WithEvents Department As System.Windows.Forms.ComboBox
    Friend WithEvents OT As System.Windows.Forms.TextBox
    Friend WithEvents Salary As System.Windows.Forms.TextBox
    Friend WithEvents HW As System.Windows.Forms.TextBox
    Friend WithEvents Note As System.Windows.Forms.TextBox
    Friend WithEvents Education As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtDocNo As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents PID As System.Windows.Forms.Label
    Friend WithEvents HDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
End Class
