Partial Class upsValidation
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(upsValidation))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtAcct = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtZip = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.cboCountry = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtInvoiceNum = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.dtInvoiceDate = New System.Windows.Forms.DateTimePicker
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtInvoiceAmount = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.cboCurrency = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtContrID = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.companyTextBox = New System.Windows.Forms.TextBox
        Me.stateComboBox = New System.Windows.Forms.ComboBox
        Me.serviceComboBox = New System.Windows.Forms.ComboBox
        Me.unitWeightComboBox = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(70, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(400, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Register your UPS account for Internet shipping"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(70, 32)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(400, 26)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Enter the details of one of the last three invoices UPS sent for this account."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Account Number"
        '
        'txtAcct
        '
        Me.txtAcct.Location = New System.Drawing.Point(170, 73)
        Me.txtAcct.Name = "txtAcct"
        Me.txtAcct.Size = New System.Drawing.Size(150, 20)
        Me.txtAcct.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 102)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Postal Code"
        '
        'txtZip
        '
        Me.txtZip.Location = New System.Drawing.Point(170, 99)
        Me.txtZip.Name = "txtZip"
        Me.txtZip.Size = New System.Drawing.Size(150, 20)
        Me.txtZip.TabIndex = 6
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 128)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(120, 13)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "Country"
        '
        'cboCountry
        '
        Me.cboCountry.Items.AddRange(New Object() {"Australia", "Albania", "Antigua and Barbuda", "Armenia", "Argentina", "Republic of Austria", "Azerbaijan", "Bahamas", "Belgium", "Brunei Darussalam", "Belarus", "Belize", "Bulgaria", "Brazil", "Canada", "Switzerland", "Chile", "PR China", "Colombia", "Costa Rica", "Czech Republic", "Denmark", "Dominican Republic", "Ecuador", "Estonia", "Egypt", "Finland", "France", "Georgia", "Germany", "Guatemala", "Hong Kong", "Hungary", "Indonesia", "Ireland", "India", "Iran", "Italy", "Jamaica", "Japan", "Kazakhstan", "Kyrgyzstan", "Kuwait", "Korea,Republic", "Korea, DPR", "Lesotho", "Latvia", "Liechtenstein", "Lithuania", "Luxembourg", "Libya", "Moldova", "Mexico", "Macedonia", "Mongolia", "Malaysia", "Mozambique", "Namibia", "Netherlands", "Nicaragua", "Norway", "New Zealand", "Panama", "Paraguay", "Peru", "Philippines", "Poland", "Portugal", "Qatar", "Romania", "Russian Federation", "St. Lucia", "Saudi Arabia", "Singapore", "Slovenia", "Slovakia", "South Africa", "Spain", "Sri Lanka", "Sweden", "Turkey", "Taiwan", "Ukraine", "United Kingdom", "United States of America", "Uzbekistan", "Venezuela", "Vietnam", "South Yemen"})
        Me.cboCountry.Location = New System.Drawing.Point(170, 125)
        Me.cboCountry.Name = "cboCountry"
        Me.cboCountry.Size = New System.Drawing.Size(200, 21)
        Me.cboCountry.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 154)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Invoice Number"
        '
        'txtInvoiceNum
        '
        Me.txtInvoiceNum.Location = New System.Drawing.Point(170, 151)
        Me.txtInvoiceNum.Name = "txtInvoiceNum"
        Me.txtInvoiceNum.Size = New System.Drawing.Size(150, 20)
        Me.txtInvoiceNum.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 180)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Invoice Date"
        '
        'dtInvoiceDate
        '
        Me.dtInvoiceDate.Location = New System.Drawing.Point(170, 177)
        Me.dtInvoiceDate.Name = "dtInvoiceDate"
        Me.dtInvoiceDate.Size = New System.Drawing.Size(150, 20)
        Me.dtInvoiceDate.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 206)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Invoice Amount"
        '
        'txtInvoiceAmount
        '
        Me.txtInvoiceAmount.Location = New System.Drawing.Point(170, 203)
        Me.txtInvoiceAmount.Name = "txtInvoiceAmount"
        Me.txtInvoiceAmount.Size = New System.Drawing.Size(150, 20)
        Me.txtInvoiceAmount.TabIndex = 14
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 232)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(120, 13)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "Currency"
        '
        'cboCurrency
        '
        Me.cboCurrency.Items.AddRange(New Object() {"Bermudian Dollar", "Deutsche Mark", "New Dinar", "New Zaire", "Nuevo Sol", "Old Zaire", "Pound Sterling", "Shekel", "Unidades de Fomento", "U.S. Dollar", "Yugoslavian Dinar", "Peso", "Cruzeiro Real", "Renminbi", "Indian Rupee", "Yen", "Won", "Naira", "Lek", "Afghani", "Dram", "Netherlands Antillian Guilder", "Kwanza", "East Caribbean Dollar", "Argentine Peso", "Australian Dollar", "Aruban Guilder", "Azerbaijanian Manat", "Convertible Marks", "Barbados Dollar", "Taka", "Bahamian Dollar", "Ngultrum", "Kyat", "Pula", "Belarussian Ruble", "Belize Dollar", "Canadian Dollar", "Congolese Franc", "Swiss Franc", "New Chilean Peso", "Chinese Yuan", "Colombian Peso", "Costa Rican Colon", "Cape Verde Escudo", "Czech Koruna", "Danish Kroner", "Dominican Peso", "Algerian Dinar", "Egyptian Pound", "Nakfa", "Ethiopian Birr", "Euro", "Fiji Dollar", "Falkland Pound", "Lari", "Cedi", "Gibraltar Pound", "Dalasi", "Quetzal", "Guyana Dollar", "Hong Kong Dollar", "Honduran Lempira", "Croatian Kuna", "Gourde", "Forint", "Indonesian Rupiah", "Iraqi Dinar", "Iranian Rial", "Iceland Krona", "Jamaican Dollar", "Jordanian Dinar", "Kenyan Shilling", "Som", "Riel", "Comoro Franc", "North Korean Won", "Kuwaiti Dinar", "Cayman Islands Dollar", "Tenge", "Kip", "Lebanese Pound", "Sri Lanka Rupee", "Liberian Dollar", "Maloti", "Litas", "Latvian Lats", "Libyan Dinar", "Moroccan Dirham", "Moldovan Leu", "Malagasy Ariary", "Denar", "Mongolian Tugrik", "Pataca", "Ouguiya", "Mauritius Rupee", "Rufiyaa", "Kwacha", "Mexican Peso", "Malaysian Ringgit", "Metical", "Namibian Dollar", "Gold Cordobas", "Norwegian Kroner", "Nepalese Rupee", "New Zealand Dollar", "Rial Omani", "Balboa", "Kina", "Philippine Peso", "Pakistan Rupee", "Zloty", "Guarani", "Qatari Rial", "Romanian Leu", "Russian Ruble", "Rwanda Franc", "Saudi Riyal", "Solomon Islands Dollar", "Seychelles Rupee", "Sudanese Pound", "Swedish Krona", "Singapore Dollar", "Pound", "Leone", "Shilling", "Suriname Guilder", "Dobra", "El Salvador Colon", "Syrian Pound", "Lilangeni", "Baht", "Somoni", "Manat", "Tunisian Dinar", "Pa'anga", "Turkish Lira", "Trinidad and Tobago Dollar", "New Taiwan Dollar", "Tanzanian Shilling", "Hryvnia", "Peso Uruguayo", "Uzbekistan Som", "Bolivar", "Dong", "Vanuatu Vatu", "Tala", "CFA Franc BEAC", "Silver Ounces", "Gold Ounces", "European Composite Unit", "European Monetary Unit", "Special Drawing Rights", "CFA Franc BCEAO", "CFP Franc", "Yemeni Rial", "Rand", "Zambian Kwacha", "Zimbabwe Dollar"})
        Me.cboCurrency.Location = New System.Drawing.Point(170, 229)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(100, 21)
        Me.cboCurrency.TabIndex = 16
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 258)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 13)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Control ID"
        '
        'txtContrID
        '
        Me.txtContrID.Location = New System.Drawing.Point(170, 255)
        Me.txtContrID.Name = "txtContrID"
        Me.txtContrID.Size = New System.Drawing.Size(150, 20)
        Me.txtContrID.TabIndex = 18
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(330, 76)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(150, 13)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "6 characters"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(330, 102)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(150, 13)
        Me.Label9.TabIndex = 20
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(330, 154)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(150, 13)
        Me.Label11.TabIndex = 21
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(330, 206)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(150, 13)
        Me.Label12.TabIndex = 22
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(330, 258)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(150, 13)
        Me.Label13.TabIndex = 23
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(280, 232)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(150, 13)
        Me.Label15.TabIndex = 24
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(290, 290)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 23)
        Me.Button1.TabIndex = 25
        Me.Button1.Text = "Validate"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(390, 290)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 23)
        Me.Button2.TabIndex = 26
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'companyTextBox
        '
        Me.companyTextBox.Location = New System.Drawing.Point(12, 290)
        Me.companyTextBox.Name = "companyTextBox"
        Me.companyTextBox.Size = New System.Drawing.Size(150, 20)
        '
        'stateComboBox
        '
        Me.stateComboBox.Items.AddRange(New Object() {"AL", "AK", "AZ", "AR", "CA", "CO", "CT", "DE", "DC", "FL", "GA", "HI", "ID", "IL", "IN", "IA", "KS", "KY", "LA", "ME", "MD", "MA", "MI", "MN", "MS", "MO", "MT", "NE", "NV", "NH", "NJ", "NM", "NY", "NC", "ND", "OH", "OK", "OR", "PA", "RI", "SC", "SD", "TN", "TX", "UT", "VT", "VA", "WA", "WV", "WI", "WY", "S52", "S53", "S54", "S55", "S56", "S57", "S58", "S59", "S60", "S61", "S62", "S63", "S64", "S65", "S66", "S67", "S68", "S69", "S70", "S71", "S72", "S73", "S74", "S75", "S76", "S77", "S78", "S79", "S80", "S81", "S82", "S83", "S84", "S85", "S86", "S87", "S88", "S89", "S90", "S91", "S92", "S93", "S94", "S95", "S96", "S97", "S98", "S99", "S100", "S101", "S102", "S103", "S104", "S105", "S106", "S107", "S108", "S109", "S110", "S111", "S112", "S113", "S114", "S115", "S116", "S117", "S118", "S119", "S120", "S121", "S122", "S123", "S124", "S125", "S126", "S127", "S128", "S129", "S130", "S131", "S132", "S133", "S134", "S135", "S136", "S137", "S138", "S139", "S140", "S141", "S142", "S143", "S144", "S145", "S146", "S147", "S148", "S149", "S150", "S151", "S152", "S153", "S154", "S155", "S156", "S157", "S158", "S159", "S160", "S161", "S162", "S163", "S164", "S165", "S166", "S167", "S168", "S169", "S170", "S171", "S172", "S173", "S174", "S175", "S176", "S177", "S178", "S179", "S180", "S181", "S182", "S183", "S184", "S185", "S186", "S187", "S188", "S189", "S190", "S191", "S192", "S193", "S194", "S195", "S196", "S197", "S198", "S199", "S200", "S201", "S202", "S203", "S204", "S205", "S206", "S207", "S208", "S209", "S210", "S211", "S212", "S213", "S214", "S215", "S216", "S217", "S218", "S219", "S220", "S221", "S222", "S223", "S224", "S225", "S226", "S227", "S228", "S229", "S230", "S231", "S232", "S233", "S234", "S235", "S236", "S237", "S238", "S239", "S240", "S241", "S242", "S243", "S244", "S245", "S246"})
        Me.stateComboBox.Location = New System.Drawing.Point(170, 290)
        Me.stateComboBox.Name = "stateComboBox"
        Me.stateComboBox.Size = New System.Drawing.Size(60, 21)
        '
        'serviceComboBox
        '
        Me.serviceComboBox.Location = New System.Drawing.Point(12, 316)
        Me.serviceComboBox.Name = "serviceComboBox"
        Me.serviceComboBox.Size = New System.Drawing.Size(150, 21)
        '
        'unitWeightComboBox
        '
        Me.unitWeightComboBox.Items.AddRange(New Object() {"Pounds"})
        Me.unitWeightComboBox.Location = New System.Drawing.Point(170, 316)
        Me.unitWeightComboBox.Name = "unitWeightComboBox"
        Me.unitWeightComboBox.Size = New System.Drawing.Size(100, 21)
        '
        'upsValidation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(494, 345)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.companyTextBox)
        Me.Controls.Add(Me.stateComboBox)
        Me.Controls.Add(Me.serviceComboBox)
        Me.Controls.Add(Me.unitWeightComboBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtAcct)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtZip)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.cboCountry)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtInvoiceNum)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.dtInvoiceDate)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtInvoiceAmount)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.cboCurrency)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtContrID)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "upsValidation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "UPS Account Registration"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents companyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents stateComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents serviceComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents unitWeightComboBox As System.Windows.Forms.ComboBox

End Class
