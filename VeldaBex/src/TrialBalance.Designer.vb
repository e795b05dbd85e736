<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TrialBalance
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TrialBalance))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblTransID = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.lblCredit = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.VeldaBexViewDataSet = New VeldaBex.VeldaBexViewDataSet()
        Me.BndSrcTrialBalance = New System.Windows.Forms.BindingSource(Me.components)
        Me.TrialBalanceTableAdapter = New VeldaBex.VeldaBexViewDataSetTableAdapters.TrialBalanceTableAdapter()
        Me.BndSrcLedHistory = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedHistoryTableAdapter = New VeldaBex.VeldaBexViewDataSetTableAdapters.LedHistoryTableAdapter()
        Me.PanelTop = New System.Windows.Forms.Panel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PanelBottom = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.D_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.D_Particular = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.D_Parent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.D_Debit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.D_Credit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.D_InGrp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.D_Type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.VeldaBexViewDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BndSrcTrialBalance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BndSrcLedHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTop.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelBottom.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTransID
        '
        Me.lblTransID.AutoSize = True
        Me.lblTransID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransID.ForeColor = System.Drawing.Color.Black
        Me.lblTransID.Location = New System.Drawing.Point(143, 104)
        Me.lblTransID.Name = "lblTransID"
        Me.lblTransID.Size = New System.Drawing.Size(0, 17)
        Me.lblTransID.TabIndex = 973
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(739, 28)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(84, 23)
        Me.btnClose.TabIndex = 937
        Me.btnClose.Text = "&Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'lblCredit
        '
        Me.lblCredit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCredit.BackColor = System.Drawing.Color.SteelBlue
        Me.lblCredit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCredit.ForeColor = System.Drawing.Color.White
        Me.lblCredit.Location = New System.Drawing.Point(-3, 2)
        Me.lblCredit.Name = "lblCredit"
        Me.lblCredit.Size = New System.Drawing.Size(592, 23)
        Me.lblCredit.TabIndex = 1019
        Me.lblCredit.Text = " G r a n d T o t a l"
        Me.lblCredit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.BackColor = System.Drawing.Color.SteelBlue
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(589, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 23)
        Me.Label7.TabIndex = 1060
        Me.Label7.Text = "0.00"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.BackColor = System.Drawing.Color.SteelBlue
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(710, 2)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 23)
        Me.Label9.TabIndex = 1061
        Me.Label9.Text = "0.00"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VeldaBexViewDataSet
        '
        Me.VeldaBexViewDataSet.DataSetName = "VeldaBexViewDataSet"
        Me.VeldaBexViewDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BndSrcTrialBalance
        '
        Me.BndSrcTrialBalance.DataMember = "TrialBalance"
        Me.BndSrcTrialBalance.DataSource = Me.VeldaBexViewDataSet
        '
        'TrialBalanceTableAdapter
        '
        Me.TrialBalanceTableAdapter.ClearBeforeFill = True
        '
        'BndSrcLedHistory
        '
        Me.BndSrcLedHistory.DataMember = "LedHistory"
        Me.BndSrcLedHistory.DataSource = Me.VeldaBexViewDataSet
        '
        'LedHistoryTableAdapter
        '
        Me.LedHistoryTableAdapter.ClearBeforeFill = True
        '
        'PanelTop
        '
        Me.PanelTop.BackColor = System.Drawing.Color.Transparent
        Me.PanelTop.Controls.Add(Me.PictureBox4)
        Me.PanelTop.Controls.Add(Me.Label5)
        Me.PanelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTop.Location = New System.Drawing.Point(0, 0)
        Me.PanelTop.Name = "PanelTop"
        Me.PanelTop.Size = New System.Drawing.Size(830, 151)
        Me.PanelTop.TabIndex = 1245
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PictureBox4.Location = New System.Drawing.Point(0, 121)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(830, 30)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 1235
        Me.PictureBox4.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(3, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(132, 22)
        Me.Label5.TabIndex = 1234
        Me.Label5.Text = "Trial Balance"
        '
        'PanelBottom
        '
        Me.PanelBottom.Controls.Add(Me.Button3)
        Me.PanelBottom.Controls.Add(Me.lblCredit)
        Me.PanelBottom.Controls.Add(Me.Label7)
        Me.PanelBottom.Controls.Add(Me.Label9)
        Me.PanelBottom.Controls.Add(Me.btnClose)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Location = New System.Drawing.Point(0, 494)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(830, 56)
        Me.PanelBottom.TabIndex = 1250
        '
        'Button3
        '
        Me.Button3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Button3.Location = New System.Drawing.Point(-319, 55)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(84, 23)
        Me.Button3.TabIndex = 1005
        Me.Button3.Text = "Save"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.D_ID, Me.D_Particular, Me.D_Parent, Me.D_Debit, Me.D_Credit, Me.D_InGrp, Me.D_Type})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.GridColor = System.Drawing.Color.LightBlue
        Me.DataGridView1.Location = New System.Drawing.Point(0, 151)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(830, 343)
        Me.DataGridView1.TabIndex = 1251
        '
        'D_ID
        '
        Me.D_ID.DataPropertyName = "ID"
        Me.D_ID.HeaderText = "D_ID"
        Me.D_ID.Name = "D_ID"
        Me.D_ID.ReadOnly = True
        '
        'D_Particular
        '
        Me.D_Particular.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.D_Particular.DataPropertyName = "Particular"
        Me.D_Particular.HeaderText = "Particulars"
        Me.D_Particular.Name = "D_Particular"
        Me.D_Particular.ReadOnly = True
        '
        'D_Parent
        '
        Me.D_Parent.DataPropertyName = "Parent"
        Me.D_Parent.HeaderText = "D_Parent"
        Me.D_Parent.Name = "D_Parent"
        Me.D_Parent.ReadOnly = True
        '
        'D_Debit
        '
        Me.D_Debit.DataPropertyName = "Debit"
        Me.D_Debit.HeaderText = "Debit"
        Me.D_Debit.Name = "D_Debit"
        Me.D_Debit.ReadOnly = True
        Me.D_Debit.Width = 120
        '
        'D_Credit
        '
        Me.D_Credit.DataPropertyName = "Credit"
        Me.D_Credit.HeaderText = "Credit"
        Me.D_Credit.Name = "D_Credit"
        Me.D_Credit.ReadOnly = True
        Me.D_Credit.Width = 120
        '
        'D_InGrp
        '
        Me.D_InGrp.DataPropertyName = "InGrp"
        Me.D_InGrp.HeaderText = "D_InGrp"
        Me.D_InGrp.Name = "D_InGrp"
        Me.D_InGrp.ReadOnly = True
        '
        'D_Type
        '
        Me.D_Type.DataPropertyName = "Type"
        Me.D_Type.HeaderText = "D_Type"
        Me.D_Type.Name = "D_Type"
        Me.D_Type.ReadOnly = True
        '
        'TrialBalance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.BG03
        Me.ClientSize = New System.Drawing.Size(830, 550)
        Me.Controls.Add(Me.PanelBottom)
        Me.Controls.Add(Me.PanelTop)
        Me.Controls.Add(Me.lblTransID)
        Me.Controls.Add(Me.DataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TrialBalance"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "  Job Categories"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.VeldaBexViewDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BndSrcTrialBalance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BndSrcLedHistory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTop.ResumeLayout(False)
        Me.PanelTop.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelBottom.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTransID As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblCredit As System.Windows.Forms.Label
    Friend WithEvents ItemNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantiryDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents VeldaBexViewDataSet As VeldaBex.VeldaBexViewDataSet
    Friend WithEvents BndSrcTrialBalance As System.Windows.Forms.BindingSource
    Friend WithEvents TrialBalanceTableAdapter As VeldaBex.VeldaBexViewDataSetTableAdapters.TrialBalanceTableAdapter
    Friend WithEvents BndSrcLedHistory As System.Windows.Forms.BindingSource
    Friend WithEvents LedHistoryTableAdapter As VeldaBex.VeldaBexViewDataSetTableAdapters.LedHistoryTableAdapter
    Friend WithEvents PanelTop As System.Windows.Forms.Panel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents D_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents D_Particular As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents D_Parent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents D_Debit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents D_Credit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents D_InGrp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents D_Type As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
