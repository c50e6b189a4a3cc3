<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ServiceSetup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ServiceSetup))
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtFedexAcct = New System.Windows.Forms.TextBox()
        Me.txtFedexMeter = New System.Windows.Forms.TextBox()
        Me.txtFedexAuthorization = New System.Windows.Forms.TextBox()
        Me.txtFedexPassword = New System.Windows.Forms.TextBox()
        Me.txtUPSLicNo = New System.Windows.Forms.TextBox()
        Me.txtUPSPassword = New System.Windows.Forms.TextBox()
        Me.txtUPSUser = New System.Windows.Forms.TextBox()
        Me.txtUPSAcct = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(35, 122)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 13)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Fedex Account Number"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(34, 174)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(121, 13)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Fedex Meter Number"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(24, 200)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(131, 13)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Fedex Transaction GUID"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(89, 148)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(66, 13)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Fedex User"
        '
        'txtFedexAcct
        '
        Me.txtFedexAcct.Location = New System.Drawing.Point(161, 119)
        Me.txtFedexAcct.Name = "txtFedexAcct"
        Me.txtFedexAcct.Size = New System.Drawing.Size(338, 20)
        Me.txtFedexAcct.TabIndex = 6
        '
        'txtFedexMeter
        '
        Me.txtFedexMeter.Location = New System.Drawing.Point(161, 145)
        Me.txtFedexMeter.Name = "txtFedexMeter"
        Me.txtFedexMeter.Size = New System.Drawing.Size(338, 20)
        Me.txtFedexMeter.TabIndex = 7
        '
        'txtFedexAuthorization
        '
        Me.txtFedexAuthorization.Location = New System.Drawing.Point(161, 171)
        Me.txtFedexAuthorization.Name = "txtFedexAuthorization"
        Me.txtFedexAuthorization.Size = New System.Drawing.Size(338, 20)
        Me.txtFedexAuthorization.TabIndex = 8
        '
        'txtFedexPassword
        '
        Me.txtFedexPassword.Location = New System.Drawing.Point(161, 197)
        Me.txtFedexPassword.Name = "txtFedexPassword"
        Me.txtFedexPassword.Size = New System.Drawing.Size(338, 20)
        Me.txtFedexPassword.TabIndex = 9
        '
        'txtUPSLicNo
        '
        Me.txtUPSLicNo.Location = New System.Drawing.Point(556, 109)
        Me.txtUPSLicNo.Name = "txtUPSLicNo"
        Me.txtUPSLicNo.Size = New System.Drawing.Size(204, 20)
        Me.txtUPSLicNo.TabIndex = 17
        Me.txtUPSLicNo.Visible = False
        '
        'txtUPSPassword
        '
        Me.txtUPSPassword.Location = New System.Drawing.Point(556, 83)
        Me.txtUPSPassword.Name = "txtUPSPassword"
        Me.txtUPSPassword.Size = New System.Drawing.Size(204, 20)
        Me.txtUPSPassword.TabIndex = 16
        Me.txtUPSPassword.Visible = False
        '
        'txtUPSUser
        '
        Me.txtUPSUser.Location = New System.Drawing.Point(556, 57)
        Me.txtUPSUser.Name = "txtUPSUser"
        Me.txtUPSUser.Size = New System.Drawing.Size(204, 20)
        Me.txtUPSUser.TabIndex = 15
        Me.txtUPSUser.Visible = False
        '
        'txtUPSAcct
        '
        Me.txtUPSAcct.Location = New System.Drawing.Point(556, 31)
        Me.txtUPSAcct.Name = "txtUPSAcct"
        Me.txtUPSAcct.Size = New System.Drawing.Size(204, 20)
        Me.txtUPSAcct.TabIndex = 14
        Me.txtUPSAcct.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(769, 57)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(85, 13)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "UPS License No."
        Me.Label14.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(765, 109)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(89, 13)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "UPS Password"
        Me.Label15.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(776, 83)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(78, 13)
        Me.Label16.TabIndex = 11
        Me.Label16.Text = "UPS Username"
        Me.Label16.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(782, 31)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(72, 13)
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "UPS Account"
        Me.Label17.Visible = False
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(381, 236)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(118, 23)
        Me.Button3.TabIndex = 18
        Me.Button3.Text = "Save Preferences"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(257, 236)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(118, 23)
        Me.Button4.TabIndex = 19
        Me.Button4.Text = "Set Defaults"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(226, 27)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(162, 23)
        Me.Button5.TabIndex = 20
        Me.Button5.Text = "Unlock Preferences"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(24, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(196, 13)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "To Access these settings: click the button."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(24, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(296, 13)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Changing these settings may result in service disruption."
        '
        'ServiceSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(511, 271)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.txtUPSLicNo)
        Me.Controls.Add(Me.txtUPSPassword)
        Me.Controls.Add(Me.txtUPSUser)
        Me.Controls.Add(Me.txtUPSAcct)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtFedexPassword)
        Me.Controls.Add(Me.txtFedexAuthorization)
        Me.Controls.Add(Me.txtFedexMeter)
        Me.Controls.Add(Me.txtFedexAcct)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "ServiceSetup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Service Setup"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtFedexAcct As System.Windows.Forms.TextBox
    Friend WithEvents txtFedexMeter As System.Windows.Forms.TextBox
    Friend WithEvents txtFedexAuthorization As System.Windows.Forms.TextBox
    Friend WithEvents txtFedexPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtUPSLicNo As System.Windows.Forms.TextBox
    Friend WithEvents txtUPSPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtUPSUser As System.Windows.Forms.TextBox
    Friend WithEvents txtUPSAcct As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
