<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Hub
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.chkCOD = New System.Windows.Forms.CheckBox
        Me.chkC_dltransportationcharges = New System.Windows.Forms.CheckBox
        Me.chk_LabelBypassW_Rightjustify = New System.Windows.Forms.CheckBox
        Me.chk_sortedBypassW_LeftcPostalMarkHanging = New System.Windows.Forms.CheckBox
        Me.chk_sortedBypassW_Bold = New System.Windows.Forms.CheckBox
        Me.chkCOL30 = New System.Windows.Forms.CheckBox
        Me.chkOption1 = New System.Windows.Forms.CheckBox
        Me.chkOption2 = New System.Windows.Forms.CheckBox
        Me.chkOption3 = New System.Windows.Forms.CheckBox
        Me.txt_PaperWebPrintLocation = New System.Windows.Forms.TextBox
        Me.btn_BrowsePaperWeb = New System.Windows.Forms.Button
        Me.btn_AutoW_lrbCent = New System.Windows.Forms.Button
        Me.btnAction = New System.Windows.Forms.Button
        Me.btnFedexTesting = New System.Windows.Forms.Button
        '
        'chkCOD
        '
        Me.chkCOD.AutoSize = True
        Me.chkCOD.Location = New System.Drawing.Point(12, 12)
        Me.chkCOD.Name = "chkCOD"
        Me.chkCOD.Size = New System.Drawing.Size(200, 17)
        Me.chkCOD.TabIndex = 0
        Me.chkCOD.Text = "COD"
        Me.chkCOD.UseVisualStyleBackColor = True
        '
        'chkC_dltransportationcharges
        '
        Me.chkC_dltransportationcharges.AutoSize = True
        Me.chkC_dltransportationcharges.Location = New System.Drawing.Point(12, 35)
        Me.chkC_dltransportationcharges.Name = "chkC_dltransportationcharges"
        Me.chkC_dltransportationcharges.Size = New System.Drawing.Size(250, 17)
        Me.chkC_dltransportationcharges.TabIndex = 1
        Me.chkC_dltransportationcharges.Text = "Add Transportation Charges"
        Me.chkC_dltransportationcharges.UseVisualStyleBackColor = True
        '
        'chk_LabelBypassW_Rightjustify
        '
        Me.chk_LabelBypassW_Rightjustify.AutoSize = True
        Me.chk_LabelBypassW_Rightjustify.Location = New System.Drawing.Point(12, 58)
        Me.chk_LabelBypassW_Rightjustify.Name = "chk_LabelBypassW_Rightjustify"
        Me.chk_LabelBypassW_Rightjustify.Size = New System.Drawing.Size(250, 17)
        Me.chk_LabelBypassW_Rightjustify.TabIndex = 2
        Me.chk_LabelBypassW_Rightjustify.Text = "Label Bypass, Right Justify"
        Me.chk_LabelBypassW_Rightjustify.UseVisualStyleBackColor = True
        '
        'chk_sortedBypassW_LeftcPostalMarkHanging
        '
        Me.chk_sortedBypassW_LeftcPostalMarkHanging.AutoSize = True
        Me.chk_sortedBypassW_LeftcPostalMarkHanging.Location = New System.Drawing.Point(12, 81)
        Me.chk_sortedBypassW_LeftcPostalMarkHanging.Name = "chk_sortedBypassW_LeftcPostalMarkHanging"
        Me.chk_sortedBypassW_LeftcPostalMarkHanging.Size = New System.Drawing.Size(250, 17)
        Me.chk_sortedBypassW_LeftcPostalMarkHanging.TabIndex = 3
        Me.chk_sortedBypassW_LeftcPostalMarkHanging.Text = "Sorted Bypass, Left Postal Mark Hanging"
        Me.chk_sortedBypassW_LeftcPostalMarkHanging.UseVisualStyleBackColor = True
        '
        'chk_sortedBypassW_Bold
        '
        Me.chk_sortedBypassW_Bold.AutoSize = True
        Me.chk_sortedBypassW_Bold.Location = New System.Drawing.Point(12, 104)
        Me.chk_sortedBypassW_Bold.Name = "chk_sortedBypassW_Bold"
        Me.chk_sortedBypassW_Bold.Size = New System.Drawing.Size(250, 17)
        Me.chk_sortedBypassW_Bold.TabIndex = 4
        Me.chk_sortedBypassW_Bold.Text = "Sorted Bypass, Bold"
        Me.chk_sortedBypassW_Bold.UseVisualStyleBackColor = True
        '
        'chkCOL30
        '
        Me.chkCOL30.AutoSize = True
        Me.chkCOL30.Location = New System.Drawing.Point(12, 127)
        Me.chkCOL30.Name = "chkCOL30"
        Me.chkCOL30.Size = New System.Drawing.Size(250, 17)
        Me.chkCOL30.TabIndex = 5
        Me.chkCOL30.Text = "Column 30"
        Me.chkCOL30.UseVisualStyleBackColor = True
        '
        'chkOption1
        '
        Me.chkOption1.AutoSize = True
        Me.chkOption1.Location = New System.Drawing.Point(12, 150)
        Me.chkOption1.Name = "chkOption1"
        Me.chkOption1.Size = New System.Drawing.Size(250, 17)
        Me.chkOption1.TabIndex = 6
        Me.chkOption1.Text = "Option 1"
        Me.chkOption1.UseVisualStyleBackColor = True
        '
        'chkOption2
        '
        Me.chkOption2.AutoSize = True
        Me.chkOption2.Location = New System.Drawing.Point(12, 173)
        Me.chkOption2.Name = "chkOption2"
        Me.chkOption2.Size = New System.Drawing.Size(250, 17)
        Me.chkOption2.TabIndex = 7
        Me.chkOption2.Text = "Option 2"
        Me.chkOption2.UseVisualStyleBackColor = True
        '
        'chkOption3
        '
        Me.chkOption3.AutoSize = True
        Me.chkOption3.Location = New System.Drawing.Point(12, 196)
        Me.chkOption3.Name = "chkOption3"
        Me.chkOption3.Size = New System.Drawing.Size(250, 17)
        Me.chkOption3.TabIndex = 8
        Me.chkOption3.Text = "Option 3"
        Me.chkOption3.UseVisualStyleBackColor = True
        '
        'txt_PaperWebPrintLocation
        '
        Me.txt_PaperWebPrintLocation.Location = New System.Drawing.Point(12, 228)
        Me.txt_PaperWebPrintLocation.Name = "txt_PaperWebPrintLocation"
        Me.txt_PaperWebPrintLocation.Size = New System.Drawing.Size(300, 20)
        Me.txt_PaperWebPrintLocation.TabIndex = 9
        '
        'btn_BrowsePaperWeb
        '
        Me.btn_BrowsePaperWeb.Location = New System.Drawing.Point(320, 226)
        Me.btn_BrowsePaperWeb.Name = "btn_BrowsePaperWeb"
        Me.btn_BrowsePaperWeb.Size = New System.Drawing.Size(75, 23)
        Me.btn_BrowsePaperWeb.TabIndex = 10
        Me.btn_BrowsePaperWeb.Text = "Browse..."
        Me.btn_BrowsePaperWeb.UseVisualStyleBackColor = True
        '
        'btn_AutoW_lrbCent
        '
        Me.btn_AutoW_lrbCent.Location = New System.Drawing.Point(12, 262)
        Me.btn_AutoW_lrbCent.Name = "btn_AutoW_lrbCent"
        Me.btn_AutoW_lrbCent.Size = New System.Drawing.Size(120, 23)
        Me.btn_AutoW_lrbCent.TabIndex = 11
        Me.btn_AutoW_lrbCent.Text = "Auto Center"
        Me.btn_AutoW_lrbCent.UseVisualStyleBackColor = True
        '
        'btnAction
        '
        Me.btnAction.Location = New System.Drawing.Point(140, 262)
        Me.btnAction.Name = "btnAction"
        Me.btnAction.Size = New System.Drawing.Size(120, 23)
        Me.btnAction.TabIndex = 12
        Me.btnAction.Text = "Action"
        Me.btnAction.UseVisualStyleBackColor = True
        '
        'btnFedexTesting
        '
        Me.btnFedexTesting.Location = New System.Drawing.Point(268, 262)
        Me.btnFedexTesting.Name = "btnFedexTesting"
        Me.btnFedexTesting.Size = New System.Drawing.Size(127, 23)
        Me.btnFedexTesting.TabIndex = 13
        Me.btnFedexTesting.Text = "FedEx Testing"
        Me.btnFedexTesting.UseVisualStyleBackColor = True
        Me.FolderBrowserPrintPaperWeb = New System.Windows.Forms.FolderBrowserDialog
        Me.SuspendLayout()
        '
        'Hub
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(410, 300)
        Me.Controls.Add(Me.chkCOD)
        Me.Controls.Add(Me.chkC_dltransportationcharges)
        Me.Controls.Add(Me.chk_LabelBypassW_Rightjustify)
        Me.Controls.Add(Me.chk_sortedBypassW_LeftcPostalMarkHanging)
        Me.Controls.Add(Me.chk_sortedBypassW_Bold)
        Me.Controls.Add(Me.chkCOL30)
        Me.Controls.Add(Me.chkOption1)
        Me.Controls.Add(Me.chkOption2)
        Me.Controls.Add(Me.chkOption3)
        Me.Controls.Add(Me.txt_PaperWebPrintLocation)
        Me.Controls.Add(Me.btn_BrowsePaperWeb)
        Me.Controls.Add(Me.btn_AutoW_lrbCent)
        Me.Controls.Add(Me.btnAction)
        Me.Controls.Add(Me.btnFedexTesting)
        Me.Name = "Hub"
        Me.Text = "Hub"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkCOD As System.Windows.Forms.CheckBox
    Friend WithEvents chkC_dltransportationcharges As System.Windows.Forms.CheckBox
    Friend WithEvents chk_LabelBypassW_Rightjustify As System.Windows.Forms.CheckBox
    Friend WithEvents chk_sortedBypassW_LeftcPostalMarkHanging As System.Windows.Forms.CheckBox
    Friend WithEvents chk_sortedBypassW_Bold As System.Windows.Forms.CheckBox
    Friend WithEvents chkCOL30 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOption1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOption2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOption3 As System.Windows.Forms.CheckBox
    Friend WithEvents txt_PaperWebPrintLocation As System.Windows.Forms.TextBox
    Friend WithEvents btn_BrowsePaperWeb As System.Windows.Forms.Button
    Friend WithEvents btn_AutoW_lrbCent As System.Windows.Forms.Button
    Friend WithEvents btnAction As System.Windows.Forms.Button
    Friend WithEvents btnFedexTesting As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserPrintPaperWeb As System.Windows.Forms.FolderBrowserDialog
End Class
