<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MonthwiseTrans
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MonthwiseTrans))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblTransID = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.VeldaBexViewDataSet = New VeldaBex.VeldaBexViewDataSet()
        Me.Obal = New System.Windows.Forms.Label()
        Me.Ctot = New System.Windows.Forms.Label()
        Me.GT = New System.Windows.Forms.Label()
        Me.DTot = New System.Windows.Forms.Label()
        Me.LedgerIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BalanceTableAdapter = New VeldaBex.VeldaBexViewDataSetTableAdapters.BalanceTableAdapter()
        Me.PanelTop = New System.Windows.Forms.Panel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PanelBottom = New System.Windows.Forms.Panel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Year = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Month = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerIDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgerNameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VALDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OBalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VeldaBexViewDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lblTransID.Location = New System.Drawing.Point(145, 103)
        Me.lblTransID.Name = "lblTransID"
        Me.lblTransID.Size = New System.Drawing.Size(0, 17)
        Me.lblTransID.TabIndex = 1178
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(734, 32)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(84, 23)
        Me.btnClose.TabIndex = 1177
        Me.btnClose.Text = "&Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "Balance"
        Me.BindingSource1.DataSource = Me.VeldaBexViewDataSet
        '
        'VeldaBexViewDataSet
        '
        Me.VeldaBexViewDataSet.DataSetName = "VeldaBexViewDataSet"
        Me.VeldaBexViewDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Obal
        '
        Me.Obal.BackColor = System.Drawing.Color.SteelBlue
        Me.Obal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Obal.ForeColor = System.Drawing.Color.White
        Me.Obal.Location = New System.Drawing.Point(710, 6)
        Me.Obal.Name = "Obal"
        Me.Obal.Size = New System.Drawing.Size(120, 23)
        Me.Obal.TabIndex = 1189
        Me.Obal.Text = "0.00"
        Me.Obal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Ctot
        '
        Me.Ctot.BackColor = System.Drawing.Color.SteelBlue
        Me.Ctot.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctot.ForeColor = System.Drawing.Color.White
        Me.Ctot.Location = New System.Drawing.Point(595, 6)
        Me.Ctot.Name = "Ctot"
        Me.Ctot.Size = New System.Drawing.Size(114, 23)
        Me.Ctot.TabIndex = 1188
        Me.Ctot.Text = "0.00"
        Me.Ctot.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GT
        '
        Me.GT.BackColor = System.Drawing.Color.SteelBlue
        Me.GT.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GT.ForeColor = System.Drawing.Color.White
        Me.GT.Location = New System.Drawing.Point(0, 6)
        Me.GT.Name = "GT"
        Me.GT.Size = New System.Drawing.Size(477, 23)
        Me.GT.TabIndex = 1187
        Me.GT.Text = " G r a n d T o t a l"
        Me.GT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DTot
        '
        Me.DTot.BackColor = System.Drawing.Color.SteelBlue
        Me.DTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTot.ForeColor = System.Drawing.Color.White
        Me.DTot.Location = New System.Drawing.Point(474, 6)
        Me.DTot.Name = "DTot"
        Me.DTot.Size = New System.Drawing.Size(120, 23)
        Me.DTot.TabIndex = 1188
        Me.DTot.Text = "0.00"
        Me.DTot.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LedgerIDDataGridViewTextBoxColumn
        '
        Me.LedgerIDDataGridViewTextBoxColumn.DataPropertyName = "LedgerID"
        Me.LedgerIDDataGridViewTextBoxColumn.HeaderText = "LedgerID"
        Me.LedgerIDDataGridViewTextBoxColumn.Name = "LedgerIDDataGridViewTextBoxColumn"
        Me.LedgerIDDataGridViewTextBoxColumn.Visible = False
        '
        'LedgerNameDataGridViewTextBoxColumn
        '
        Me.LedgerNameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.LedgerNameDataGridViewTextBoxColumn.DataPropertyName = "LedgerName"
        Me.LedgerNameDataGridViewTextBoxColumn.FillWeight = 40.0!
        Me.LedgerNameDataGridViewTextBoxColumn.HeaderText = "LedgerName"
        Me.LedgerNameDataGridViewTextBoxColumn.Name = "LedgerNameDataGridViewTextBoxColumn"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "OBal"
        Me.DataGridViewTextBoxColumn1.HeaderText = "OBal"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'CBal
        '
        Me.CBal.DataPropertyName = "CBal"
        Me.CBal.HeaderText = "CBal"
        Me.CBal.Name = "CBal"
        '
        'BalanceTableAdapter
        '
        Me.BalanceTableAdapter.ClearBeforeFill = True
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
        Me.PanelTop.TabIndex = 1249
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
        Me.Label5.Size = New System.Drawing.Size(239, 22)
        Me.Label5.TabIndex = 1234
        Me.Label5.Text = "Monthwise Transactions"
        '
        'PanelBottom
        '
        Me.PanelBottom.Controls.Add(Me.GT)
        Me.PanelBottom.Controls.Add(Me.btnClose)
        Me.PanelBottom.Controls.Add(Me.DTot)
        Me.PanelBottom.Controls.Add(Me.Obal)
        Me.PanelBottom.Controls.Add(Me.Ctot)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Location = New System.Drawing.Point(0, 492)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(830, 58)
        Me.PanelBottom.TabIndex = 1254
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Year, Me.Month, Me.LedgerIDDataGridViewTextBoxColumn1, Me.LedgerNameDataGridViewTextBoxColumn1, Me.DRDataGridViewTextBoxColumn, Me.CRDataGridViewTextBoxColumn, Me.VALDataGridViewTextBoxColumn, Me.OBalDataGridViewTextBoxColumn, Me.DateDataGridViewTextBoxColumn, Me.MnDataGridViewTextBoxColumn, Me.CBalDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.BindingSource1
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.GridColor = System.Drawing.Color.LightBlue
        Me.DataGridView1.Location = New System.Drawing.Point(0, 151)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(830, 341)
        Me.DataGridView1.TabIndex = 1255
        '
        'Year
        '
        Me.Year.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Year.DataPropertyName = "Year"
        Me.Year.FillWeight = 10.0!
        Me.Year.HeaderText = "Year"
        Me.Year.Name = "Year"
        Me.Year.ReadOnly = True
        '
        'Month
        '
        Me.Month.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Month.DataPropertyName = "Month"
        Me.Month.FillWeight = 15.0!
        Me.Month.HeaderText = "Month"
        Me.Month.Name = "Month"
        Me.Month.ReadOnly = True
        '
        'LedgerIDDataGridViewTextBoxColumn1
        '
        Me.LedgerIDDataGridViewTextBoxColumn1.DataPropertyName = "LedgerID"
        Me.LedgerIDDataGridViewTextBoxColumn1.HeaderText = "LedgerID"
        Me.LedgerIDDataGridViewTextBoxColumn1.Name = "LedgerIDDataGridViewTextBoxColumn1"
        Me.LedgerIDDataGridViewTextBoxColumn1.ReadOnly = True
        Me.LedgerIDDataGridViewTextBoxColumn1.Visible = False
        '
        'LedgerNameDataGridViewTextBoxColumn1
        '
        Me.LedgerNameDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.LedgerNameDataGridViewTextBoxColumn1.DataPropertyName = "LedgerName"
        Me.LedgerNameDataGridViewTextBoxColumn1.FillWeight = 30.0!
        Me.LedgerNameDataGridViewTextBoxColumn1.HeaderText = "LedgerName"
        Me.LedgerNameDataGridViewTextBoxColumn1.Name = "LedgerNameDataGridViewTextBoxColumn1"
        Me.LedgerNameDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DRDataGridViewTextBoxColumn
        '
        Me.DRDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DRDataGridViewTextBoxColumn.DataPropertyName = "DR"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DRDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.DRDataGridViewTextBoxColumn.FillWeight = 15.0!
        Me.DRDataGridViewTextBoxColumn.HeaderText = "Debit"
        Me.DRDataGridViewTextBoxColumn.Name = "DRDataGridViewTextBoxColumn"
        Me.DRDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CRDataGridViewTextBoxColumn
        '
        Me.CRDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CRDataGridViewTextBoxColumn.DataPropertyName = "CR"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.CRDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.CRDataGridViewTextBoxColumn.FillWeight = 15.0!
        Me.CRDataGridViewTextBoxColumn.HeaderText = "Credit"
        Me.CRDataGridViewTextBoxColumn.Name = "CRDataGridViewTextBoxColumn"
        Me.CRDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VALDataGridViewTextBoxColumn
        '
        Me.VALDataGridViewTextBoxColumn.DataPropertyName = "VAL"
        Me.VALDataGridViewTextBoxColumn.HeaderText = "VAL"
        Me.VALDataGridViewTextBoxColumn.Name = "VALDataGridViewTextBoxColumn"
        Me.VALDataGridViewTextBoxColumn.ReadOnly = True
        Me.VALDataGridViewTextBoxColumn.Visible = False
        '
        'OBalDataGridViewTextBoxColumn
        '
        Me.OBalDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.OBalDataGridViewTextBoxColumn.DataPropertyName = "OBal"
        Me.OBalDataGridViewTextBoxColumn.FillWeight = 15.0!
        Me.OBalDataGridViewTextBoxColumn.HeaderText = "OBal"
        Me.OBalDataGridViewTextBoxColumn.Name = "OBalDataGridViewTextBoxColumn"
        Me.OBalDataGridViewTextBoxColumn.ReadOnly = True
        Me.OBalDataGridViewTextBoxColumn.Visible = False
        '
        'DateDataGridViewTextBoxColumn
        '
        Me.DateDataGridViewTextBoxColumn.DataPropertyName = "Date"
        Me.DateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DateDataGridViewTextBoxColumn.Name = "DateDataGridViewTextBoxColumn"
        Me.DateDataGridViewTextBoxColumn.ReadOnly = True
        Me.DateDataGridViewTextBoxColumn.Visible = False
        '
        'MnDataGridViewTextBoxColumn
        '
        Me.MnDataGridViewTextBoxColumn.DataPropertyName = "Mn"
        Me.MnDataGridViewTextBoxColumn.HeaderText = "Mn"
        Me.MnDataGridViewTextBoxColumn.Name = "MnDataGridViewTextBoxColumn"
        Me.MnDataGridViewTextBoxColumn.ReadOnly = True
        Me.MnDataGridViewTextBoxColumn.Visible = False
        '
        'CBalDataGridViewTextBoxColumn
        '
        Me.CBalDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CBalDataGridViewTextBoxColumn.DataPropertyName = "CBal"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.CBalDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.CBalDataGridViewTextBoxColumn.FillWeight = 15.0!
        Me.CBalDataGridViewTextBoxColumn.HeaderText = "Current Balance"
        Me.CBalDataGridViewTextBoxColumn.Name = "CBalDataGridViewTextBoxColumn"
        Me.CBalDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MonthwiseTrans
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.BG03
        Me.ClientSize = New System.Drawing.Size(830, 550)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.PanelBottom)
        Me.Controls.Add(Me.PanelTop)
        Me.Controls.Add(Me.lblTransID)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MonthwiseTrans"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VeldaBexViewDataSet, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents Obal As System.Windows.Forms.Label
    Friend WithEvents Ctot As System.Windows.Forms.Label
    Friend WithEvents GT As System.Windows.Forms.Label
    Friend WithEvents DTot As System.Windows.Forms.Label
    Friend WithEvents Expr3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Expr1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Expr2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Expr4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedgerIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedgerNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CBal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents VeldaBexViewDataSet As VeldaBex.VeldaBexViewDataSet
    Friend WithEvents BalanceTableAdapter As VeldaBex.VeldaBexViewDataSetTableAdapters.BalanceTableAdapter
    Friend WithEvents PanelTop As System.Windows.Forms.Panel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Year As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Month As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedgerIDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedgerNameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VALDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OBalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CBalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
