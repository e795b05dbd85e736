<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewOPDEntry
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewOPDEntry))
        Me.cmbMRN = New System.Windows.Forms.ComboBox
        Me.BndSrcMRN = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS = New AdminPassControle.OPDDataSet
        Me.Desc = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.OPDid = New System.Windows.Forms.Label
        Me.Cancel = New System.Windows.Forms.Button
        Me.Save = New System.Windows.Forms.Button
        Me.Idoc = New System.Windows.Forms.ComboBox
        Me.DT = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label12 = New System.Windows.Forms.Label
        Me.DocDBTableAdapter = New VeldaBex.OPDDataSetTableAdapters.DocDBTableAdapter
        Me.tme = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtPName = New System.Windows.Forms.TextBox
        Me.Adate = New System.Windows.Forms.DateTimePicker
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.MedicalRecordTableAdapter = New AdminPassControle.OPDDataSetTableAdapters.MedicalRecordTableAdapter
        CType(Me.BndSrcMRN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        'cmbMRN
        Me.cmbMRN.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.BndSrcMRN, "PName", True))
        Me.cmbMRN.DataSource = Me.BndSrcMRN
        Me.cmbMRN.DisplayMember = "MNR"
        Me.cmbMRN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMRN.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMRN.FormattingEnabled = True
        Me.cmbMRN.Location = New System.Drawing.Point(101, 91)
        Me.cmbMRN.Name = "cmbMRN"
        Me.cmbMRN.Size = New System.Drawing.Size(105, 23)
        Me.cmbMRN.TabIndex = 2
        Me.cmbMRN.ValueMember = "MNR"
        'BndSrcMRN
        Me.BndSrcMRN.DataMember = "MedicalRecord"
        Me.BndSrcMRN.DataSource = Me.DS
        Me.BndSrcMRN.Filter = "Status like 'Active'"
        'DS
        Me.DS.DataSetName = "OPDDataSet"
        Me.DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'Desc
        Me.Desc.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Desc.Location = New System.Drawing.Point(101, 188)
        Me.Desc.Multiline = True
        Me.Desc.Name = "Desc"
        Me.Desc.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Desc.Size = New System.Drawing.Size(342, 54)
        Me.Desc.TabIndex = 4
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(40, 191)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(58, 15)
        Me.Label14.TabIndex = 966
        Me.Label14.Text = "Remarks"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(27, 164)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 15)
        Me.Label2.TabIndex = 964
        Me.Label2.Text = "Incharge Dr"
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(16, 139)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 15)
        Me.Label4.TabIndex = 965
        Me.Label4.Text = "Patient Name"
        'OPDid
        Me.OPDid.AutoSize = True
        Me.OPDid.BackColor = System.Drawing.Color.Transparent
        Me.OPDid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPDid.ForeColor = System.Drawing.Color.OrangeRed
        Me.OPDid.Location = New System.Drawing.Point(56, 9)
        Me.OPDid.Name = "OPDid"
        Me.OPDid.Size = New System.Drawing.Size(21, 15)
        Me.OPDid.TabIndex = 963
        Me.OPDid.Text = "01"
        'Cancel
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Location = New System.Drawing.Point(349, 6)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(94, 23)
        Me.Cancel.TabIndex = 6
        Me.Cancel.Text = "&Cancel"
        'Save
        Me.Save.Location = New System.Drawing.Point(249, 6)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(94, 23)
        Me.Save.TabIndex = 5
        Me.Save.Text = "&Save"
        'Idoc
        Me.Idoc.DataSource = Me.DT
        Me.Idoc.DisplayMember = "DocName"
        Me.Idoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Idoc.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Idoc.FormattingEnabled = True
        Me.Idoc.Location = New System.Drawing.Point(101, 161)
        Me.Idoc.Name = "Idoc"
        Me.Idoc.Size = New System.Drawing.Size(342, 23)
        Me.Idoc.TabIndex = 3
        Me.Idoc.ValueMember = "DoctID"
        'DT
        Me.DT.DataMember = "DocDB"
        Me.DT.DataSource = Me.DS
        Me.DT.Filter = ""
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(62, 44)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(36, 15)
        Me.Label12.TabIndex = 972
        Me.Label12.Text = " Date"
        'DocDBTableAdapter
        Me.DocDBTableAdapter.ClearBeforeFill = True
        'tme
        Me.tme.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tme.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.tme.Location = New System.Drawing.Point(101, 66)
        Me.tme.Name = "tme"
        Me.tme.ShowUpDown = True
        Me.tme.Size = New System.Drawing.Size(105, 21)
        Me.tme.TabIndex = 1
        Me.tme.Tag = ""
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(63, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 15)
        Me.Label3.TabIndex = 972
        Me.Label3.Text = "Time"
        'Panel2
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.Controls.Add(Me.Save)
        Me.Panel2.Controls.Add(Me.Cancel)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 282)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(463, 33)
        Me.Panel2.TabIndex = 1275
        'Panel1
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.txtPName)
        Me.Panel1.Controls.Add(Me.Adate)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.tme)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.OPDid)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Desc)
        Me.Panel1.Controls.Add(Me.Idoc)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.cmbMRN)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Location = New System.Drawing.Point(0, 29)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(464, 253)
        Me.Panel1.TabIndex = 1274
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(63, 94)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 15)
        Me.Label1.TabIndex = 1218
        Me.Label1.Text = "MRN"
        'txtPName
        Me.txtPName.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BndSrcMRN, "PName", True))
        Me.txtPName.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.BndSrcMRN, "PatID", True))
        Me.txtPName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPName.Location = New System.Drawing.Point(101, 135)
        Me.txtPName.Name = "txtPName"
        Me.txtPName.ReadOnly = True
        Me.txtPName.Size = New System.Drawing.Size(168, 22)
        Me.txtPName.TabIndex = 1217
        Me.txtPName.TabStop = False
        'Adate
        Me.Adate.CalendarForeColor = System.Drawing.Color.SteelBlue
        Me.Adate.CalendarTitleBackColor = System.Drawing.Color.OrangeRed
        Me.Adate.CalendarTrailingForeColor = System.Drawing.Color.DimGray
        Me.Adate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Adate.Location = New System.Drawing.Point(101, 41)
        Me.Adate.Name = "Adate"
        Me.Adate.Size = New System.Drawing.Size(220, 21)
        Me.Adate.TabIndex = 0
        Me.Adate.TabStop = False
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label5.Location = New System.Drawing.Point(3, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 15)
        Me.Label5.TabIndex = 912
        Me.Label5.Text = "OPD No."
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label27.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(362, 5)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(89, 19)
        Me.Label27.TabIndex = 1276
        Me.Label27.Text = "OPD Entry"
        'MedicalRecordTableAdapter
        Me.MedicalRecordTableAdapter.ClearBeforeFill = True
        'NewOPDEntry
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.BG04
        Me.ClientSize = New System.Drawing.Size(463, 315)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "NewOPDEntry"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OphthalmologyExpress V.1.5"
        CType(Me.BndSrcMRN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbMRN As System.Windows.Forms.ComboBox
    Friend WithEvents Desc As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents OPDid As System.Windows.Forms.Label
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents Save As System.Windows.Forms.Button
    Friend WithEvents Idoc As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents DS As AdminPassControle.OPDDataSet
    Friend WithEvents DT As System.Windows.Forms.BindingSource
    Friend WithEvents DocDBTableAdapter As VeldaBex.OPDDataSetTableAdapters.DocDBTableAdapter
    Friend WithEvents tme As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Adate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents BndSrcMRN As System.Windows.Forms.BindingSource
    Friend WithEvents MedicalRecordTableAdapter As AdminPassControle.OPDDataSetTableAdapters.MedicalRecordTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPName As System.Windows.Forms.TextBox
End Class
