<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PatientShifting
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.DS = New AdminPassControle.OPDDataSet
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.WardTableAdapter = New VeldaBex.OPDDataSetTableAdapters.WardTableAdapter
        Me.BedTableAdapter = New VeldaBex.OPDDataSetTableAdapters.BedTableAdapter
        Me.AdmitTableAdapter = New VeldaBex.OPDDataSetTableAdapters.AdmitTableAdapter
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.BedID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BedName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Detail = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label27 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.LAdmitID = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.OPDid = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.OldBed = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.OldWard = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.LBedID = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Lward = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.wchar = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        CType(Me.DS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DS
        '
        Me.DS.DataSetName = "OPDDataSet"
        Me.DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "Bed"
        Me.BindingSource2.DataSource = Me.DS
        Me.BindingSource2.Filter = "Status = 'Vacant' AND WardID = 0"
        '
        'WardTableAdapter
        '
        Me.WardTableAdapter.ClearBeforeFill = True
        '
        'BedTableAdapter
        '
        Me.BedTableAdapter.ClearBeforeFill = True
        '
        'AdmitTableAdapter
        '
        Me.AdmitTableAdapter.ClearBeforeFill = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TreeView1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView1)
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 40)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Size = New System.Drawing.Size(700, 250)
        Me.SplitContainer1.SplitterDistance = 202
        Me.SplitContainer1.TabIndex = 1246
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Nodes.Add("Wards")
        Me.TreeView1.TabIndex = 0
        '
        'DataGridView1
        '
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BedID, Me.BedName, Me.Detail})
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.DataSource = Me.BindingSource2
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.TabIndex = 1
        '
        'BedID
        '
        Me.BedID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BedID.DataPropertyName = "BedID"
        Me.BedID.FillWeight = 20.0!
        Me.BedID.HeaderText = "Bed ID"
        Me.BedID.Name = "BedID"
        Me.BedID.ReadOnly = True
        '
        'BedName
        '
        Me.BedName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BedName.DataPropertyName = "BedName"
        Me.BedName.FillWeight = 40.0!
        Me.BedName.HeaderText = "Free Bed"
        Me.BedName.Name = "BedName"
        Me.BedName.ReadOnly = True
        '
        'Detail
        '
        Me.Detail.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Detail.DataPropertyName = "Detail"
        Me.Detail.FillWeight = 40.0!
        Me.Detail.HeaderText = "Detail"
        Me.Detail.Name = "Detail"
        Me.Detail.ReadOnly = True
        '
        'Label27
        '
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label27.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label27.Location = New System.Drawing.Point(0, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(700, 40)
        Me.Label27.TabIndex = 1241
        Me.Label27.Text = "Patient Shifting"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.LAdmitID)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.OPDid)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.OldBed)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.OldWard)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.LBedID)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Lward)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.wchar)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 290)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(700, 130)
        Me.Panel1.TabIndex = 1240
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1300
        Me.Label1.Text = "Admit ID"
        '
        'LAdmitID
        '
        Me.LAdmitID.AutoSize = True
        Me.LAdmitID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAdmitID.ForeColor = System.Drawing.Color.OrangeRed
        Me.LAdmitID.Location = New System.Drawing.Point(90, 10)
        Me.LAdmitID.Name = "LAdmitID"
        Me.LAdmitID.TabIndex = 1301
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(240, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 1302
        Me.Label2.Text = "OPD ID"
        '
        'OPDid
        '
        Me.OPDid.AutoSize = True
        Me.OPDid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPDid.ForeColor = System.Drawing.Color.OrangeRed
        Me.OPDid.Location = New System.Drawing.Point(320, 10)
        Me.OPDid.Name = "OPDid"
        Me.OPDid.TabIndex = 1303
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(470, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 1304
        Me.Label3.Text = "From Bed"
        '
        'OldBed
        '
        Me.OldBed.AutoSize = True
        Me.OldBed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OldBed.ForeColor = System.Drawing.Color.OrangeRed
        Me.OldBed.Location = New System.Drawing.Point(550, 10)
        Me.OldBed.Name = "OldBed"
        Me.OldBed.TabIndex = 1305
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 35)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 1306
        Me.Label4.Text = "From Ward"
        '
        'OldWard
        '
        Me.OldWard.AutoSize = True
        Me.OldWard.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OldWard.ForeColor = System.Drawing.Color.OrangeRed
        Me.OldWard.Location = New System.Drawing.Point(90, 35)
        Me.OldWard.Name = "OldWard"
        Me.OldWard.TabIndex = 1307
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(240, 35)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 1308
        Me.Label5.Text = "To Bed"
        '
        'LBedID
        '
        Me.LBedID.AutoSize = True
        Me.LBedID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBedID.ForeColor = System.Drawing.Color.OrangeRed
        Me.LBedID.Location = New System.Drawing.Point(320, 35)
        Me.LBedID.Name = "LBedID"
        Me.LBedID.TabIndex = 1309
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(470, 35)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 1310
        Me.Label6.Text = "To Ward"
        '
        'Lward
        '
        Me.Lward.AutoSize = True
        Me.Lward.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lward.ForeColor = System.Drawing.Color.OrangeRed
        Me.Lward.Location = New System.Drawing.Point(550, 35)
        Me.Lward.Name = "Lward"
        Me.Lward.TabIndex = 1311
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 60)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 1312
        Me.Label7.Text = "Charge"
        '
        'wchar
        '
        Me.wchar.AutoSize = True
        Me.wchar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wchar.ForeColor = System.Drawing.Color.OrangeRed
        Me.wchar.Location = New System.Drawing.Point(90, 60)
        Me.wchar.Name = "wchar"
        Me.wchar.TabIndex = 1313
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(520, 95)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(84, 23)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Shift"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(610, 95)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(84, 23)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "Close"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PatientShifting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Panel1)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(700, 420)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Patient Shifting"
        Me.Name = "PatientShifting"
        CType(Me.DS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DS As AdminPassControle.OPDDataSet
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents WardTableAdapter As VeldaBex.OPDDataSetTableAdapters.WardTableAdapter
    Friend WithEvents BedTableAdapter As VeldaBex.OPDDataSetTableAdapters.BedTableAdapter
    Friend WithEvents AdmitTableAdapter As VeldaBex.OPDDataSetTableAdapters.AdmitTableAdapter
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents BedID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BedName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Detail As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LAdmitID As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OPDid As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents OldBed As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents OldWard As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LBedID As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Lward As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents wchar As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
