<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetup2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label2 = New System.Windows.Forms.Label
        Me.fileType = New System.Windows.Forms.ComboBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ignoreValidat = New System.Windows.Forms.CheckBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.radioStartUPS = New System.Windows.Forms.RadioButton
        Me.radioStartFedex = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.radioOff = New System.Windows.Forms.RadioButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.radioBoth = New System.Windows.Forms.RadioButton
        Me.radioAcct = New System.Windows.Forms.RadioButton
        Me.radioList = New System.Windows.Forms.RadioButton
        Me.defaultCharge = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtState = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtCountry = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtZip = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtCity = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtStreet1 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtCompany = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.radioOccasional = New System.Windows.Forms.RadioButton
        Me.Label15 = New System.Windows.Forms.Label
        Me.Button10 = New System.Windows.Forms.Button
        Me.radioDaily = New System.Windows.Forms.RadioButton
        Me.Button2 = New System.Windows.Forms.Button
        Me.RadioUPSRetail = New System.Windows.Forms.RadioButton
        Me.Label14 = New System.Windows.Forms.Label
        Me.radioUPSOccasional = New System.Windows.Forms.RadioButton
        Me.btnAddAcct = New System.Windows.Forms.Button
        Me.btnIntializeUPS = New System.Windows.Forms.Button
        Me.radioUPSDaily = New System.Windows.Forms.RadioButton
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.lblExpir = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtSerial = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.labelCurrentKey = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(42, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "File Type"
        '
        'fileType
        '
        Me.fileType.Enabled = False
        Me.fileType.FormattingEnabled = True
        Me.fileType.Items.AddRange(New Object() {"Excel"})
        Me.fileType.Location = New System.Drawing.Point(101, 19)
        Me.fileType.Name = "fileType"
        Me.fileType.Size = New System.Drawing.Size(185, 21)
        Me.fileType.TabIndex = 4
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(299, 18)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(209, 21)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Update File Type"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Enabled = False
        Me.CheckBox1.Location = New System.Drawing.Point(300, 45)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(161, 17)
        Me.CheckBox1.TabIndex = 8
        Me.CheckBox1.Text = "Registered Www Clients only"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ignoreValidat)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.radioStartUPS)
        Me.GroupBox3.Controls.Add(Me.radioStartFedex)
        Me.GroupBox3.Controls.Add(Me.fileType)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.CheckBox1)
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 21)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(514, 85)
        Me.GroupBox3.TabIndex = 10
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Client"
        '
        'ignoreValidat
        '
        Me.ignoreValidat.AutoSize = True
        Me.ignoreValidat.Location = New System.Drawing.Point(300, 62)
        Me.ignoreValidat.Name = "ignoreValidat"
        Me.ignoreValidat.Size = New System.Drawing.Size(184, 17)
        Me.ignoreValidat.TabIndex = 15
        Me.ignoreValidat.Text = "Always lookup Courier Website"
        Me.ignoreValidat.UseVisualStyleBackColor = True
        Me.ignoreValidat.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(9, 59)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(86, 13)
        Me.Label12.TabIndex = 14
        Me.Label12.Text = "Starting LY Locat"
        '
        'radioStartUPS
        '
        Me.radioStartUPS.AutoSize = True
        Me.radioStartUPS.Checked = True
        Me.radioStartUPS.Location = New System.Drawing.Point(101, 57)
        Me.radioStartUPS.Name = "radioStartUPS"
        Me.radioStartUPS.Size = New System.Drawing.Size(55, 17)
        Me.radioStartUPS.TabIndex = 13
        Me.radioStartUPS.TabStop = True
        Me.radioStartUPS.Text = "Import"
        Me.radioStartUPS.UseVisualStyleBackColor = True
        '
        'radioStartFedex
        '
        Me.radioStartFedex.AutoSize = True
        Me.radioStartFedex.Location = New System.Drawing.Point(162, 57)
        Me.radioStartFedex.Name = "radioStartFedex"
        Me.radioStartFedex.Size = New System.Drawing.Size(63, 17)
        Me.radioStartFedex.TabIndex = 12
        Me.radioStartFedex.Text = "Export"
        Me.radioStartFedex.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.radioOff)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.radioBoth)
        Me.GroupBox1.Controls.Add(Me.radioAcct)
        Me.GroupBox1.Controls.Add(Me.radioList)
        Me.GroupBox1.Controls.Add(Me.defaultCharge)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 112)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(513, 71)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Fedex"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(169, 28)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(51, 13)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "Created"
        '
        'radioOff
        '
        Me.radioOff.AutoSize = True
        Me.radioOff.Location = New System.Drawing.Point(252, 21)
        Me.radioOff.Name = "radioOff"
        Me.radioOff.Size = New System.Drawing.Size(39, 17)
        Me.radioOff.TabIndex = 11
        Me.radioOff.Text = "Daily"
        Me.radioOff.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(5, 28)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Default $"
        '
        'radioBoth
        '
        Me.radioBoth.AutoSize = True
        Me.radioBoth.Checked = True
        Me.radioBoth.Location = New System.Drawing.Point(350, 21)
        Me.radioBoth.Name = "radioBoth"
        Me.radioBoth.Size = New System.Drawing.Size(47, 17)
        Me.radioBoth.TabIndex = 9
        Me.radioBoth.TabStop = True
        Me.radioBoth.Text = "List"
        Me.radioBoth.UseVisualStyleBackColor = True
        '
        'radioAcct
        '
        Me.radioAcct.AutoSize = True
        Me.radioAcct.Location = New System.Drawing.Point(350, 44)
        Me.radioAcct.Name = "radioAcct"
        Me.radioAcct.Size = New System.Drawing.Size(116, 17)
        Me.radioAcct.TabIndex = 8
        Me.radioAcct.Text = "radioAcct"
        Me.radioAcct.UseVisualStyleBackColor = True
        '
        'radioList
        '
        Me.radioList.AutoSize = True
        Me.radioList.Location = New System.Drawing.Point(252, 44)
        Me.radioList.Name = "radioList"
        Me.radioList.Size = New System.Drawing.Size(92, 17)
        Me.radioList.TabIndex = 7
        Me.radioList.Text = "radioList"
        Me.radioList.UseVisualStyleBackColor = True
        '
        'defaultCharge
        '
        Me.defaultCharge.Location = New System.Drawing.Point(64, 25)
        Me.defaultCharge.Name = "defaultCharge"
        Me.defaultCharge.Size = New System.Drawing.Size(100, 20)
        Me.defaultCharge.TabIndex = 6
        Me.defaultCharge.Text = "10.00"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtState)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.txtCountry)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.txtZip)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.txtCity)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.txtStreet1)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.txtCompany)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Location = New System.Drawing.Point(13, 189)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(513, 159)
        Me.GroupBox4.TabIndex = 12
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Sender Address (From Address)"
        '
        'txtState
        '
        Me.txtState.Location = New System.Drawing.Point(118, 96)
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(37, 20)
        Me.txtState.TabIndex = 4
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Silver
        Me.Label13.Location = New System.Drawing.Point(169, 130)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(78, 13)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "City & State Ex."
        '
        'txtCountry
        '
        Me.txtCountry.Location = New System.Drawing.Point(118, 123)
        Me.txtCountry.Name = "txtCountry"
        Me.txtCountry.Size = New System.Drawing.Size(46, 20)
        Me.txtCountry.TabIndex = 6
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(8, 126)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 13)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Postal Code (Zip)"
        '
        'txtZip
        '
        Me.txtZip.Location = New System.Drawing.Point(199, 96)
        Me.txtZip.Name = "txtZip"
        Me.txtZip.Size = New System.Drawing.Size(86, 20)
        Me.txtZip.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(169, 99)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(22, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "St. "
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(80, 99)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 13)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "City,"
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(118, 70)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(389, 20)
        Me.txtCity.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(88, 73)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 13)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Ln2:"
        '
        'txtStreet1
        '
        Me.txtStreet1.Location = New System.Drawing.Point(118, 44)
        Me.txtStreet1.Name = "txtStreet1"
        Me.txtStreet1.Size = New System.Drawing.Size(389, 20)
        Me.txtStreet1.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(67, 47)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Street1:"
        '
        'txtCompany
        '
        Me.txtCompany.Location = New System.Drawing.Point(118, 18)
        Me.txtCompany.Name = "txtCompany"
        Me.txtCompany.Size = New System.Drawing.Size(389, 20)
        Me.txtCompany.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(30, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Label4"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox7)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.RadioUPSRetail)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.radioUPSOccasional)
        Me.GroupBox2.Controls.Add(Me.btnAddAcct)
        Me.GroupBox2.Controls.Add(Me.btnIntializeUPS)
        Me.GroupBox2.Controls.Add(Me.radioUPSDaily)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 354)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(514, 139)
        Me.GroupBox2.TabIndex = 13
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "FTP"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.radioOccasional)
        Me.GroupBox7.Controls.Add(Me.Label15)
        Me.GroupBox7.Controls.Add(Me.Button10)
        Me.GroupBox7.Controls.Add(Me.radioDaily)
        Me.GroupBox7.Location = New System.Drawing.Point(275, 0)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(240, 139)
        Me.GroupBox7.TabIndex = 33
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "UPS"
        '
        'radioOccasional
        '
        Me.radioOccasional.AutoSize = True
        Me.radioOccasional.Location = New System.Drawing.Point(9, 109)
        Me.radioOccasional.Name = "radioOccasional"
        Me.radioOccasional.Size = New System.Drawing.Size(119, 17)
        Me.radioOccasional.TabIndex = 27
        Me.radioOccasional.Text = "radioOccasional"
        Me.radioOccasional.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 75)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(78, 13)
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "Current Status"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(6, 19)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(228, 22)
        Me.Button10.TabIndex = 2
        Me.Button10.Text = "Recreate Outgoing Excel Template"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'radioDaily
        '
        Me.radioDaily.AutoSize = True
        Me.radioDaily.Checked = True
        Me.radioDaily.Location = New System.Drawing.Point(9, 91)
        Me.radioDaily.Name = "radioDaily"
        Me.radioDaily.Size = New System.Drawing.Size(89, 17)
        Me.radioDaily.TabIndex = 25
        Me.radioDaily.TabStop = True
        Me.radioDaily.Text = "Grouped Once"
        Me.radioDaily.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(140, 75)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(122, 22)
        Me.Button2.TabIndex = 32
        Me.Button2.Text = "Edit Response File"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'RadioUPSRetail
        '
        Me.RadioUPSRetail.AutoSize = True
        Me.RadioUPSRetail.Location = New System.Drawing.Point(184, 110)
        Me.RadioUPSRetail.Name = "RadioUPSRetail"
        Me.RadioUPSRetail.Size = New System.Drawing.Size(78, 17)
        Me.RadioUPSRetail.TabIndex = 30
        Me.RadioUPSRetail.TabStop = True
        Me.RadioUPSRetail.Text = "Start FedEx"
        Me.RadioUPSRetail.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(8, 76)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(78, 13)
        Me.Label14.TabIndex = 31
        Me.Label14.Text = "Current Status"
        '
        'radioUPSOccasional
        '
        Me.radioUPSOccasional.AutoSize = True
        Me.radioUPSOccasional.Location = New System.Drawing.Point(8, 110)
        Me.radioUPSOccasional.Name = "radioUPSOccasional"
        Me.radioUPSOccasional.Size = New System.Drawing.Size(170, 17)
        Me.radioUPSOccasional.TabIndex = 29
        Me.radioUPSOccasional.TabStop = True
        Me.radioUPSOccasional.Text = "Start With Courier Account 1 ?"
        Me.radioUPSOccasional.UseVisualStyleBackColor = True
        '
        'btnAddAcct
        '
        Me.btnAddAcct.Location = New System.Drawing.Point(6, 47)
        Me.btnAddAcct.Name = "btnAddAcct"
        Me.btnAddAcct.Size = New System.Drawing.Size(256, 22)
        Me.btnAddAcct.TabIndex = 2
        Me.btnAddAcct.Text = "Edit UPS Response File"
        Me.btnAddAcct.UseVisualStyleBackColor = True
        '
        'btnIntializeUPS
        '
        Me.btnIntializeUPS.Location = New System.Drawing.Point(6, 19)
        Me.btnIntializeUPS.Name = "btnIntializeUPS"
        Me.btnIntializeUPS.Size = New System.Drawing.Size(256, 22)
        Me.btnIntializeUPS.TabIndex = 1
        Me.btnIntializeUPS.Text = "Open Uploaded Files Folder"
        Me.btnIntializeUPS.UseVisualStyleBackColor = True
        '
        'radioUPSDaily
        '
        Me.radioUPSDaily.AutoSize = True
        Me.radioUPSDaily.Checked = True
        Me.radioUPSDaily.Location = New System.Drawing.Point(8, 92)
        Me.radioUPSDaily.Name = "radioUPSDaily"
        Me.radioUPSDaily.Size = New System.Drawing.Size(84, 17)
        Me.radioUPSDaily.TabIndex = 28
        Me.radioUPSDaily.TabStop = True
        Me.radioUPSDaily.Text = "Occasionally"
        Me.radioUPSDaily.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.lblExpir)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.txtSerial)
        Me.GroupBox5.Controls.Add(Me.Button4)
        Me.GroupBox5.Location = New System.Drawing.Point(13, 574)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(513, 112)
        Me.GroupBox5.TabIndex = 14
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Current Registration"
        '
        'lblExpir
        '
        Me.lblExpir.Location = New System.Drawing.Point(7, 84)
        Me.lblExpir.Name = "lblExpir"
        Me.lblExpir.Size = New System.Drawing.Size(438, 22)
        Me.lblExpir.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(6, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(438, 22)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Please Paste Registration Key Here"
        '
        'txtSerial
        '
        Me.txtSerial.Location = New System.Drawing.Point(10, 30)
        Me.txtSerial.Name = "txtSerial"
        Me.txtSerial.Size = New System.Drawing.Size(372, 20)
        Me.txtSerial.TabIndex = 1
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(388, 28)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 0
        Me.Button4.Text = "Register"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(432, 37)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 3
        Me.Button5.Text = "Button6"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'labelCurrentKey
        '
        Me.labelCurrentKey.AutoSize = True
        Me.labelCurrentKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelCurrentKey.Location = New System.Drawing.Point(19, 37)
        Me.labelCurrentKey.Name = "labelCurrentKey"
        Me.labelCurrentKey.Size = New System.Drawing.Size(0, 18)
        Me.labelCurrentKey.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(4, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(456, 15)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "To assist in activating your account, please visit our website user forum for ins" & _
            "ructions or email location (see Help/Feedback Menu)."
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Button5)
        Me.GroupBox6.Controls.Add(Me.labelCurrentKey)
        Me.GroupBox6.Controls.Add(Me.Label3)
        Me.GroupBox6.Location = New System.Drawing.Point(13, 499)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(513, 69)
        Me.GroupBox6.TabIndex = 15
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Button6"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(13, 692)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 9
        Me.Button6.Text = "Import"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(415, 692)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(111, 23)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "Administrator Setup"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'frmSetup2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(539, 727)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSetup2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Report File Export Setup"
        Me.TopMost = True
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents fileType As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents radioOff As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents radioBoth As System.Windows.Forms.RadioButton
    Friend WithEvents radioAcct As System.Windows.Forms.RadioButton
    Friend WithEvents radioList As System.Windows.Forms.RadioButton
    Friend WithEvents defaultCharge As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCountry As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtZip As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtStreet1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtCompany As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSerial As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents labelCurrentKey As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents lblExpir As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents btnIntializeUPS As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents btnAddAcct As System.Windows.Forms.Button
    Friend WithEvents RadioUPSRetail As System.Windows.Forms.RadioButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents radioUPSOccasional As System.Windows.Forms.RadioButton
    Friend WithEvents radioUPSDaily As System.Windows.Forms.RadioButton
    Friend WithEvents radioOccasional As System.Windows.Forms.RadioButton
    Friend WithEvents radioDaily As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents radioStartUPS As System.Windows.Forms.RadioButton
    Friend WithEvents radioStartFedex As System.Windows.Forms.RadioButton
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ignoreValidat As System.Windows.Forms.CheckBox
End Class
