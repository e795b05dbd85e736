<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DoctorsEntry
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DoctorsEntry))
        Me.DocType = New System.Windows.Forms.ComboBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.General = New System.Windows.Forms.TabPage
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.bttnPeriod = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Title = New System.Windows.Forms.ComboBox
        Me.sex = New System.Windows.Forms.ComboBox
        Me.BOD = New System.Windows.Forms.DateTimePicker
        Me.web = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.State = New System.Windows.Forms.TextBox
        Me.pname = New System.Windows.Forms.TextBox
        Me.City = New System.Windows.Forms.TextBox
        Me.Email = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Zip = New System.Windows.Forms.TextBox
        Me.phonep = New System.Windows.Forms.TextBox
        Me.phonea = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Country = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Address = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Work = New System.Windows.Forms.TabPage
        Me.Label10 = New System.Windows.Forms.Label
        Me.Wweb = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Wstate = New System.Windows.Forms.TextBox
        Me.Job = New System.Windows.Forms.TextBox
        Me.Wcity = New System.Windows.Forms.TextBox
        Me.Wemail = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Wzip = New System.Windows.Forms.TextBox
        Me.Wphonep = New System.Windows.Forms.TextBox
        Me.Wphonea = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Wcountry = New System.Windows.Forms.ComboBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.Waddress = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Addinfo = New System.Windows.Forms.TextBox
        Me.Company = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.LedgersTableAdapter = New VeldaBex.VeldaBexDataSetTableAdapters.LedgersTableAdapter
        Me.VeldaBexDataSet = New VeldaBex.VeldaBexDataSet
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelTop = New System.Windows.Forms.Panel
        Me.Label16 = New System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.DeleteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtDocNo = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.PID = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.General.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Work.SuspendLayout()
        CType(Me.VeldaBexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTop.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DocType
        '
        Me.DocType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DocType.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DocType.FormattingEnabled = True
        Me.DocType.Items.AddRange(New Object() {"Doctor Incharge", "Channeling"})
        Me.DocType.Location = New System.Drawing.Point(119, 23)
        Me.DocType.Name = "DocType"
        Me.DocType.Size = New System.Drawing.Size(274, 23)
        Me.DocType.TabIndex = 14
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(722, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(84, 23)
        Me.Button1.TabIndex = 28
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(632, 5)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(84, 23)
        Me.Button3.TabIndex = 27
        Me.Button3.Text = "Save"
        Me.Button3.UseVisualStyleBackColor = True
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
        'General
        '
        Me.General.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.General.Controls.Add(Me.Label37)
        Me.General.Controls.Add(Me.Label21)
        Me.General.Controls.Add(Me.Label19)
        Me.General.Controls.Add(Me.Label20)
        Me.General.Controls.Add(Me.Button4)
        Me.General.Controls.Add(Me.bttnPeriod)
        Me.General.Controls.Add(Me.Button2)
        Me.General.Controls.Add(Me.PictureBox1)
        Me.General.Controls.Add(Me.Title)
        Me.General.Controls.Add(Me.sex)
        Me.General.Controls.Add(Me.BOD)
        Me.General.Controls.Add(Me.web)
        Me.General.Controls.Add(Me.Label7)
        Me.General.Controls.Add(Me.Label8)
        Me.General.Controls.Add(Me.State)
        Me.General.Controls.Add(Me.pname)
        Me.General.Controls.Add(Me.City)
        Me.General.Controls.Add(Me.Email)
        Me.General.Controls.Add(Me.Label6)
        Me.General.Controls.Add(Me.Zip)
        Me.General.Controls.Add(Me.phonep)
        Me.General.Controls.Add(Me.phonea)
        Me.General.Controls.Add(Me.Label15)
        Me.General.Controls.Add(Me.Country)
        Me.General.Controls.Add(Me.Label5)
        Me.General.Controls.Add(Me.Address)
        Me.General.Controls.Add(Me.Label14)
        Me.General.Controls.Add(Me.Label3)
        Me.General.Controls.Add(Me.Label9)
        Me.General.Controls.Add(Me.Label12)
        Me.General.Controls.Add(Me.Label1)
        Me.General.Controls.Add(Me.Label13)
        Me.General.Controls.Add(Me.Label4)
        Me.General.Controls.Add(Me.Label2)
        Me.General.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.General.Location = New System.Drawing.Point(4, 22)
        Me.General.Name = "General"
        Me.General.Padding = New System.Windows.Forms.Padding(3)
        Me.General.Size = New System.Drawing.Size(807, 308)
        Me.General.TabIndex = 5
        Me.General.Text = "General"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label21.Location = New System.Drawing.Point(732, 172)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(17, 22)
        Me.Label21.TabIndex = 1176
        Me.Label21.Text = "*"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label19.Location = New System.Drawing.Point(394, 54)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(17, 22)
        Me.Label19.TabIndex = 1175
        Me.Label19.Text = "*"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label20.Location = New System.Drawing.Point(5, 5)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(93, 15)
        Me.Label20.TabIndex = 1168
        Me.Label20.Text = "General Details"
        '
        'Button4
        '
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.Location = New System.Drawing.Point(700, 133)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(32, 32)
        Me.Button4.TabIndex = 1008
        Me.Button4.UseVisualStyleBackColor = True
        '
        'bttnPeriod
        '
        Me.bttnPeriod.ForeColor = System.Drawing.Color.Black
        Me.bttnPeriod.Image = CType(resources.GetObject("bttnPeriod.Image"), System.Drawing.Image)
        Me.bttnPeriod.Location = New System.Drawing.Point(662, 133)
        Me.bttnPeriod.Name = "bttnPeriod"
        Me.bttnPeriod.Size = New System.Drawing.Size(32, 32)
        Me.bttnPeriod.TabIndex = 1008
        Me.bttnPeriod.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(741, 271)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(60, 23)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "Next"
        Me.Button2.UseVisualStyleBackColor = True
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
        Me.web.Size = New System.Drawing.Size(273, 21)
        Me.web.TabIndex = 11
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
        Me.Email.Size = New System.Drawing.Size(273, 21)
        Me.Email.TabIndex = 12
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(68, 117)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 15)
        Me.Label1.TabIndex = 330
        Me.Label1.Text = "Gender"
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
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(59, 257)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 15)
        Me.Label2.TabIndex = 326
        Me.Label2.Text = "Zip Code"
        '
        'Work
        '
        Me.Work.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Work.Controls.Add(Me.Label10)
        Me.Work.Controls.Add(Me.DocType)
        Me.Work.Controls.Add(Me.Wweb)
        Me.Work.Controls.Add(Me.Label54)
        Me.Work.Controls.Add(Me.Label55)
        Me.Work.Controls.Add(Me.Wstate)
        Me.Work.Controls.Add(Me.Job)
        Me.Work.Controls.Add(Me.Wcity)
        Me.Work.Controls.Add(Me.Wemail)
        Me.Work.Controls.Add(Me.Label56)
        Me.Work.Controls.Add(Me.Wzip)
        Me.Work.Controls.Add(Me.Wphonep)
        Me.Work.Controls.Add(Me.Wphonea)
        Me.Work.Controls.Add(Me.Label57)
        Me.Work.Controls.Add(Me.Wcountry)
        Me.Work.Controls.Add(Me.Label58)
        Me.Work.Controls.Add(Me.Waddress)
        Me.Work.Controls.Add(Me.Label63)
        Me.Work.Controls.Add(Me.Label65)
        Me.Work.Controls.Add(Me.Addinfo)
        Me.Work.Controls.Add(Me.Company)
        Me.Work.Controls.Add(Me.Label64)
        Me.Work.Controls.Add(Me.Label59)
        Me.Work.Controls.Add(Me.Label66)
        Me.Work.Controls.Add(Me.Label60)
        Me.Work.Controls.Add(Me.Label61)
        Me.Work.Controls.Add(Me.Label62)
        Me.Work.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Work.Location = New System.Drawing.Point(4, 22)
        Me.Work.Name = "Work"
        Me.Work.Padding = New System.Windows.Forms.Padding(3)
        Me.Work.Size = New System.Drawing.Size(807, 308)
        Me.Work.TabIndex = 6
        Me.Work.Text = "Work   "
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label10.Location = New System.Drawing.Point(5, 5)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 15)
        Me.Label10.TabIndex = 1169
        Me.Label10.Text = "Work Details"
        '
        'Wweb
        '
        Me.Wweb.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wweb.Location = New System.Drawing.Point(524, 189)
        Me.Wweb.Name = "Wweb"
        Me.Wweb.Size = New System.Drawing.Size(275, 21)
        Me.Wweb.TabIndex = 24
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(489, 192)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(32, 15)
        Me.Label54.TabIndex = 352
        Me.Label54.Text = "Web"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(482, 217)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(39, 15)
        Me.Label55.TabIndex = 353
        Me.Label55.Text = "Email"
        '
        'Wstate
        '
        Me.Wstate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wstate.Location = New System.Drawing.Point(119, 162)
        Me.Wstate.Name = "Wstate"
        Me.Wstate.Size = New System.Drawing.Size(275, 21)
        Me.Wstate.TabIndex = 18
        '
        'Job
        '
        Me.Job.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Job.Location = New System.Drawing.Point(119, 49)
        Me.Job.Name = "Job"
        Me.Job.Size = New System.Drawing.Size(275, 21)
        Me.Job.TabIndex = 15
        '
        'Wcity
        '
        Me.Wcity.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wcity.Location = New System.Drawing.Point(119, 137)
        Me.Wcity.Name = "Wcity"
        Me.Wcity.Size = New System.Drawing.Size(275, 21)
        Me.Wcity.TabIndex = 17
        '
        'Wemail
        '
        Me.Wemail.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wemail.Location = New System.Drawing.Point(524, 214)
        Me.Wemail.Name = "Wemail"
        Me.Wemail.Size = New System.Drawing.Size(275, 21)
        Me.Wemail.TabIndex = 25
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(411, 167)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(110, 15)
        Me.Label56.TabIndex = 354
        Me.Label56.Text = "Phone (Alternetive)"
        '
        'Wzip
        '
        Me.Wzip.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wzip.Location = New System.Drawing.Point(119, 187)
        Me.Wzip.Name = "Wzip"
        Me.Wzip.Size = New System.Drawing.Size(118, 21)
        Me.Wzip.TabIndex = 19
        '
        'Wphonep
        '
        Me.Wphonep.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wphonep.Location = New System.Drawing.Point(524, 139)
        Me.Wphonep.Name = "Wphonep"
        Me.Wphonep.Size = New System.Drawing.Size(275, 21)
        Me.Wphonep.TabIndex = 22
        '
        'Wphonea
        '
        Me.Wphonea.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wphonea.Location = New System.Drawing.Point(524, 164)
        Me.Wphonea.Name = "Wphonea"
        Me.Wphonea.Size = New System.Drawing.Size(276, 21)
        Me.Wphonea.TabIndex = 23
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(89, 140)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(27, 15)
        Me.Label57.TabIndex = 355
        Me.Label57.Text = "City"
        '
        'Wcountry
        '
        Me.Wcountry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Wcountry.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wcountry.FormattingEnabled = True
        Me.Wcountry.Items.AddRange(New Object() {"Afghanistan ", "Albania ", "Algeria ", "American Samoa", "Andorra ", "Angola ", "Anguilla ", "Antarctica", "Antigua and Barbuda ", "Argentina ", "Armenia ", "Aruba", "Australia ", "Austria ", "Azerbaijan ", "Bahamas", "Bahrain ", "Bangladesh ", "Barbados ", "Belarus", "Belgium ", "Belize ", "Benin ", "Bermuda", "Bhutan ", "Bolivia ", "Bosnia and Herzegovina ", "Botswana", "Bouvet Island ", "Brazil ", "British Indian Ocean Territory ", "Brunei", "Bulgaria ", "Burkina Faso ", "Burundi ", "Cambodia", "Cameroon ", "Canada ", "Cape Verde ", "Cayman Islands", "Central African Republic ", "Chad ", "Chile ", "China", "Christmas Island ", "Cocos (Keeling) Islands ", "Colombia ", "Comoros", "Congo ", "Congo, The Democratic Republic of the ", "Cook Islands ", "Costa Rica", "Côte d’Ivoire ", "Croatia ", "Cuba ", "Cyprus", "Czech Republic ", "Denmark ", "Djibouti ", "Dominica", "Dominican Republic ", "East Timor ", "Ecuador ", "Egypt", "El Salvador ", "Equatorial Guinea ", "Eritrea ", "Estonia", "Ethiopia ", "Falkland Islands ", "Faroe Islands ", "Fiji Islands", "Finland ", "France ", "French Guiana ", "French Polynesia", "French Southern territories ", "Gabon ", "Gambia ", "Georgia", "Germany ", "Ghana ", "Gibraltar ", "Greece", "Greenland ", "Grenada ", "Guadeloupe ", "Guam", "Guatemala ", "Guinea ", "Guinea-Bissau ", "Guyana", "Haiti ", "Heard Island and McDonald Islands ", "Holy See (Vatican City State) ", "Honduras", "Hong Kong ", "Hungary ", "Iceland ", "India", "Indonesia ", "Iran ", "Iraq ", "Ireland", "Israel ", "Italy ", "Jamaica ", "Japan", "Jordan ", "Kazakstan ", "Kenya ", "Kiribati", "Kuwait ", "Kyrgyzstan ", "Laos ", "Latvia", "Lebanon ", "Lesotho ", "Liberia ", "Libyan Arab Jamahiriya", "Liechtenstein ", "Lithuania ", "Luxembourg ", "Macao", "Macedonia ", "Madagascar ", "Malawi ", "Malaysia", "Maldives ", "Mali ", "Malta ", "Marshall Islands", "Martinique ", "Mauritania ", "Mauritius ", "Mayotte", "Mexico ", "Micronesia, Federated States of ", "Moldova ", "Monaco", "Mongolia ", "Montserrat ", "Morocco ", "Mozambique", "Myanmar ", "Namibia ", "Nauru ", "Nepal", "Netherlands ", "Netherlands Antilles ", "New Caledonia ", "New Zealand", "Nicaragua ", "Niger ", "Nigeria ", "Niue", "Norfolk Island ", "North Korea ", "Northern Mariana Islands ", "Norway", "Oman ", "Pakistan ", "Palau ", "Palestine", "Panama ", "Papua New Guinea ", "Paraguay ", "Peru", "Philippines ", "Pitcairn ", "Poland ", "Portugal", "Puerto Rico ", "Qatar ", "Réunion ", "Romania", "Russian Federation ", "Rwanda ", "Saint Helena ", "Saint Kitts and Nevis", "Saint Lucia ", "Saint Pierre and Miquelon ", "Saint Vincent and the Grenadines ", "Samoa", "San Marino ", "Sao Tome and Principe ", "Saudi Arabia ", "Senegal", "Seychelles ", "Sierra Leone ", "Singapore ", "Slovakia", "Slovenia ", "Solomon Islands ", "Somalia ", "South Africa", "South Georgia and the South Sandwich Islands ", "South Korea ", "Spain ", "Sri Lanka", "Sudan ", "Suriname ", "Svalbard and Jan Mayen ", "Swaziland", "Sweden ", "Switzerland ", "Syria ", "Taiwan", "Tajikistan ", "Tanzania ", "Thailand ", "Togo", "Tokelau ", "Tonga ", "Trinidad and Tobago ", "Tunisia", "Turkey ", "Turkmenistan ", "Turks and Caicos Islands ", "Tuvalu", "Uganda ", "Ukraine ", "United Arab Emirates ", "United Kingdom", "United States ", "United States Minor Outlying Islands ", "Uruguay ", "Uzbekistan", "Vanuatu ", "Venezuela ", "Vietnam ", "Virgin Islands, British", "Virgin Islands, U.S. ", "Wallis and Futuna ", "Western Sahara ", "Yemen", "Yugoslavia ", "Zambia ", "Zimbabwe"})
        Me.Wcountry.Location = New System.Drawing.Point(119, 212)
        Me.Wcountry.Name = "Wcountry"
        Me.Wcountry.Size = New System.Drawing.Size(275, 23)
        Me.Wcountry.TabIndex = 20
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(425, 142)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(96, 15)
        Me.Label58.TabIndex = 351
        Me.Label58.Text = "Phone (Primary)"
        '
        'Waddress
        '
        Me.Waddress.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Waddress.Location = New System.Drawing.Point(524, 76)
        Me.Waddress.Multiline = True
        Me.Waddress.Name = "Waddress"
        Me.Waddress.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Waddress.Size = New System.Drawing.Size(275, 59)
        Me.Waddress.TabIndex = 21
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(468, 79)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(53, 15)
        Me.Label63.TabIndex = 350
        Me.Label63.Text = "Address"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(63, 52)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(53, 15)
        Me.Label65.TabIndex = 349
        Me.Label65.Text = "Job Title"
        '
        'Addinfo
        '
        Me.Addinfo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Addinfo.Location = New System.Drawing.Point(119, 239)
        Me.Addinfo.Multiline = True
        Me.Addinfo.Name = "Addinfo"
        Me.Addinfo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Addinfo.Size = New System.Drawing.Size(681, 37)
        Me.Addinfo.TabIndex = 26
        '
        'Company
        '
        Me.Company.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Company.Location = New System.Drawing.Point(119, 74)
        Me.Company.Multiline = True
        Me.Company.Name = "Company"
        Me.Company.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Company.Size = New System.Drawing.Size(275, 59)
        Me.Company.TabIndex = 16
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(44, 27)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(72, 15)
        Me.Label64.TabIndex = 349
        Me.Label64.Text = "Department"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(56, 77)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(60, 15)
        Me.Label59.TabIndex = 350
        Me.Label59.Text = "Company"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(58, 242)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(58, 15)
        Me.Label66.TabIndex = 349
        Me.Label66.Text = "Remarks"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(67, 215)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(49, 15)
        Me.Label60.TabIndex = 349
        Me.Label60.Text = "Country"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(81, 165)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(35, 15)
        Me.Label61.TabIndex = 347
        Me.Label61.Text = "State"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(59, 190)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(57, 15)
        Me.Label62.TabIndex = 348
        Me.Label62.Text = "Zip Code"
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
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "Ledgers"
        Me.BindingSource1.DataSource = Me.VeldaBexDataSet
        '
        'PanelTop
        '
        Me.PanelTop.BackColor = System.Drawing.Color.Transparent
        Me.PanelTop.Controls.Add(Me.Label16)
        Me.PanelTop.Controls.Add(Me.ToolStrip1)
        Me.PanelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTop.Location = New System.Drawing.Point(0, 0)
        Me.PanelTop.Name = "PanelTop"
        Me.PanelTop.Size = New System.Drawing.Size(816, 67)
        Me.PanelTop.TabIndex = 1236
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(3, 5)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(106, 19)
        Me.Label16.TabIndex = 1237
        Me.Label16.Text = "Doctor Entry"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackgroundImage = Global.VeldaBex.My.Resources.Resources.menu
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
        Me.Panel1.BackgroundImage = Global.VeldaBex.My.Resources.Resources._100
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 433)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(816, 33)
        Me.Panel1.TabIndex = 1237
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label24.Location = New System.Drawing.Point(144, 9)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(77, 15)
        Me.Label24.TabIndex = 1175
        Me.Label24.Text = "are required."
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label23.Location = New System.Drawing.Point(130, 10)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(17, 22)
        Me.Label23.TabIndex = 1174
        Me.Label23.Text = "*"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label22.Location = New System.Drawing.Point(10, 9)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(123, 15)
        Me.Label22.TabIndex = 1173
        Me.Label22.Text = "All fields marked with"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarForeColor = System.Drawing.Color.SteelBlue
        Me.DateTimePicker1.CalendarTitleBackColor = System.Drawing.Color.OrangeRed
        Me.DateTimePicker1.CalendarTrailingForeColor = System.Drawing.Color.DimGray
        Me.DateTimePicker1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(592, 70)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(220, 21)
        Me.DateTimePicker1.TabIndex = 1244
        Me.DateTimePicker1.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(492, 73)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(97, 15)
        Me.Label18.TabIndex = 1245
        Me.Label18.Text = "Enrollment Date"
        '
        'txtDocNo
        '
        Me.txtDocNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtDocNo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDocNo.Location = New System.Drawing.Point(708, 95)
        Me.txtDocNo.Name = "txtDocNo"
        Me.txtDocNo.ReadOnly = True
        Me.txtDocNo.Size = New System.Drawing.Size(104, 22)
        Me.txtDocNo.TabIndex = 1243
        Me.txtDocNo.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(626, 98)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(79, 15)
        Me.Label11.TabIndex = 1242
        Me.Label11.Text = "Ledger Code"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(4, 70)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(89, 15)
        Me.Label17.TabIndex = 1240
        Me.Label17.Text = "Enrollment No."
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
        Me.PID.TabIndex = 1241
        Me.PID.Text = "0"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label37.Location = New System.Drawing.Point(116, 72)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(214, 14)
        Me.Label37.TabIndex = 1183
        Me.Label37.Text = "First Name        Middle Name       Last Name"
        '
        'DoctorsEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BackgroundImage = Global.VeldaBex.My.Resources.Resources.BG04
        Me.ClientSize = New System.Drawing.Size(816, 466)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txtDocNo)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.PID)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PanelTop)
        Me.Controls.Add(Me.TabControl1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DoctorsEntry"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " HelthExpress V.1.5"
        Me.TabControl1.ResumeLayout(False)
        Me.General.ResumeLayout(False)
        Me.General.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Work.ResumeLayout(False)
        Me.Work.PerformLayout()
        CType(Me.VeldaBexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTop.ResumeLayout(False)
        Me.PanelTop.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DocType As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents LedgersTableAdapter As VeldaBex.VeldaBexDataSetTableAdapters.LedgersTableAdapter
    Friend WithEvents VeldaBexDataSet As VeldaBex.VeldaBexDataSet
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents PanelTop As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DeleteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents General As System.Windows.Forms.TabPage
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents bttnPeriod As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Title As System.Windows.Forms.ComboBox
    Friend WithEvents sex As System.Windows.Forms.ComboBox
    Friend WithEvents BOD As System.Windows.Forms.DateTimePicker
    Friend WithEvents web As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents State As System.Windows.Forms.TextBox
    Friend WithEvents pname As System.Windows.Forms.TextBox
    Friend WithEvents City As System.Windows.Forms.TextBox
    Friend WithEvents Email As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Zip As System.Windows.Forms.TextBox
    Friend WithEvents phonep As System.Windows.Forms.TextBox
    Friend WithEvents phonea As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Country As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Address As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Work As System.Windows.Forms.TabPage
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Wweb As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Wstate As System.Windows.Forms.TextBox
    Friend WithEvents Job As System.Windows.Forms.TextBox
    Friend WithEvents Wcity As System.Windows.Forms.TextBox
    Friend WithEvents Wemail As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Wzip As System.Windows.Forms.TextBox
    Friend WithEvents Wphonep As System.Windows.Forms.TextBox
    Friend WithEvents Wphonea As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Wcountry As System.Windows.Forms.ComboBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Waddress As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Addinfo As System.Windows.Forms.TextBox
    Friend WithEvents Company As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtDocNo As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents PID As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
End Class
