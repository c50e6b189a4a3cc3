<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class upsAccessLic
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(upsAccessLic))
        Me.cmd_Save = New System.Windows.Forms.Button
        Me.cmd_Cancel = New System.Windows.Forms.Button
        Me.cmd_Reset = New System.Windows.Forms.Button
        Me.lbl_AddUPSAcctHint = New System.Windows.Forms.Label
        Me.pic_Warning = New System.Windows.Forms.PictureBox
        Me.lbl_accountDesc = New System.Windows.Forms.Label
        Me.txt_description = New System.Windows.Forms.TextBox
        Me.txt_shipperNumber = New System.Windows.Forms.TextBox
        Me.lbl_shipperNum = New System.Windows.Forms.Label
        Me.txt_userID = New System.Windows.Forms.TextBox
        Me.lbl_userID = New System.Windows.Forms.Label
        Me.txt_accessKey = New System.Windows.Forms.TextBox
        Me.lbl_accessKey = New System.Windows.Forms.Label
        Me.txt_password = New System.Windows.Forms.TextBox
        Me.lbl_webserviceLogin = New System.Windows.Forms.Label
        Me.txt_accessLicNum = New System.Windows.Forms.TextBox
        Me.lbl_accessLic = New System.Windows.Forms.Label
        Me.txt_stateProv = New System.Windows.Forms.TextBox
        Me.lbl_stateProv = New System.Windows.Forms.Label
        Me.cbo_stateProv = New System.Windows.Forms.ComboBox
        Me.lbl_country = New System.Windows.Forms.Label
        Me.txt_country = New System.Windows.Forms.TextBox
        Me.lbl_city = New System.Windows.Forms.Label
        Me.txt_city = New System.Windows.Forms.TextBox
        Me.lbl_line3 = New System.Windows.Forms.Label
        Me.txt_line3 = New System.Windows.Forms.TextBox
        Me.lbl_line2 = New System.Windows.Forms.Label
        Me.lbl_line1 = New System.Windows.Forms.Label
        Me.lbl_pickupAddr = New System.Windows.Forms.Label
        Me.lbl_phone = New System.Windows.Forms.Label
        Me.lbl_botOR = New System.Windows.Forms.Label
        Me.txt_phone = New System.Windows.Forms.TextBox
        Me.lbl_accountTip = New System.Windows.Forms.Label
        CType(Me.pic_Warning, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.txtAddress1 = New System.Windows.Forms.TextBox
        Me.txtAddress2 = New System.Windows.Forms.TextBox
        Me.txtConfirmPassword = New System.Windows.Forms.TextBox
        Me.lblPostal = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'cmd_Save
        '
        Me.cmd_Save.Location = New System.Drawing.Point(226, 312)
        Me.cmd_Save.Name = "cmd_Save"
        Me.cmd_Save.Size = New System.Drawing.Size(75, 23)
        Me.cmd_Save.TabIndex = 14
        Me.cmd_Save.Text = "&Save"
        Me.cmd_Save.UseVisualStyleBackColor = True
        '
        'cmd_Cancel
        '
        Me.cmd_Cancel.Location = New System.Drawing.Point(301, 312)
        Me.cmd_Cancel.Name = "cmd_Cancel"
        Me.cmd_Cancel.Size = New System.Drawing.Size(75, 23)
        Me.cmd_Cancel.TabIndex = 13
        Me.cmd_Cancel.Text = "&Cancel"
        Me.cmd_Cancel.UseVisualStyleBackColor = True
        '
        'cmd_Reset
        '
        Me.cmd_Reset.Location = New System.Drawing.Point(382, 312)
        Me.cmd_Reset.Name = "cmd_Reset"
        Me.cmd_Reset.Size = New System.Drawing.Size(75, 23)
        Me.cmd_Reset.TabIndex = 15
        Me.cmd_Reset.Text = "&Reset"
        Me.cmd_Reset.UseVisualStyleBackColor = True
        '
        'lbl_AddUPSAcctHint
        '
        Me.lbl_AddUPSAcctHint.AutoSize = True
        Me.lbl_AddUPSAcctHint.ForeColor = System.Drawing.Color.DarkGray
        Me.lbl_AddUPSAcctHint.Location = New System.Drawing.Point(71, 382)
        Me.lbl_AddUPSAcctHint.Name = "lbl_AddUPSAcctHint"
        Me.lbl_AddUPSAcctHint.Size = New System.Drawing.Size(383, 26)
        Me.lbl_AddUPSAcctHint.TabIndex = 45
        Me.lbl_AddUPSAcctHint.Text = "If your server uses a proxy, you may need to add an entry to the proxy configurat" & _
            "ion file so our Tracking, Rating, and Shipping gateway scripts can be sent over " & _
            "https://<YourSVRName>/ups/Business_AppFiles/wif.sytetix/"
        '
        'pic_Warning
        '
        Me.pic_Warning.Image = CType(resources.GetObject("pic_Warning.Image"), System.Drawing.Image)
        Me.pic_Warning.Location = New System.Drawing.Point(12, 363)
        Me.pic_Warning.Name = "pic_Warning"
        Me.pic_Warning.Size = New System.Drawing.Size(49, 57)
        Me.pic_Warning.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Warning.TabIndex = 44
        Me.pic_Warning.TabStop = False
        '
        'lbl_accountDesc
        '
        Me.lbl_accountDesc.AutoSize = True
        Me.lbl_accountDesc.Location = New System.Drawing.Point(38, 15)
        Me.lbl_accountDesc.Name = "lbl_accountDesc"
        Me.lbl_accountDesc.Size = New System.Drawing.Size(82, 13)
        Me.lbl_accountDesc.TabIndex = 46
        Me.lbl_accountDesc.Text = "Account Desc.:"
        '
        'txt_description
        '
        Me.txt_description.Location = New System.Drawing.Point(119, 12)
        Me.txt_description.Name = "txt_description"
        Me.txt_description.Size = New System.Drawing.Size(338, 20)
        Me.txt_description.TabIndex = 1
        '
        'txt_shipperNumber
        '
        Me.txt_shipperNumber.Location = New System.Drawing.Point(119, 38)
        Me.txt_shipperNumber.Name = "txt_shipperNumber"
        Me.txt_shipperNumber.Size = New System.Drawing.Size(338, 20)
        Me.txt_shipperNumber.TabIndex = 2
        '
        'lbl_shipperNum
        '
        Me.lbl_shipperNum.AutoSize = True
        Me.lbl_shipperNum.Location = New System.Drawing.Point(86, 41)
        Me.lbl_shipperNum.Name = "lbl_shipperNum"
        Me.lbl_shipperNum.Size = New System.Drawing.Size(34, 13)
        Me.lbl_shipperNum.TabIndex = 48
        Me.lbl_shipperNum.Text = "Acct#:"
        '
        'txt_userID
        '
        Me.txt_userID.Location = New System.Drawing.Point(119, 64)
        Me.txt_userID.Name = "txt_userID"
        Me.txt_userID.Size = New System.Drawing.Size(338, 20)
        Me.txt_userID.TabIndex = 3
        '
        'lbl_userID
        '
        Me.lbl_userID.AutoSize = True
        Me.lbl_userID.Location = New System.Drawing.Point(62, 67)
        Me.lbl_userID.Name = "lbl_userID"
        Me.lbl_userID.Size = New System.Drawing.Size(58, 13)
        Me.lbl_userID.TabIndex = 50
        Me.lbl_userID.Text = "User Name:"
        '
        'txt_accessKey
        '
        Me.txt_accessKey.Location = New System.Drawing.Point(119, 194)
        Me.txt_accessKey.Name = "txt_accessKey"
        Me.txt_accessKey.Size = New System.Drawing.Size(338, 20)
        Me.txt_accessKey.TabIndex = 8
        '
        'lbl_accessKey
        '
        Me.lbl_accessKey.AutoSize = True
        Me.lbl_accessKey.Location = New System.Drawing.Point(68, 197)
        Me.lbl_accessKey.Name = "lbl_accessKey"
        Me.lbl_accessKey.Size = New System.Drawing.Size(52, 13)
        Me.lbl_accessKey.TabIndex = 52
        Me.lbl_accessKey.Text = "AccessKey"
        '
        'txt_password
        '
        Me.txt_password.Location = New System.Drawing.Point(119, 221)
        Me.txt_password.Name = "txt_password"
        Me.txt_password.Size = New System.Drawing.Size(140, 20)
        Me.txt_password.TabIndex = 9
        '
        'lbl_webserviceLogin
        '
        Me.lbl_webserviceLogin.AutoSize = True
        Me.lbl_webserviceLogin.Location = New System.Drawing.Point(89, 224)
        Me.lbl_webserviceLogin.Name = "lbl_webserviceLogin"
        Me.lbl_webserviceLogin.Size = New System.Drawing.Size(24, 13)
        Me.lbl_webserviceLogin.TabIndex = 54
        Me.lbl_webserviceLogin.Text = "Pass"
        '
        'txt_accessLicNum
        '
        Me.txt_accessLicNum.Location = New System.Drawing.Point(298, 221)
        Me.txt_accessLicNum.Name = "txt_accessLicNum"
        Me.txt_accessLicNum.Size = New System.Drawing.Size(51, 20)
        Me.txt_accessLicNum.TabIndex = 10
        '
        'lbl_accessLic
        '
        Me.lbl_accessLic.AutoSize = True
        Me.lbl_accessLic.Location = New System.Drawing.Point(260, 224)
        Me.lbl_accessLic.Name = "lbl_accessLic"
        Me.lbl_accessLic.Size = New System.Drawing.Size(32, 13)
        Me.lbl_accessLic.TabIndex = 56
        Me.lbl_accessLic.Text = "Pass#"
        '
        'txt_stateProv
        '
        Me.txt_stateProv.Location = New System.Drawing.Point(385, 221)
        Me.txt_stateProv.Name = "txt_stateProv"
        Me.txt_stateProv.Size = New System.Drawing.Size(72, 20)
        Me.txt_stateProv.TabIndex = 11
        '
        'lbl_stateProv
        '
        Me.lbl_stateProv.AutoSize = True
        Me.lbl_stateProv.Location = New System.Drawing.Point(357, 224)
        Me.lbl_stateProv.Name = "lbl_stateProv"
        Me.lbl_stateProv.Size = New System.Drawing.Size(29, 13)
        Me.lbl_stateProv.TabIndex = 58
        Me.lbl_stateProv.Text = "State"
        '
        'cbo_stateProv
        '
        Me.cbo_stateProv.BackColor = System.Drawing.Color.White
        Me.cbo_stateProv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_stateProv.FormattingEnabled = True
        Me.cbo_stateProv.Items.AddRange(New Object() {"Algeria", "Argentina", "Australia", "Aruba", "Barbados", "Barbuda", "Belgium", "Bolivia", "Brazil", "Bulgaria", "Bolivarian Republic of Venezuela", "Canada", "Caribbean", "Chile", "China", "Colombia", "Czech Republic", "Denmark", "Dominica", "Dominican Republic", "Ecuador", "Finland", "France", "French Guiana", "Germany", "Gibraltar", "Greece", "Grenada", "Guadeloupe", "Guyana", "Hong Kong", "Hungary", "India", "Indonesia", "Ireland", "Israel", "Italy", "Jamaica", "Japan", "Kazakhstan", "Korea", "Kosovo", "Kuwait", "Lebanon", "Luxembourg", "Malaysia", "Malo", "Malta", "Martinique", "Mexico", "Netherlands", "Netherlands Antilles", "New Caledonia", "New Zealand", "Niue", "Norway", "Pakistan", "Panama", "Paraguay", "Peru", "Philippines", "Poland", "Portugal", "Romania", "Russian Federation", "Saint Kitts and Nevis", "Saint Lucia", "Saint Pierre and Miquelon", "Saint Vincent and the Grenadines", "Saint-Martin", "Senegal", "Serbia", "Serbia and Montenegro", "Singapore", "Slovak Republic", "Slovenia", "Spain", "Bosnia and Herzegovina", "Montenegro", "South Africa", "Sri Lanka", "Suriname", "Sweden", "Switzerland", "Taiwan", "Tanzania, United Republic of", "Thailand", "Trinidad and Tobago", "Tunisia", "Turk and Caicos Islands", "Turkey", "United Arab Emirates", "United Kingdom", "United States", "Venezuela", "Vietnam", "Vietnam", "Wallis and Futuna", "Other", "Afghanistan", "Albania", "American Samoa", "Andorra", "Angola", "Anguilla", "Antarctica", "Antigua and Barbuda", "Armenia", "Austria", "Azerbaijan", "Bahamas", "Bahrain", "Bangladesh", "Belarus", "Belize", "Benin", "Bermuda", "Bhutan", "Bosnia and Herzegovina", "Botswana", "Bouvet Island", "British Indian Ocean Territory", "Brunei Darussalam", "Burkina Faso", "Burundi", "Cambodia", "Cameroon", "Cape Verde", "Cayman Islands", "Central African Republic", "Chad", "Christmas Island", "Cocos (Keeling) Islands", "Colombia", "Comoros", "Congo", "Congo, the Democratic Republic of the", "Cook Islands", "Costa Rica", "Cote D'Ivoire", "Croatia", "Curacao", "Cyprus", "Djibouti", "Egypt", "El Salvador", "Equatorial Guinea", "Eritrea", "Estonia", "Ethiopia", "Falkland Islands (Malvinas)", "Faroe Islands", "Fiji", "French Polynesia", "French Southern Territories", "Gabon", "Gambia", "Georgia", "Ghana", "Greenland", "Guam", "Guatemala", "Guatemala", "Guinea", "Guinea-Bissau", "Haiti", "Heard Island and McDonald Islands", "Holy See (Vatican City State)", "Honduras", "Iceland", "India", "Iran, Islamic Republic of", "Iraq", "Isle of Man", "Italy", "Ivory Cost", "Jamaica", "Jordan", "Kazakhstan", "Kenya", "Kiribati", "Korea, Democratic People's Republic of", "Kosovo", "Kuwait", "Kyrgyzstan", "Lao People's Democratic Republic", "Lebanon", "Lesotho", "Liberia", "Libyan Arab Jamahiriya", "Liechtenstein", "Lithuania", "Macao", "Macedonia", "Madagascar", "Malawi", "Malaysia", "Maldives", "Mali", "Malta", "Marshall Islands", "Mauritania", "Mauritius", "Mayotte", "Moldova, Republic of", "Monaco", "Mongolia", "Montenegro", "Montserrat", "Morocco", "Mozambique", "Myanmar", "Namibia", "Nauru", "Nepal", "Netherlands", "New Caledonia", "Nicaragua", "Niger", "Nigeria", "Norfolk Island", "Northern Mariana Islands", "Norway", "Oman", "Pakistan", "Palau", "Palestinian Territory, Occupied", "Panama", "Papua New Guinea", "Paraguay", "Peru", "Philippines", "Pitcairn", "Poland", "Portugal", "Puerto Rico", "Qatar", "Romania", "Russian Federation", "Rwanda", "Saint Helena", "Saint Kitts and Nevis", "Saint Lucia", "Saint Pierre and Miquelon", "Saint Vincent and the Grenadines", "Samoa"})
        Me.cbo_stateProv.Location = New System.Drawing.Point(119, 247)
        Me.cbo_stateProv.Name = "cbo_stateProv"
        Me.cbo_stateProv.Size = New System.Drawing.Size(338, 21)
        Me.cbo_stateProv.TabIndex = 12
        '
        'lbl_country
        '
        Me.lbl_country.AutoSize = True
        Me.lbl_country.Location = New System.Drawing.Point(67, 250)
        Me.lbl_country.Name = "lbl_country"
        Me.lbl_country.Size = New System.Drawing.Size(50, 13)
        Me.lbl_country.TabIndex = 60
        Me.lbl_country.Text = "Country:"
        '
        'txt_country
        '
        Me.txt_country.Location = New System.Drawing.Point(119, 116)
        Me.txt_country.Name = "txt_country"
        Me.txt_country.Size = New System.Drawing.Size(338, 20)
        Me.txt_country.TabIndex = 5
        '
        'lbl_city
        '
        Me.lbl_city.AutoSize = True
        Me.lbl_city.Location = New System.Drawing.Point(75, 119)
        Me.lbl_city.Name = "lbl_city"
        Me.lbl_city.Size = New System.Drawing.Size(45, 13)
        Me.lbl_city.TabIndex = 64
        Me.lbl_city.Text = "City/Twn"
        '
        'txt_city
        '
        Me.txt_city.Location = New System.Drawing.Point(119, 142)
        Me.txt_city.Name = "txt_city"
        Me.txt_city.Size = New System.Drawing.Size(338, 20)
        Me.txt_city.TabIndex = 6
        '
        'lbl_line3
        '
        Me.lbl_line3.AutoSize = True
        Me.lbl_line3.Location = New System.Drawing.Point(67, 145)
        Me.lbl_line3.Name = "lbl_line3"
        Me.lbl_line3.Size = New System.Drawing.Size(53, 13)
        Me.lbl_line3.TabIndex = 66
        Me.lbl_line3.Text = "Address3"
        '
        'txt_line3
        '
        Me.txt_line3.Location = New System.Drawing.Point(119, 168)
        Me.txt_line3.MaxLength = 35
        Me.txt_line3.Name = "txt_line3"
        Me.txt_line3.Size = New System.Drawing.Size(338, 20)
        Me.txt_line3.TabIndex = 7
        '
        'lbl_line2
        '
        Me.lbl_line2.AutoSize = True
        Me.lbl_line2.Location = New System.Drawing.Point(1, 171)
        Me.lbl_line2.Name = "lbl_line2"
        Me.lbl_line2.Size = New System.Drawing.Size(112, 13)
        Me.lbl_line2.TabIndex = 68
        Me.lbl_line2.Text = "Address2 (Optional):"
        '
        'lbl_line1
        '
        Me.lbl_line1.AutoSize = True
        Me.lbl_line1.Location = New System.Drawing.Point(129, 353)
        Me.lbl_line1.Name = "lbl_line1"
        Me.lbl_line1.Size = New System.Drawing.Size(130, 13)
        Me.lbl_line1.TabIndex = 70
        Me.lbl_line1.Text = "Address1 (Actual street name):"
        '
        'lbl_pickupAddr
        '
        Me.lbl_pickupAddr.AutoSize = True
        Me.lbl_pickupAddr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_pickupAddr.ForeColor = System.Drawing.Color.Blue
        Me.lbl_pickupAddr.Location = New System.Drawing.Point(252, 353)
        Me.lbl_pickupAddr.Name = "lbl_pickupAddr"
        Me.lbl_pickupAddr.Size = New System.Drawing.Size(53, 13)
        Me.lbl_pickupAddr.TabIndex = 16
        Me.lbl_pickupAddr.Text = "Address:"
        '
        'lbl_phone
        '
        Me.lbl_phone.AutoSize = True
        Me.lbl_phone.Location = New System.Drawing.Point(304, 353)
        Me.lbl_phone.Name = "lbl_phone"
        Me.lbl_phone.Size = New System.Drawing.Size(117, 13)
        Me.lbl_phone.TabIndex = 72
        Me.lbl_phone.Text = "Phone (No Dashes, ()):"
        '
        'lbl_botOR
        '
        Me.lbl_botOR.AutoSize = True
        Me.lbl_botOR.Location = New System.Drawing.Point(75, 293)
        Me.lbl_botOR.Name = "lbl_botOR"
        Me.lbl_botOR.Size = New System.Drawing.Size(82, 13)
        Me.lbl_botOR.TabIndex = 73
        Me.lbl_botOR.Text = "Anywhere else."
        '
        'txt_phone
        '
        Me.txt_phone.Location = New System.Drawing.Point(119, 90)
        Me.txt_phone.Name = "txt_phone"
        Me.txt_phone.Size = New System.Drawing.Size(338, 20)
        Me.txt_phone.TabIndex = 4
        '
        'lbl_accountTip
        '
        Me.lbl_accountTip.AutoSize = True
        Me.lbl_accountTip.Location = New System.Drawing.Point(81, 93)
        Me.lbl_accountTip.Name = "lbl_accountTip"
        Me.lbl_accountTip.Size = New System.Drawing.Size(39, 13)
        Me.lbl_accountTip.TabIndex = 74
        Me.lbl_accountTip.Text = "Phone:"
        '
        'txtAddress1
        '
        Me.txtAddress1.Location = New System.Drawing.Point(119, 271)
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Size = New System.Drawing.Size(167, 20)
        Me.Controls.Add(Me.txtAddress1)
        '
        'txtAddress2
        '
        Me.txtAddress2.Location = New System.Drawing.Point(290, 271)
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.Size = New System.Drawing.Size(167, 20)
        Me.Controls.Add(Me.txtAddress2)
        '
        'txtConfirmPassword
        '
        Me.txtConfirmPassword.Location = New System.Drawing.Point(119, 313)
        Me.txtConfirmPassword.Name = "txtConfirmPassword"
        Me.txtConfirmPassword.Size = New System.Drawing.Size(100, 20)
        Me.Controls.Add(Me.txtConfirmPassword)
        '
        'lblPostal
        '
        Me.lblPostal.AutoSize = True
        Me.lblPostal.Location = New System.Drawing.Point(265, 145)
        Me.lblPostal.Name = "lblPostal"
        Me.lblPostal.Size = New System.Drawing.Size(0, 13)
        Me.Controls.Add(Me.lblPostal)
        '
        'upsAccessLic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(469, 432)
        Me.Controls.Add(Me.txt_phone)
        Me.Controls.Add(Me.lbl_accountTip)
        Me.Controls.Add(Me.lbl_botOR)
        Me.Controls.Add(Me.lbl_phone)
        Me.Controls.Add(Me.lbl_pickupAddr)
        Me.Controls.Add(Me.lbl_line1)
        Me.Controls.Add(Me.txt_line3)
        Me.Controls.Add(Me.lbl_line2)
        Me.Controls.Add(Me.txt_city)
        Me.Controls.Add(Me.lbl_line3)
        Me.Controls.Add(Me.txt_country)
        Me.Controls.Add(Me.lbl_city)
        Me.Controls.Add(Me.cbo_stateProv)
        Me.Controls.Add(Me.lbl_country)
        Me.Controls.Add(Me.txt_stateProv)
        Me.Controls.Add(Me.lbl_stateProv)
        Me.Controls.Add(Me.txt_accessLicNum)
        Me.Controls.Add(Me.lbl_accessLic)
        Me.Controls.Add(Me.txt_password)
        Me.Controls.Add(Me.lbl_webserviceLogin)
        Me.Controls.Add(Me.txt_accessKey)
        Me.Controls.Add(Me.lbl_accessKey)
        Me.Controls.Add(Me.txt_userID)
        Me.Controls.Add(Me.lbl_userID)
        Me.Controls.Add(Me.txt_shipperNumber)
        Me.Controls.Add(Me.lbl_shipperNum)
        Me.Controls.Add(Me.txt_description)
        Me.Controls.Add(Me.lbl_accountDesc)
        Me.Controls.Add(Me.lbl_AddUPSAcctHint)
        Me.Controls.Add(Me.pic_Warning)
        Me.Controls.Add(Me.cmd_Save)
        Me.Controls.Add(Me.cmd_Cancel)
        Me.Controls.Add(Me.cmd_Reset)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "upsAccessLic"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "UPS Account Info"
        Me.TopMost = True
        CType(Me.pic_Warning, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents cmd_Save As System.Windows.Forms.Button
    Friend WithEvents cmd_Cancel As System.Windows.Forms.Button
    Friend WithEvents cmd_Reset As System.Windows.Forms.Button
    Friend WithEvents lbl_AddUPSAcctHint As System.Windows.Forms.Label
    Friend WithEvents pic_Warning As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_accountDesc As System.Windows.Forms.Label
    Friend WithEvents txt_description As System.Windows.Forms.TextBox
    Friend WithEvents txt_shipperNumber As System.Windows.Forms.TextBox
    Friend WithEvents lbl_shipperNum As System.Windows.Forms.Label
    Friend WithEvents txt_userID As System.Windows.Forms.TextBox
    Friend WithEvents lbl_userID As System.Windows.Forms.Label
    Friend WithEvents txt_accessKey As System.Windows.Forms.TextBox
    Friend WithEvents lbl_accessKey As System.Windows.Forms.Label
    Friend WithEvents txt_password As System.Windows.Forms.TextBox
    Friend WithEvents lbl_webserviceLogin As System.Windows.Forms.Label
    Friend WithEvents txt_accessLicNum As System.Windows.Forms.TextBox
    Friend WithEvents lbl_accessLic As System.Windows.Forms.Label
    Friend WithEvents txt_stateProv As System.Windows.Forms.TextBox
    Friend WithEvents lbl_stateProv As System.Windows.Forms.Label
    Friend WithEvents cbo_stateProv As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_country As System.Windows.Forms.Label
    Friend WithEvents txt_country As System.Windows.Forms.TextBox
    Friend WithEvents lbl_city As System.Windows.Forms.Label
    Friend WithEvents txt_city As System.Windows.Forms.TextBox
    Friend WithEvents lbl_line3 As System.Windows.Forms.Label
    Friend WithEvents txt_line3 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_line2 As System.Windows.Forms.Label
    Friend WithEvents lbl_line1 As System.Windows.Forms.Label
    Friend WithEvents lbl_pickupAddr As System.Windows.Forms.Label
    Friend WithEvents lbl_phone As System.Windows.Forms.Label
    Friend WithEvents lbl_botOR As System.Windows.Forms.Label
    Friend WithEvents txt_phone As System.Windows.Forms.TextBox
    Friend WithEvents lbl_accountTip As System.Windows.Forms.Label
    Friend WithEvents txtAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents txtConfirmPassword As System.Windows.Forms.TextBox
    Friend WithEvents lblPostal As System.Windows.Forms.Label
End Class
