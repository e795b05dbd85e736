<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tools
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.City = New System.Windows.Forms.TextBox
        Me.State = New System.Windows.Forms.TextBox
        Me.Zip = New System.Windows.Forms.TextBox
        Me.Country = New System.Windows.Forms.ComboBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.OPDDataSet = New AdminPassControle.OPDDataSet
        Me.SettingATableAdapter = New VeldaBex.OPDDataSetTableAdapters.SettingATableAdapter
        CType(Me.OPDDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "City"
        '
        'City
        '
        Me.City.Location = New System.Drawing.Point(80, 15)
        Me.City.Name = "City"
        Me.City.Size = New System.Drawing.Size(275, 20)
        Me.City.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "State"
        '
        'State
        '
        Me.State.Location = New System.Drawing.Point(80, 44)
        Me.State.Name = "State"
        Me.State.Size = New System.Drawing.Size(275, 20)
        Me.State.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Zip"
        '
        'Zip
        '
        Me.Zip.Location = New System.Drawing.Point(80, 73)
        Me.Zip.Name = "Zip"
        Me.Zip.Size = New System.Drawing.Size(275, 20)
        Me.Zip.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Country"
        '
        'Country
        '
        Me.Country.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Country.FormattingEnabled = True
        Me.Country.Items.AddRange(New Object() {"Afghanistan ", "Albania ", "Algeria ", "American Samoa", "Andorra ", "Angola ", "Anguilla ", "Antarctica", "Antigua and Barbuda ", "Argentina ", "Armenia ", "Aruba", "Australia ", "Austria ", "Azerbaijan ", "Bahamas", "Bahrain ", "Bangladesh ", "Barbados ", "Belarus", "Belgium ", "Belize ", "Benin ", "Bermuda", "Bhutan ", "Bolivia ", "Bosnia and Herzegovina ", "Botswana", "Bouvet Island ", "Brazil ", "British Indian Ocean Territory ", "Brunei", "Bulgaria ", "Burkina Faso ", "Burundi ", "Cambodia", "Cameroon ", "Canada ", "Cape Verde ", "Cayman Islands", "Central African Republic ", "Chad ", "Chile ", "China", "Christmas Island ", "Cocos (Keeling) Islands ", "Colombia ", "Comoros", "Congo ", "Congo, The Democratic Republic of the ", "Cook Islands ", "Costa Rica", "Côte d’Ivoire ", "Croatia ", "Cuba ", "Cyprus", "Czech Republic ", "Denmark ", "Djibouti ", "Dominica", "Dominican Republic ", "East Timor ", "Ecuador ", "Egypt", "El Salvador ", "Equatorial Guinea ", "Eritrea ", "Estonia", "Ethiopia ", "Falkland Islands ", "Faroe Islands ", "Fiji Islands", "Finland ", "France ", "French Guiana ", "French Polynesia", "French Southern territories ", "Gabon ", "Gambia ", "Georgia", "Germany ", "Ghana ", "Gibraltar ", "Greece", "Greenland ", "Grenada ", "Guadeloupe ", "Guam", "Guatemala ", "Guinea ", "Guinea-Bissau ", "Guyana", "Haiti ", "Heard Island and McDonald Islands ", "Holy See (Vatican City State) ", "Honduras", "Hong Kong ", "Hungary ", "Iceland ", "India", "Indonesia ", "Iran ", "Iraq ", "Ireland", "Israel ", "Italy ", "Jamaica ", "Japan", "Jordan ", "Kazakstan ", "Kenya ", "Kiribati", "Kuwait ", "Kyrgyzstan ", "Laos ", "Latvia", "Lebanon ", "Lesotho ", "Liberia ", "Libyan Arab Jamahiriya", "Liechtenstein ", "Lithuania ", "Luxembourg ", "Macao", "Macedonia ", "Madagascar ", "Malawi ", "Malaysia", "Maldives ", "Mali ", "Malta ", "Marshall Islands", "Martinique ", "Mauritania ", "Mauritius ", "Mayotte", "Mexico ", "Micronesia, Federated States of ", "Moldova ", "Monaco", "Mongolia ", "Montserrat ", "Morocco ", "Mozambique", "Myanmar ", "Namibia ", "Nauru ", "Nepal", "Netherlands ", "Netherlands Antilles ", "New Caledonia ", "New Zealand", "Nicaragua ", "Niger ", "Nigeria ", "Niue", "Norfolk Island ", "North Korea ", "Northern Mariana Islands ", "Norway", "Oman ", "Pakistan ", "Palau ", "Palestine", "Panama ", "Papua New Guinea ", "Paraguay ", "Peru", "Philippines ", "Pitcairn ", "Poland ", "Portugal", "Puerto Rico ", "Qatar ", "Réunion ", "Romania", "Russian Federation ", "Rwanda ", "Saint Helena ", "Saint Kitts and Nevis", "Saint Lucia ", "Saint Pierre and Miquelon ", "Saint Vincent and the Grenadines ", "Samoa", "San Marino ", "Sao Tome and Principe ", "Saudi Arabia ", "Senegal", "Seychelles ", "Sierra Leone ", "Singapore ", "Slovakia", "Slovenia ", "Solomon Islands ", "Somalia ", "South Africa", "South Georgia and the South Sandwich Islands ", "South Korea ", "Spain ", "Sri Lanka", "Sudan ", "Suriname ", "Svalbard and Jan Mayen ", "Swaziland", "Sweden ", "Switzerland ", "Syria ", "Taiwan", "Tajikistan ", "Tanzania ", "Thailand ", "Togo", "Tokelau ", "Tonga ", "Trinidad and Tobago ", "Tunisia", "Turkey ", "Turkmenistan ", "Turks and Caicos Islands ", "Tuvalu", "Uganda ", "Ukraine ", "United Arab Emirates ", "United Kingdom", "United States ", "United States Minor Outlying Islands ", "Uruguay ", "Uzbekistan", "Vanuatu ", "Venezuela ", "Vietnam ", "Virgin Islands, British", "Virgin Islands, U.S. ", "Wallis and Futuna ", "Western Sahara ", "Yemen", "Yugoslavia ", "Zambia ", "Zimbabwe"})
        Me.Country.Location = New System.Drawing.Point(80, 102)
        Me.Country.Name = "Country"
        Me.Country.Size = New System.Drawing.Size(275, 20)
        Me.Country.TabIndex = 3
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(181, 131)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(84, 23)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Update"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(271, 131)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(84, 23)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'OPDDataSet
        '
        Me.OPDDataSet.DataSetName = "OPDDataSet"
        Me.OPDDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SettingATableAdapter
        '
        Me.SettingATableAdapter.ClearBeforeFill = True
        '
        'Tools
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(367, 166)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Country)
        Me.Controls.Add(Me.Zip)
        Me.Controls.Add(Me.State)
        Me.Controls.Add(Me.City)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Tools"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configuration"
        CType(Me.OPDDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents City As System.Windows.Forms.TextBox
    Friend WithEvents State As System.Windows.Forms.TextBox
    Friend WithEvents Zip As System.Windows.Forms.TextBox
    Friend WithEvents Country As System.Windows.Forms.ComboBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents OPDDataSet As AdminPassControle.OPDDataSet
    Friend WithEvents SettingATableAdapter As VeldaBex.OPDDataSetTableAdapters.SettingATableAdapter
End Class
