<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Order_Tracking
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
        Me.DTP_pickupdate = New System.Windows.Forms.DateTimePicker
        Me.TB_cnno = New System.Windows.Forms.TextBox
        Me.TB_reference = New System.Windows.Forms.TextBox
        Me.TB_weight = New System.Windows.Forms.TextBox
        Me.GroupOutbound = New System.Windows.Forms.GroupBox
        Me.Rb_outbound1 = New System.Windows.Forms.RadioButton
        Me.Rb_outbound2 = New System.Windows.Forms.RadioButton
        Me.Rb_outbound3 = New System.Windows.Forms.RadioButton
        Me.Rb_outbound4 = New System.Windows.Forms.RadioButton
        Me.Rb_outbound5 = New System.Windows.Forms.RadioButton
        Me.Rb_outbound6 = New System.Windows.Forms.RadioButton
        Me.Rb_outbound7 = New System.Windows.Forms.RadioButton
        Me.Rb_outbound8 = New System.Windows.Forms.RadioButton
        Me.Rb_outbound9 = New System.Windows.Forms.RadioButton
        Me.Rb_outbound10 = New System.Windows.Forms.RadioButton
        Me.Rb_outbound11 = New System.Windows.Forms.RadioButton
        Me.Rb_outbound12 = New System.Windows.Forms.RadioButton
        Me.GroupInbound = New System.Windows.Forms.GroupBox
        Me.Rb_inbound1 = New System.Windows.Forms.RadioButton
        Me.Rb_inbound2 = New System.Windows.Forms.RadioButton
        Me.Rb_inbound3 = New System.Windows.Forms.RadioButton
        Me.Rb_inbound4 = New System.Windows.Forms.RadioButton
        Me.Rb_inbound5 = New System.Windows.Forms.RadioButton
        Me.Rb_inbound6 = New System.Windows.Forms.RadioButton
        Me.Rb_inbound7 = New System.Windows.Forms.RadioButton
        Me.Rb_inbound8 = New System.Windows.Forms.RadioButton
        Me.Rb_inbound9 = New System.Windows.Forms.RadioButton
        Me.Rb_inbound10 = New System.Windows.Forms.RadioButton
        Me.Rb_inbound11 = New System.Windows.Forms.RadioButton
        Me.Rb_inbound12 = New System.Windows.Forms.RadioButton
        Me.Rb_inbound13 = New System.Windows.Forms.RadioButton
        Me.GroupPackage = New System.Windows.Forms.GroupBox
        Me.Rb_package1 = New System.Windows.Forms.RadioButton
        Me.Rb_package2 = New System.Windows.Forms.RadioButton
        Me.Rb_package3 = New System.Windows.Forms.RadioButton
        Me.Rb_package4 = New System.Windows.Forms.RadioButton
        Me.Rb_package5 = New System.Windows.Forms.RadioButton
        Me.GroupPayment = New System.Windows.Forms.GroupBox
        Me.Rb_payment1 = New System.Windows.Forms.RadioButton
        Me.Rb_payment2 = New System.Windows.Forms.RadioButton
        Me.Rb_payment3 = New System.Windows.Forms.RadioButton
        Me.Label218 = New System.Windows.Forms.Label
        Me.Check_update_button = New System.ComponentModel.BackgroundWorker
        Me.SuspendLayout()
        Me.GroupOutbound.SuspendLayout()
        Me.GroupInbound.SuspendLayout()
        Me.GroupPackage.SuspendLayout()
        Me.GroupPayment.SuspendLayout()
        '
        'DTP_pickupdate
        '
        Me.DTP_pickupdate.Location = New System.Drawing.Point(120, 12)
        Me.DTP_pickupdate.Name = "DTP_pickupdate"
        Me.DTP_pickupdate.Size = New System.Drawing.Size(200, 20)
        Me.DTP_pickupdate.TabIndex = 0
        '
        'TB_cnno
        '
        Me.TB_cnno.Location = New System.Drawing.Point(120, 38)
        Me.TB_cnno.Name = "TB_cnno"
        Me.TB_cnno.Size = New System.Drawing.Size(200, 20)
        Me.TB_cnno.TabIndex = 1
        '
        'TB_reference
        '
        Me.TB_reference.Location = New System.Drawing.Point(120, 64)
        Me.TB_reference.Name = "TB_reference"
        Me.TB_reference.Size = New System.Drawing.Size(200, 20)
        Me.TB_reference.TabIndex = 2
        '
        'TB_weight
        '
        Me.TB_weight.Location = New System.Drawing.Point(120, 90)
        Me.TB_weight.Name = "TB_weight"
        Me.TB_weight.Size = New System.Drawing.Size(200, 20)
        Me.TB_weight.TabIndex = 3
        '
        'GroupOutbound
        '
        Me.GroupOutbound.Controls.Add(Me.Rb_outbound1)
        Me.GroupOutbound.Controls.Add(Me.Rb_outbound2)
        Me.GroupOutbound.Controls.Add(Me.Rb_outbound3)
        Me.GroupOutbound.Controls.Add(Me.Rb_outbound4)
        Me.GroupOutbound.Controls.Add(Me.Rb_outbound5)
        Me.GroupOutbound.Controls.Add(Me.Rb_outbound6)
        Me.GroupOutbound.Controls.Add(Me.Rb_outbound7)
        Me.GroupOutbound.Controls.Add(Me.Rb_outbound8)
        Me.GroupOutbound.Controls.Add(Me.Rb_outbound9)
        Me.GroupOutbound.Controls.Add(Me.Rb_outbound10)
        Me.GroupOutbound.Controls.Add(Me.Rb_outbound11)
        Me.GroupOutbound.Controls.Add(Me.Rb_outbound12)
        Me.GroupOutbound.Location = New System.Drawing.Point(12, 120)
        Me.GroupOutbound.Name = "GroupOutbound"
        Me.GroupOutbound.Size = New System.Drawing.Size(300, 190)
        Me.GroupOutbound.TabIndex = 4
        Me.GroupOutbound.Text = "Outbound"
        '
        'Rb_outbound1
        '
        Me.Rb_outbound1.AutoSize = True
        Me.Rb_outbound1.Location = New System.Drawing.Point(12, 20)
        Me.Rb_outbound1.Name = "Rb_outbound1"
        Me.Rb_outbound1.Size = New System.Drawing.Size(130, 17)
        Me.Rb_outbound1.TabIndex = 5
        Me.Rb_outbound1.Text = "Outbound 1"
        Me.Rb_outbound1.UseVisualStyleBackColor = True
        '
        'Rb_outbound2
        '
        Me.Rb_outbound2.AutoSize = True
        Me.Rb_outbound2.Location = New System.Drawing.Point(152, 20)
        Me.Rb_outbound2.Name = "Rb_outbound2"
        Me.Rb_outbound2.Size = New System.Drawing.Size(130, 17)
        Me.Rb_outbound2.TabIndex = 6
        Me.Rb_outbound2.Text = "Outbound 2"
        Me.Rb_outbound2.UseVisualStyleBackColor = True
        '
        'Rb_outbound3
        '
        Me.Rb_outbound3.AutoSize = True
        Me.Rb_outbound3.Location = New System.Drawing.Point(12, 46)
        Me.Rb_outbound3.Name = "Rb_outbound3"
        Me.Rb_outbound3.Size = New System.Drawing.Size(130, 17)
        Me.Rb_outbound3.TabIndex = 7
        Me.Rb_outbound3.Text = "Outbound 3"
        Me.Rb_outbound3.UseVisualStyleBackColor = True
        '
        'Rb_outbound4
        '
        Me.Rb_outbound4.AutoSize = True
        Me.Rb_outbound4.Location = New System.Drawing.Point(152, 46)
        Me.Rb_outbound4.Name = "Rb_outbound4"
        Me.Rb_outbound4.Size = New System.Drawing.Size(130, 17)
        Me.Rb_outbound4.TabIndex = 8
        Me.Rb_outbound4.Text = "Outbound 4"
        Me.Rb_outbound4.UseVisualStyleBackColor = True
        '
        'Rb_outbound5
        '
        Me.Rb_outbound5.AutoSize = True
        Me.Rb_outbound5.Location = New System.Drawing.Point(12, 72)
        Me.Rb_outbound5.Name = "Rb_outbound5"
        Me.Rb_outbound5.Size = New System.Drawing.Size(130, 17)
        Me.Rb_outbound5.TabIndex = 9
        Me.Rb_outbound5.Text = "Outbound 5"
        Me.Rb_outbound5.UseVisualStyleBackColor = True
        '
        'Rb_outbound6
        '
        Me.Rb_outbound6.AutoSize = True
        Me.Rb_outbound6.Location = New System.Drawing.Point(152, 72)
        Me.Rb_outbound6.Name = "Rb_outbound6"
        Me.Rb_outbound6.Size = New System.Drawing.Size(130, 17)
        Me.Rb_outbound6.TabIndex = 10
        Me.Rb_outbound6.Text = "Outbound 6"
        Me.Rb_outbound6.UseVisualStyleBackColor = True
        '
        'Rb_outbound7
        '
        Me.Rb_outbound7.AutoSize = True
        Me.Rb_outbound7.Location = New System.Drawing.Point(12, 98)
        Me.Rb_outbound7.Name = "Rb_outbound7"
        Me.Rb_outbound7.Size = New System.Drawing.Size(130, 17)
        Me.Rb_outbound7.TabIndex = 11
        Me.Rb_outbound7.Text = "Outbound 7"
        Me.Rb_outbound7.UseVisualStyleBackColor = True
        '
        'Rb_outbound8
        '
        Me.Rb_outbound8.AutoSize = True
        Me.Rb_outbound8.Location = New System.Drawing.Point(152, 98)
        Me.Rb_outbound8.Name = "Rb_outbound8"
        Me.Rb_outbound8.Size = New System.Drawing.Size(130, 17)
        Me.Rb_outbound8.TabIndex = 12
        Me.Rb_outbound8.Text = "Outbound 8"
        Me.Rb_outbound8.UseVisualStyleBackColor = True
        '
        'Rb_outbound9
        '
        Me.Rb_outbound9.AutoSize = True
        Me.Rb_outbound9.Location = New System.Drawing.Point(12, 124)
        Me.Rb_outbound9.Name = "Rb_outbound9"
        Me.Rb_outbound9.Size = New System.Drawing.Size(130, 17)
        Me.Rb_outbound9.TabIndex = 13
        Me.Rb_outbound9.Text = "Outbound 9"
        Me.Rb_outbound9.UseVisualStyleBackColor = True
        '
        'Rb_outbound10
        '
        Me.Rb_outbound10.AutoSize = True
        Me.Rb_outbound10.Location = New System.Drawing.Point(152, 124)
        Me.Rb_outbound10.Name = "Rb_outbound10"
        Me.Rb_outbound10.Size = New System.Drawing.Size(130, 17)
        Me.Rb_outbound10.TabIndex = 14
        Me.Rb_outbound10.Text = "Outbound 10"
        Me.Rb_outbound10.UseVisualStyleBackColor = True
        '
        'Rb_outbound11
        '
        Me.Rb_outbound11.AutoSize = True
        Me.Rb_outbound11.Location = New System.Drawing.Point(12, 150)
        Me.Rb_outbound11.Name = "Rb_outbound11"
        Me.Rb_outbound11.Size = New System.Drawing.Size(130, 17)
        Me.Rb_outbound11.TabIndex = 15
        Me.Rb_outbound11.Text = "Outbound 11"
        Me.Rb_outbound11.UseVisualStyleBackColor = True
        '
        'Rb_outbound12
        '
        Me.Rb_outbound12.AutoSize = True
        Me.Rb_outbound12.Location = New System.Drawing.Point(152, 150)
        Me.Rb_outbound12.Name = "Rb_outbound12"
        Me.Rb_outbound12.Size = New System.Drawing.Size(130, 17)
        Me.Rb_outbound12.TabIndex = 16
        Me.Rb_outbound12.Text = "Outbound 12"
        Me.Rb_outbound12.UseVisualStyleBackColor = True
        '
        'GroupInbound
        '
        Me.GroupInbound.Controls.Add(Me.Rb_inbound1)
        Me.GroupInbound.Controls.Add(Me.Rb_inbound2)
        Me.GroupInbound.Controls.Add(Me.Rb_inbound3)
        Me.GroupInbound.Controls.Add(Me.Rb_inbound4)
        Me.GroupInbound.Controls.Add(Me.Rb_inbound5)
        Me.GroupInbound.Controls.Add(Me.Rb_inbound6)
        Me.GroupInbound.Controls.Add(Me.Rb_inbound7)
        Me.GroupInbound.Controls.Add(Me.Rb_inbound8)
        Me.GroupInbound.Controls.Add(Me.Rb_inbound9)
        Me.GroupInbound.Controls.Add(Me.Rb_inbound10)
        Me.GroupInbound.Controls.Add(Me.Rb_inbound11)
        Me.GroupInbound.Controls.Add(Me.Rb_inbound12)
        Me.GroupInbound.Controls.Add(Me.Rb_inbound13)
        Me.GroupInbound.Location = New System.Drawing.Point(320, 120)
        Me.GroupInbound.Name = "GroupInbound"
        Me.GroupInbound.Size = New System.Drawing.Size(300, 210)
        Me.GroupInbound.TabIndex = 17
        Me.GroupInbound.Text = "Inbound"
        '
        'Rb_inbound1
        '
        Me.Rb_inbound1.AutoSize = True
        Me.Rb_inbound1.Location = New System.Drawing.Point(12, 20)
        Me.Rb_inbound1.Name = "Rb_inbound1"
        Me.Rb_inbound1.Size = New System.Drawing.Size(130, 17)
        Me.Rb_inbound1.TabIndex = 18
        Me.Rb_inbound1.Text = "Inbound 1"
        Me.Rb_inbound1.UseVisualStyleBackColor = True
        '
        'Rb_inbound2
        '
        Me.Rb_inbound2.AutoSize = True
        Me.Rb_inbound2.Location = New System.Drawing.Point(152, 20)
        Me.Rb_inbound2.Name = "Rb_inbound2"
        Me.Rb_inbound2.Size = New System.Drawing.Size(130, 17)
        Me.Rb_inbound2.TabIndex = 19
        Me.Rb_inbound2.Text = "Inbound 2"
        Me.Rb_inbound2.UseVisualStyleBackColor = True
        '
        'Rb_inbound3
        '
        Me.Rb_inbound3.AutoSize = True
        Me.Rb_inbound3.Location = New System.Drawing.Point(12, 46)
        Me.Rb_inbound3.Name = "Rb_inbound3"
        Me.Rb_inbound3.Size = New System.Drawing.Size(130, 17)
        Me.Rb_inbound3.TabIndex = 20
        Me.Rb_inbound3.Text = "Inbound 3"
        Me.Rb_inbound3.UseVisualStyleBackColor = True
        '
        'Rb_inbound4
        '
        Me.Rb_inbound4.AutoSize = True
        Me.Rb_inbound4.Location = New System.Drawing.Point(152, 46)
        Me.Rb_inbound4.Name = "Rb_inbound4"
        Me.Rb_inbound4.Size = New System.Drawing.Size(130, 17)
        Me.Rb_inbound4.TabIndex = 21
        Me.Rb_inbound4.Text = "Inbound 4"
        Me.Rb_inbound4.UseVisualStyleBackColor = True
        '
        'Rb_inbound5
        '
        Me.Rb_inbound5.AutoSize = True
        Me.Rb_inbound5.Location = New System.Drawing.Point(12, 72)
        Me.Rb_inbound5.Name = "Rb_inbound5"
        Me.Rb_inbound5.Size = New System.Drawing.Size(130, 17)
        Me.Rb_inbound5.TabIndex = 22
        Me.Rb_inbound5.Text = "Inbound 5"
        Me.Rb_inbound5.UseVisualStyleBackColor = True
        '
        'Rb_inbound6
        '
        Me.Rb_inbound6.AutoSize = True
        Me.Rb_inbound6.Location = New System.Drawing.Point(152, 72)
        Me.Rb_inbound6.Name = "Rb_inbound6"
        Me.Rb_inbound6.Size = New System.Drawing.Size(130, 17)
        Me.Rb_inbound6.TabIndex = 23
        Me.Rb_inbound6.Text = "Inbound 6"
        Me.Rb_inbound6.UseVisualStyleBackColor = True
        '
        'Rb_inbound7
        '
        Me.Rb_inbound7.AutoSize = True
        Me.Rb_inbound7.Location = New System.Drawing.Point(12, 98)
        Me.Rb_inbound7.Name = "Rb_inbound7"
        Me.Rb_inbound7.Size = New System.Drawing.Size(130, 17)
        Me.Rb_inbound7.TabIndex = 24
        Me.Rb_inbound7.Text = "Inbound 7"
        Me.Rb_inbound7.UseVisualStyleBackColor = True
        '
        'Rb_inbound8
        '
        Me.Rb_inbound8.AutoSize = True
        Me.Rb_inbound8.Location = New System.Drawing.Point(152, 98)
        Me.Rb_inbound8.Name = "Rb_inbound8"
        Me.Rb_inbound8.Size = New System.Drawing.Size(130, 17)
        Me.Rb_inbound8.TabIndex = 25
        Me.Rb_inbound8.Text = "Inbound 8"
        Me.Rb_inbound8.UseVisualStyleBackColor = True
        '
        'Rb_inbound9
        '
        Me.Rb_inbound9.AutoSize = True
        Me.Rb_inbound9.Location = New System.Drawing.Point(12, 124)
        Me.Rb_inbound9.Name = "Rb_inbound9"
        Me.Rb_inbound9.Size = New System.Drawing.Size(130, 17)
        Me.Rb_inbound9.TabIndex = 26
        Me.Rb_inbound9.Text = "Inbound 9"
        Me.Rb_inbound9.UseVisualStyleBackColor = True
        '
        'Rb_inbound10
        '
        Me.Rb_inbound10.AutoSize = True
        Me.Rb_inbound10.Location = New System.Drawing.Point(152, 124)
        Me.Rb_inbound10.Name = "Rb_inbound10"
        Me.Rb_inbound10.Size = New System.Drawing.Size(130, 17)
        Me.Rb_inbound10.TabIndex = 27
        Me.Rb_inbound10.Text = "Inbound 10"
        Me.Rb_inbound10.UseVisualStyleBackColor = True
        '
        'Rb_inbound11
        '
        Me.Rb_inbound11.AutoSize = True
        Me.Rb_inbound11.Location = New System.Drawing.Point(12, 150)
        Me.Rb_inbound11.Name = "Rb_inbound11"
        Me.Rb_inbound11.Size = New System.Drawing.Size(130, 17)
        Me.Rb_inbound11.TabIndex = 28
        Me.Rb_inbound11.Text = "Inbound 11"
        Me.Rb_inbound11.UseVisualStyleBackColor = True
        '
        'Rb_inbound12
        '
        Me.Rb_inbound12.AutoSize = True
        Me.Rb_inbound12.Location = New System.Drawing.Point(152, 150)
        Me.Rb_inbound12.Name = "Rb_inbound12"
        Me.Rb_inbound12.Size = New System.Drawing.Size(130, 17)
        Me.Rb_inbound12.TabIndex = 29
        Me.Rb_inbound12.Text = "Inbound 12"
        Me.Rb_inbound12.UseVisualStyleBackColor = True
        '
        'Rb_inbound13
        '
        Me.Rb_inbound13.AutoSize = True
        Me.Rb_inbound13.Location = New System.Drawing.Point(12, 176)
        Me.Rb_inbound13.Name = "Rb_inbound13"
        Me.Rb_inbound13.Size = New System.Drawing.Size(130, 17)
        Me.Rb_inbound13.TabIndex = 30
        Me.Rb_inbound13.Text = "Inbound 13"
        Me.Rb_inbound13.UseVisualStyleBackColor = True
        '
        'GroupPackage
        '
        Me.GroupPackage.Controls.Add(Me.Rb_package1)
        Me.GroupPackage.Controls.Add(Me.Rb_package2)
        Me.GroupPackage.Controls.Add(Me.Rb_package3)
        Me.GroupPackage.Controls.Add(Me.Rb_package4)
        Me.GroupPackage.Controls.Add(Me.Rb_package5)
        Me.GroupPackage.Location = New System.Drawing.Point(12, 340)
        Me.GroupPackage.Name = "GroupPackage"
        Me.GroupPackage.Size = New System.Drawing.Size(300, 95)
        Me.GroupPackage.TabIndex = 31
        Me.GroupPackage.Text = "Package"
        '
        'Rb_package1
        '
        Me.Rb_package1.AutoSize = True
        Me.Rb_package1.Location = New System.Drawing.Point(12, 20)
        Me.Rb_package1.Name = "Rb_package1"
        Me.Rb_package1.Size = New System.Drawing.Size(130, 17)
        Me.Rb_package1.TabIndex = 32
        Me.Rb_package1.Text = "Package 1"
        Me.Rb_package1.UseVisualStyleBackColor = True
        '
        'Rb_package2
        '
        Me.Rb_package2.AutoSize = True
        Me.Rb_package2.Location = New System.Drawing.Point(152, 20)
        Me.Rb_package2.Name = "Rb_package2"
        Me.Rb_package2.Size = New System.Drawing.Size(130, 17)
        Me.Rb_package2.TabIndex = 33
        Me.Rb_package2.Text = "Package 2"
        Me.Rb_package2.UseVisualStyleBackColor = True
        '
        'Rb_package3
        '
        Me.Rb_package3.AutoSize = True
        Me.Rb_package3.Location = New System.Drawing.Point(12, 44)
        Me.Rb_package3.Name = "Rb_package3"
        Me.Rb_package3.Size = New System.Drawing.Size(130, 17)
        Me.Rb_package3.TabIndex = 34
        Me.Rb_package3.Text = "Package 3"
        Me.Rb_package3.UseVisualStyleBackColor = True
        '
        'Rb_package4
        '
        Me.Rb_package4.AutoSize = True
        Me.Rb_package4.Location = New System.Drawing.Point(152, 44)
        Me.Rb_package4.Name = "Rb_package4"
        Me.Rb_package4.Size = New System.Drawing.Size(130, 17)
        Me.Rb_package4.TabIndex = 35
        Me.Rb_package4.Text = "Package 4"
        Me.Rb_package4.UseVisualStyleBackColor = True
        '
        'Rb_package5
        '
        Me.Rb_package5.AutoSize = True
        Me.Rb_package5.Location = New System.Drawing.Point(12, 68)
        Me.Rb_package5.Name = "Rb_package5"
        Me.Rb_package5.Size = New System.Drawing.Size(130, 17)
        Me.Rb_package5.TabIndex = 36
        Me.Rb_package5.Text = "Package 5"
        Me.Rb_package5.UseVisualStyleBackColor = True
        '
        'GroupPayment
        '
        Me.GroupPayment.Controls.Add(Me.Rb_payment1)
        Me.GroupPayment.Controls.Add(Me.Rb_payment2)
        Me.GroupPayment.Controls.Add(Me.Rb_payment3)
        Me.GroupPayment.Location = New System.Drawing.Point(320, 340)
        Me.GroupPayment.Name = "GroupPayment"
        Me.GroupPayment.Size = New System.Drawing.Size(300, 95)
        Me.GroupPayment.TabIndex = 37
        Me.GroupPayment.Text = "Payment"
        '
        'Rb_payment1
        '
        Me.Rb_payment1.AutoSize = True
        Me.Rb_payment1.Location = New System.Drawing.Point(12, 20)
        Me.Rb_payment1.Name = "Rb_payment1"
        Me.Rb_payment1.Size = New System.Drawing.Size(130, 17)
        Me.Rb_payment1.TabIndex = 38
        Me.Rb_payment1.Text = "Payment 1"
        Me.Rb_payment1.UseVisualStyleBackColor = True
        '
        'Rb_payment2
        '
        Me.Rb_payment2.AutoSize = True
        Me.Rb_payment2.Location = New System.Drawing.Point(12, 44)
        Me.Rb_payment2.Name = "Rb_payment2"
        Me.Rb_payment2.Size = New System.Drawing.Size(130, 17)
        Me.Rb_payment2.TabIndex = 39
        Me.Rb_payment2.Text = "Payment 2"
        Me.Rb_payment2.UseVisualStyleBackColor = True
        '
        'Rb_payment3
        '
        Me.Rb_payment3.AutoSize = True
        Me.Rb_payment3.Location = New System.Drawing.Point(12, 68)
        Me.Rb_payment3.Name = "Rb_payment3"
        Me.Rb_payment3.Size = New System.Drawing.Size(130, 17)
        Me.Rb_payment3.TabIndex = 40
        Me.Rb_payment3.Text = "Payment 3"
        Me.Rb_payment3.UseVisualStyleBackColor = True
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Location = New System.Drawing.Point(12, 450)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(60, 13)
        Me.Label218.TabIndex = 41
        Me.Label218.Text = "Book"
        Me.GroupPayment.ResumeLayout(False)
        Me.GroupPayment.PerformLayout()
        Me.GroupPackage.ResumeLayout(False)
        Me.GroupPackage.PerformLayout()
        Me.GroupInbound.ResumeLayout(False)
        Me.GroupInbound.PerformLayout()
        Me.GroupOutbound.ResumeLayout(False)
        Me.GroupOutbound.PerformLayout()
        '
        'Order_Tracking
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(632, 475)
        Me.Controls.Add(Me.DTP_pickupdate)
        Me.Controls.Add(Me.TB_cnno)
        Me.Controls.Add(Me.TB_reference)
        Me.Controls.Add(Me.TB_weight)
        Me.Controls.Add(Me.GroupOutbound)
        Me.Controls.Add(Me.GroupInbound)
        Me.Controls.Add(Me.GroupPackage)
        Me.Controls.Add(Me.GroupPayment)
        Me.Controls.Add(Me.Label218)
        Me.Name = "Order_Tracking"
        Me.Text = "Order Tracking"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DTP_pickupdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents TB_cnno As System.Windows.Forms.TextBox
    Friend WithEvents TB_reference As System.Windows.Forms.TextBox
    Friend WithEvents TB_weight As System.Windows.Forms.TextBox
    Friend WithEvents GroupOutbound As System.Windows.Forms.GroupBox
    Friend WithEvents Rb_outbound1 As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_outbound2 As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_outbound3 As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_outbound4 As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_outbound5 As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_outbound6 As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_outbound7 As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_outbound8 As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_outbound9 As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_outbound10 As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_outbound11 As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_outbound12 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupInbound As System.Windows.Forms.GroupBox
    Friend WithEvents Rb_inbound1 As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_inbound2 As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_inbound3 As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_inbound4 As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_inbound5 As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_inbound6 As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_inbound7 As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_inbound8 As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_inbound9 As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_inbound10 As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_inbound11 As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_inbound12 As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_inbound13 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupPackage As System.Windows.Forms.GroupBox
    Friend WithEvents Rb_package1 As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_package2 As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_package3 As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_package4 As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_package5 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupPayment As System.Windows.Forms.GroupBox
    Friend WithEvents Rb_payment1 As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_payment2 As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_payment3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Check_update_button As System.ComponentModel.BackgroundWorker
End Class
