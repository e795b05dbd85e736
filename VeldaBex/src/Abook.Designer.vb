Partial Public Class Abook

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.General = New System.Windows.Forms.TabPage
        Me.Work = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.Title = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.AName = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Gender = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.BOD = New System.Windows.Forms.DateTimePicker
        Me.Label6 = New System.Windows.Forms.Label
        Me.Address = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.City = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.State = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Zip = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Country = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.phonep = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.phonealt = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Email = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.web = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label43 = New System.Windows.Forms.Label
        Me.Department = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Job = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.Company = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Waddress = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Wcity = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.Wstate = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.Wzip = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.Wcountry = New System.Windows.Forms.ComboBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.Wphonep = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.Wphonea = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.Wemail = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.Wweb = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.Note = New System.Windows.Forms.TextBox
        Me.PanelTop = New System.Windows.Forms.Panel
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.PID = New System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.General.SuspendLayout()
        Me.Work.SuspendLayout()
        Me.PanelTop.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.General)
        Me.TabControl1.Controls.Add(Me.Work)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 65)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(720, 330)
        Me.TabControl1.TabIndex = 0
        '
        'General
        '
        Me.General.Controls.Add(Me.Label1)
        Me.General.Controls.Add(Me.Title)
        Me.General.Controls.Add(Me.Label3)
        Me.General.Controls.Add(Me.AName)
        Me.General.Controls.Add(Me.Label4)
        Me.General.Controls.Add(Me.Gender)
        Me.General.Controls.Add(Me.Label5)
        Me.General.Controls.Add(Me.BOD)
        Me.General.Controls.Add(Me.Label6)
        Me.General.Controls.Add(Me.Address)
        Me.General.Controls.Add(Me.Label7)
        Me.General.Controls.Add(Me.City)
        Me.General.Controls.Add(Me.Label8)
        Me.General.Controls.Add(Me.State)
        Me.General.Controls.Add(Me.Label9)
        Me.General.Controls.Add(Me.Zip)
        Me.General.Controls.Add(Me.Label12)
        Me.General.Controls.Add(Me.Country)
        Me.General.Controls.Add(Me.Label13)
        Me.General.Controls.Add(Me.phonep)
        Me.General.Controls.Add(Me.Label14)
        Me.General.Controls.Add(Me.phonealt)
        Me.General.Controls.Add(Me.Label15)
        Me.General.Controls.Add(Me.Email)
        Me.General.Controls.Add(Me.Label40)
        Me.General.Controls.Add(Me.web)
        Me.General.Controls.Add(Me.PictureBox1)
        Me.General.Controls.Add(Me.Label41)
        Me.General.Controls.Add(Me.Button6)
        Me.General.Controls.Add(Me.Button8)
        Me.General.Controls.Add(Me.Button2)
        Me.General.Location = New System.Drawing.Point(4, 22)
        Me.General.Name = "General"
        Me.General.Size = New System.Drawing.Size(712, 304)
        Me.General.TabIndex = 0
        Me.General.Text = "General"
        Me.General.UseVisualStyleBackColor = True
        '
        'Work
        '
        Me.Work.Controls.Add(Me.Label43)
        Me.Work.Controls.Add(Me.Department)
        Me.Work.Controls.Add(Me.Label54)
        Me.Work.Controls.Add(Me.Job)
        Me.Work.Controls.Add(Me.Label55)
        Me.Work.Controls.Add(Me.Company)
        Me.Work.Controls.Add(Me.Label56)
        Me.Work.Controls.Add(Me.Waddress)
        Me.Work.Controls.Add(Me.Label57)
        Me.Work.Controls.Add(Me.Wcity)
        Me.Work.Controls.Add(Me.Label58)
        Me.Work.Controls.Add(Me.Wstate)
        Me.Work.Controls.Add(Me.Label59)
        Me.Work.Controls.Add(Me.Wzip)
        Me.Work.Controls.Add(Me.Label60)
        Me.Work.Controls.Add(Me.Wcountry)
        Me.Work.Controls.Add(Me.Label61)
        Me.Work.Controls.Add(Me.Wphonep)
        Me.Work.Controls.Add(Me.Label62)
        Me.Work.Controls.Add(Me.Wphonea)
        Me.Work.Controls.Add(Me.Label63)
        Me.Work.Controls.Add(Me.Wemail)
        Me.Work.Controls.Add(Me.Label64)
        Me.Work.Controls.Add(Me.Wweb)
        Me.Work.Controls.Add(Me.Label65)
        Me.Work.Controls.Add(Me.Note)
        Me.Work.Location = New System.Drawing.Point(4, 22)
        Me.Work.Name = "Work"
        Me.Work.Size = New System.Drawing.Size(712, 304)
        Me.Work.TabIndex = 1
        Me.Work.Text = "Work"
        Me.Work.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1201
        Me.Label1.Text = "Title"
        '
        'Title
        '
        Me.Title.FormattingEnabled = True
        Me.Title.Items.AddRange(New Object() {"Mr", "Mrs", "Ms", "Miss"})
        Me.Title.Location = New System.Drawing.Point(90, 15)
        Me.Title.Name = "Title"
        Me.Title.Size = New System.Drawing.Size(190, 21)
        Me.Title.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(300, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 1202
        Me.Label3.Text = "Name"
        '
        'AName
        '
        Me.AName.Location = New System.Drawing.Point(380, 15)
        Me.AName.Name = "AName"
        Me.AName.Size = New System.Drawing.Size(190, 21)
        Me.AName.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 1203
        Me.Label4.Text = "Gender"
        '
        'Gender
        '
        Me.Gender.FormattingEnabled = True
        Me.Gender.Items.AddRange(New Object() {"Male", "Female"})
        Me.Gender.Location = New System.Drawing.Point(90, 45)
        Me.Gender.Name = "Gender"
        Me.Gender.Size = New System.Drawing.Size(190, 21)
        Me.Gender.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(300, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 1204
        Me.Label5.Text = "Birth Date"
        '
        'BOD
        '
        Me.BOD.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.BOD.Location = New System.Drawing.Point(380, 45)
        Me.BOD.Name = "BOD"
        Me.BOD.Size = New System.Drawing.Size(190, 21)
        Me.BOD.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 78)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 1205
        Me.Label6.Text = "Address"
        '
        'Address
        '
        Me.Address.Location = New System.Drawing.Point(90, 75)
        Me.Address.Name = "Address"
        Me.Address.Size = New System.Drawing.Size(190, 21)
        Me.Address.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(300, 78)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 1206
        Me.Label7.Text = "City"
        '
        'City
        '
        Me.City.Location = New System.Drawing.Point(380, 75)
        Me.City.Name = "City"
        Me.City.Size = New System.Drawing.Size(190, 21)
        Me.City.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 108)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 1207
        Me.Label8.Text = "State"
        '
        'State
        '
        Me.State.Location = New System.Drawing.Point(90, 105)
        Me.State.Name = "State"
        Me.State.Size = New System.Drawing.Size(190, 21)
        Me.State.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(300, 108)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 1208
        Me.Label9.Text = "Zip"
        '
        'Zip
        '
        Me.Zip.Location = New System.Drawing.Point(380, 105)
        Me.Zip.Name = "Zip"
        Me.Zip.Size = New System.Drawing.Size(190, 21)
        Me.Zip.TabIndex = 8
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 138)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 1209
        Me.Label12.Text = "Country"
        '
        'Country
        '
        Me.Country.FormattingEnabled = True
        Me.Country.Items.AddRange(New Object() {"Afghanistan ", "Albania ", "Algeria ", "American Samoa", "Andorra ", "Angola ", "Anguilla ", "Antarctica", "Antigua and Barbuda ", "Argentina ", "Armenia ", "Aruba", "Australia ", "Austria ", "Azerbaijan ", "Bahamas", "Bahrain ", "Bangladesh ", "Barbados ", "Belarus", "Belgium ", "Belize ", "Benin ", "Bermuda", "Bhutan ", "Bolivia ", "Bosnia and Herzegovina ", "Botswana", "Bouvet Island ", "Brazil ", "British Indian Ocean Territory ", "Brunei", "Bulgaria ", "Burkina Faso ", "Burundi ", "Cambodia", "Cameroon ", "Canada ", "Cape Verde ", "Cayman Islands", "Central African Republic ", "Chad ", "Chile ", "China", "Christmas Island ", "Cocos (Keeling) Islands ", "Colombia ", "Comoros", "Congo ", "Congo, The Democratic Republic of the ", "Cook Islands ", "Costa Rica", "Côte d’Ivoire ", "Croatia ", "Cuba ", "Cyprus", "Czech Republic ", "Denmark ", "Djibouti ", "Dominica", "Dominican Republic ", "East Timor ", "Ecuador ", "Egypt", "El Salvador ", "Equatorial Guinea ", "Eritrea ", "Estonia", "Ethiopia ", "Falkland Islands ", "Faroe Islands ", "Fiji Islands", "Finland ", "France ", "French Guiana ", "French Polynesia", "French Southern territories ", "Gabon ", "Gambia ", "Georgia", "Germany ", "Ghana ", "Gibraltar ", "Greece", "Greenland ", "Grenada ", "Guadeloupe ", "Guam", "Guatemala ", "Guinea ", "Guinea-Bissau ", "Guyana", "Haiti ", "Heard Island and McDonald Islands ", "Holy See (Vatican City State) ", "Honduras", "Hong Kong ", "Hungary ", "Iceland ", "India", "Indonesia ", "Iran ", "Iraq ", "Ireland", "Israel ", "Italy ", "Jamaica ", "Japan", "Jordan ", "Kazakstan ", "Kenya ", "Kiribati", "Kuwait ", "Kyrgyzstan ", "Laos ", "Latvia", "Lebanon ", "Lesotho ", "Liberia ", "Libyan Arab Jamahiriya", "Liechtenstein ", "Lithuania ", "Luxembourg ", "Macao", "Macedonia ", "Madagascar ", "Malawi ", "Malaysia", "Maldives ", "Mali ", "Malta ", "Marshall Islands", "Martinique ", "Mauritania ", "Mauritius ", "Mayotte", "Mexico ", "Micronesia, Federated States of ", "Moldova ", "Monaco", "Mongolia ", "Montserrat ", "Morocco ", "Mozambique", "Myanmar ", "Namibia ", "Nauru ", "Nepal", "Netherlands ", "Netherlands Antilles ", "New Caledonia ", "New Zealand", "Nicaragua ", "Niger ", "Nigeria ", "Niue", "Norfolk Island ", "North Korea ", "Northern Mariana Islands ", "Norway", "Oman ", "Pakistan ", "Palau ", "Palestine", "Panama ", "Papua New Guinea ", "Paraguay ", "Peru", "Philippines ", "Pitcairn ", "Poland ", "Portugal", "Puerto Rico ", "Qatar ", "Réunion ", "Romania", "Russian Federation ", "Rwanda ", "Saint Helena ", "Saint Kitts and Nevis", "Saint Lucia ", "Saint Pierre and Miquelon ", "Saint Vincent and the Grenadines ", "Samoa", "San Marino ", "Sao Tome and Principe ", "Saudi Arabia ", "Senegal", "Seychelles ", "Sierra Leone ", "Singapore ", "Slovakia", "Slovenia ", "Solomon Islands ", "Somalia ", "South Africa", "South Georgia and the South Sandwich Islands ", "South Korea ", "Spain ", "Sri Lanka", "Sudan ", "Suriname ", "Svalbard and Jan Mayen ", "Swaziland", "Sweden ", "Switzerland ", "Syria ", "Taiwan", "Tajikistan ", "Tanzania ", "Thailand ", "Togo", "Tokelau ", "Tonga ", "Trinidad and Tobago ", "Tunisia", "Turkey ", "Turkmenistan ", "Turks and Caicos Islands ", "Tuvalu", "Uganda ", "Ukraine ", "United Arab Emirates ", "United Kingdom", "United States ", "United States Minor Outlying Islands ", "Uruguay ", "Uzbekistan", "Vanuatu ", "Venezuela ", "Vietnam ", "Virgin Islands, British", "Virgin Islands, U.S. ", "Wallis and Futuna ", "Western Sahara ", "Yemen", "Yugoslavia ", "Zambia ", "Zimbabwe"})
        Me.Country.Location = New System.Drawing.Point(90, 135)
        Me.Country.Name = "Country"
        Me.Country.Size = New System.Drawing.Size(190, 21)
        Me.Country.TabIndex = 9
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(300, 138)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 1210
        Me.Label13.Text = "Phone"
        '
        'phonep
        '
        Me.phonep.Location = New System.Drawing.Point(380, 135)
        Me.phonep.Name = "phonep"
        Me.phonep.Size = New System.Drawing.Size(190, 21)
        Me.phonep.TabIndex = 10
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(10, 168)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 1211
        Me.Label14.Text = "Alt. Phone"
        '
        'phonealt
        '
        Me.phonealt.Location = New System.Drawing.Point(90, 165)
        Me.phonealt.Name = "phonealt"
        Me.phonealt.Size = New System.Drawing.Size(190, 21)
        Me.phonealt.TabIndex = 11
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(300, 168)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 1212
        Me.Label15.Text = "E-mail"
        '
        'Email
        '
        Me.Email.Location = New System.Drawing.Point(380, 165)
        Me.Email.Name = "Email"
        Me.Email.Size = New System.Drawing.Size(190, 21)
        Me.Email.TabIndex = 12
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(10, 198)
        Me.Label40.Name = "Label40"
        Me.Label40.TabIndex = 1213
        Me.Label40.Text = "Web"
        '
        'web
        '
        Me.web.Location = New System.Drawing.Point(90, 195)
        Me.web.Name = "web"
        Me.web.Size = New System.Drawing.Size(190, 21)
        Me.web.TabIndex = 13
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(590, 15)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(110, 120)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 30
        Me.PictureBox1.TabStop = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(590, 140)
        Me.Label41.Name = "Label41"
        Me.Label41.TabIndex = 1290
        Me.Label41.Text = "Double-click for camera"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(590, 160)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(110, 23)
        Me.Button6.TabIndex = 31
        Me.Button6.Text = "Browse"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(590, 190)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(110, 23)
        Me.Button8.TabIndex = 32
        Me.Button8.Text = "Camera"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(590, 260)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(110, 23)
        Me.Button2.TabIndex = 33
        Me.Button2.Text = "Work >>"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(10, 18)
        Me.Label43.Name = "Label43"
        Me.Label43.TabIndex = 1201
        Me.Label43.Text = "Department"
        '
        'Department
        '
        Me.Department.Location = New System.Drawing.Point(90, 15)
        Me.Department.Name = "Department"
        Me.Department.Size = New System.Drawing.Size(190, 21)
        Me.Department.TabIndex = 1
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(300, 18)
        Me.Label54.Name = "Label54"
        Me.Label54.TabIndex = 1202
        Me.Label54.Text = "Job"
        '
        'Job
        '
        Me.Job.Location = New System.Drawing.Point(380, 15)
        Me.Job.Name = "Job"
        Me.Job.Size = New System.Drawing.Size(190, 21)
        Me.Job.TabIndex = 2
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(10, 48)
        Me.Label55.Name = "Label55"
        Me.Label55.TabIndex = 1203
        Me.Label55.Text = "Company"
        '
        'Company
        '
        Me.Company.Location = New System.Drawing.Point(90, 45)
        Me.Company.Name = "Company"
        Me.Company.Size = New System.Drawing.Size(190, 21)
        Me.Company.TabIndex = 3
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(300, 48)
        Me.Label56.Name = "Label56"
        Me.Label56.TabIndex = 1204
        Me.Label56.Text = "Address"
        '
        'Waddress
        '
        Me.Waddress.Location = New System.Drawing.Point(380, 45)
        Me.Waddress.Name = "Waddress"
        Me.Waddress.Size = New System.Drawing.Size(190, 21)
        Me.Waddress.TabIndex = 4
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(10, 78)
        Me.Label57.Name = "Label57"
        Me.Label57.TabIndex = 1205
        Me.Label57.Text = "City"
        '
        'Wcity
        '
        Me.Wcity.Location = New System.Drawing.Point(90, 75)
        Me.Wcity.Name = "Wcity"
        Me.Wcity.Size = New System.Drawing.Size(190, 21)
        Me.Wcity.TabIndex = 5
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(300, 78)
        Me.Label58.Name = "Label58"
        Me.Label58.TabIndex = 1206
        Me.Label58.Text = "State"
        '
        'Wstate
        '
        Me.Wstate.Location = New System.Drawing.Point(380, 75)
        Me.Wstate.Name = "Wstate"
        Me.Wstate.Size = New System.Drawing.Size(190, 21)
        Me.Wstate.TabIndex = 6
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(10, 108)
        Me.Label59.Name = "Label59"
        Me.Label59.TabIndex = 1207
        Me.Label59.Text = "Zip"
        '
        'Wzip
        '
        Me.Wzip.Location = New System.Drawing.Point(90, 105)
        Me.Wzip.Name = "Wzip"
        Me.Wzip.Size = New System.Drawing.Size(190, 21)
        Me.Wzip.TabIndex = 7
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(300, 108)
        Me.Label60.Name = "Label60"
        Me.Label60.TabIndex = 1208
        Me.Label60.Text = "Country"
        '
        'Wcountry
        '
        Me.Wcountry.FormattingEnabled = True
        Me.Wcountry.Items.AddRange(New Object() {"Afghanistan ", "Albania ", "Algeria ", "American Samoa", "Andorra ", "Angola ", "Anguilla ", "Antarctica", "Antigua and Barbuda ", "Argentina ", "Armenia ", "Aruba", "Australia ", "Austria ", "Azerbaijan ", "Bahamas", "Bahrain ", "Bangladesh ", "Barbados ", "Belarus", "Belgium ", "Belize ", "Benin ", "Bermuda", "Bhutan ", "Bolivia ", "Bosnia and Herzegovina ", "Botswana", "Bouvet Island ", "Brazil ", "British Indian Ocean Territory ", "Brunei", "Bulgaria ", "Burkina Faso ", "Burundi ", "Cambodia", "Cameroon ", "Canada ", "Cape Verde ", "Cayman Islands", "Central African Republic ", "Chad ", "Chile ", "China", "Christmas Island ", "Cocos (Keeling) Islands ", "Colombia ", "Comoros", "Congo ", "Congo, The Democratic Republic of the ", "Cook Islands ", "Costa Rica", "Côte d’Ivoire ", "Croatia ", "Cuba ", "Cyprus", "Czech Republic ", "Denmark ", "Djibouti ", "Dominica", "Dominican Republic ", "East Timor ", "Ecuador ", "Egypt", "El Salvador ", "Equatorial Guinea ", "Eritrea ", "Estonia", "Ethiopia ", "Falkland Islands ", "Faroe Islands ", "Fiji Islands", "Finland ", "France ", "French Guiana ", "French Polynesia", "French Southern territories ", "Gabon ", "Gambia ", "Georgia", "Germany ", "Ghana ", "Gibraltar ", "Greece", "Greenland ", "Grenada ", "Guadeloupe ", "Guam", "Guatemala ", "Guinea ", "Guinea-Bissau ", "Guyana", "Haiti ", "Heard Island and McDonald Islands ", "Holy See (Vatican City State) ", "Honduras", "Hong Kong ", "Hungary ", "Iceland ", "India", "Indonesia ", "Iran ", "Iraq ", "Ireland", "Israel ", "Italy ", "Jamaica ", "Japan", "Jordan ", "Kazakstan ", "Kenya ", "Kiribati", "Kuwait ", "Kyrgyzstan ", "Laos ", "Latvia", "Lebanon ", "Lesotho ", "Liberia ", "Libyan Arab Jamahiriya", "Liechtenstein ", "Lithuania ", "Luxembourg ", "Macao", "Macedonia ", "Madagascar ", "Malawi ", "Malaysia", "Maldives ", "Mali ", "Malta ", "Marshall Islands", "Martinique ", "Mauritania ", "Mauritius ", "Mayotte", "Mexico ", "Micronesia, Federated States of ", "Moldova ", "Monaco", "Mongolia ", "Montserrat ", "Morocco ", "Mozambique", "Myanmar ", "Namibia ", "Nauru ", "Nepal", "Netherlands ", "Netherlands Antilles ", "New Caledonia ", "New Zealand", "Nicaragua ", "Niger ", "Nigeria ", "Niue", "Norfolk Island ", "North Korea ", "Northern Mariana Islands ", "Norway", "Oman ", "Pakistan ", "Palau ", "Palestine", "Panama ", "Papua New Guinea ", "Paraguay ", "Peru", "Philippines ", "Pitcairn ", "Poland ", "Portugal", "Puerto Rico ", "Qatar ", "Réunion ", "Romania", "Russian Federation ", "Rwanda ", "Saint Helena ", "Saint Kitts and Nevis", "Saint Lucia ", "Saint Pierre and Miquelon ", "Saint Vincent and the Grenadines ", "Samoa", "San Marino ", "Sao Tome and Principe ", "Saudi Arabia ", "Senegal", "Seychelles ", "Sierra Leone ", "Singapore ", "Slovakia", "Slovenia ", "Solomon Islands ", "Somalia ", "South Africa", "South Georgia and the South Sandwich Islands ", "South Korea ", "Spain ", "Sri Lanka", "Sudan ", "Suriname ", "Svalbard and Jan Mayen ", "Swaziland", "Sweden ", "Switzerland ", "Syria ", "Taiwan", "Tajikistan ", "Tanzania ", "Thailand ", "Togo", "Tokelau ", "Tonga ", "Trinidad and Tobago ", "Tunisia", "Turkey ", "Turkmenistan ", "Turks and Caicos Islands ", "Tuvalu", "Uganda ", "Ukraine ", "United Arab Emirates ", "United Kingdom", "United States ", "United States Minor Outlying Islands ", "Uruguay ", "Uzbekistan", "Vanuatu ", "Venezuela ", "Vietnam ", "Virgin Islands, British", "Virgin Islands, U.S. ", "Wallis and Futuna ", "Western Sahara ", "Yemen", "Yugoslavia ", "Zambia ", "Zimbabwe"})
        Me.Wcountry.Location = New System.Drawing.Point(380, 105)
        Me.Wcountry.Name = "Wcountry"
        Me.Wcountry.Size = New System.Drawing.Size(190, 21)
        Me.Wcountry.TabIndex = 8
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(10, 138)
        Me.Label61.Name = "Label61"
        Me.Label61.TabIndex = 1209
        Me.Label61.Text = "Phone"
        '
        'Wphonep
        '
        Me.Wphonep.Location = New System.Drawing.Point(90, 135)
        Me.Wphonep.Name = "Wphonep"
        Me.Wphonep.Size = New System.Drawing.Size(190, 21)
        Me.Wphonep.TabIndex = 9
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(300, 138)
        Me.Label62.Name = "Label62"
        Me.Label62.TabIndex = 1210
        Me.Label62.Text = "Alt. Phone"
        '
        'Wphonea
        '
        Me.Wphonea.Location = New System.Drawing.Point(380, 135)
        Me.Wphonea.Name = "Wphonea"
        Me.Wphonea.Size = New System.Drawing.Size(190, 21)
        Me.Wphonea.TabIndex = 10
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(10, 168)
        Me.Label63.Name = "Label63"
        Me.Label63.TabIndex = 1211
        Me.Label63.Text = "E-mail"
        '
        'Wemail
        '
        Me.Wemail.Location = New System.Drawing.Point(90, 165)
        Me.Wemail.Name = "Wemail"
        Me.Wemail.Size = New System.Drawing.Size(190, 21)
        Me.Wemail.TabIndex = 11
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(300, 168)
        Me.Label64.Name = "Label64"
        Me.Label64.TabIndex = 1212
        Me.Label64.Text = "Web"
        '
        'Wweb
        '
        Me.Wweb.Location = New System.Drawing.Point(380, 165)
        Me.Wweb.Name = "Wweb"
        Me.Wweb.Size = New System.Drawing.Size(190, 21)
        Me.Wweb.TabIndex = 12
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(10, 198)
        Me.Label65.Name = "Label65"
        Me.Label65.TabIndex = 1290
        Me.Label65.Text = "Note"
        '
        'Note
        '
        Me.Note.Location = New System.Drawing.Point(90, 195)
        Me.Note.Multiline = True
        Me.Note.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Note.Name = "Note"
        Me.Note.Size = New System.Drawing.Size(480, 80)
        Me.Note.TabIndex = 20
        '
        'PanelTop
        '
        Me.PanelTop.Controls.Add(Me.Label44)
        Me.PanelTop.Controls.Add(Me.Label42)
        Me.PanelTop.Controls.Add(Me.PID)
        Me.PanelTop.Controls.Add(Me.ToolStrip1)
        Me.PanelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTop.Location = New System.Drawing.Point(0, 0)
        Me.PanelTop.Name = "PanelTop"
        Me.PanelTop.Size = New System.Drawing.Size(720, 65)
        Me.PanelTop.TabIndex = 1
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label44.Location = New System.Drawing.Point(3, 5)
        Me.Label44.Name = "Label44"
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "Address Book"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(500, 9)
        Me.Label42.Name = "Label42"
        Me.Label42.TabIndex = 1
        Me.Label42.Text = "Contact ID"
        '
        'PID
        '
        Me.PID.AutoSize = True
        Me.PID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PID.ForeColor = System.Drawing.Color.OrangeRed
        Me.PID.Location = New System.Drawing.Point(580, 9)
        Me.PID.Name = "PID"
        Me.PID.TabIndex = 2
        Me.PID.Text = "01"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripButton})
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 40)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(720, 25)
        Me.ToolStrip1.TabIndex = 3
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Text = "He&lp"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 395)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(720, 33)
        Me.Panel1.TabIndex = 2
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(540, 5)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(84, 23)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "Save"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(630, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(84, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Abook
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PanelTop)
        Me.Controls.Add(Me.Panel1)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(720, 428)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Address Book"
        Me.Name = "Abook"
        Me.TabControl1.ResumeLayout(False)
        Me.TabControl1.PerformLayout()
        Me.General.ResumeLayout(False)
        Me.General.PerformLayout()
        Me.Work.ResumeLayout(False)
        Me.Work.PerformLayout()
        Me.PanelTop.ResumeLayout(False)
        Me.PanelTop.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
