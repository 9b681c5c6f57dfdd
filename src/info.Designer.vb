<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class info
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
        Me.OK_Button = New System.Windows.Forms.Button
        Me.label = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.total = New System.Windows.Forms.Label
        Me.inst = New System.Windows.Forms.Label
        Me.enex = New System.Windows.Forms.Label
        Me.cull = New System.Windows.Forms.Label
        Me.auzo = New System.Windows.Forms.Label
        Me.zone = New System.Windows.Forms.Label
        Me.grge = New System.Windows.Forms.Label
        Me.cars = New System.Windows.Forms.Label
        Me.pick = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(75, 186)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'label
        '
        Me.label.AutoSize = True
        Me.label.Location = New System.Drawing.Point(21, 16)
        Me.label.Name = "label"
        Me.label.Size = New System.Drawing.Size(38, 13)
        Me.label.TabIndex = 2
        Me.label.Text = "Item(s)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(21, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Cull(s)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(21, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Zone(s)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(21, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Vehicle(s)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(21, 68)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Weapon(s)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(21, 81)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Garage(s)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(21, 94)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Audio(s)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(21, 107)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Enex(ex)"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.total)
        Me.GroupBox1.Controls.Add(Me.inst)
        Me.GroupBox1.Controls.Add(Me.enex)
        Me.GroupBox1.Controls.Add(Me.cull)
        Me.GroupBox1.Controls.Add(Me.auzo)
        Me.GroupBox1.Controls.Add(Me.zone)
        Me.GroupBox1.Controls.Add(Me.grge)
        Me.GroupBox1.Controls.Add(Me.cars)
        Me.GroupBox1.Controls.Add(Me.pick)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.label)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 168)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ELNEDOR Information"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(21, 133)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 13)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Total"
        '
        'total
        '
        Me.total.AutoSize = True
        Me.total.Location = New System.Drawing.Point(118, 133)
        Me.total.Name = "total"
        Me.total.Size = New System.Drawing.Size(0, 13)
        Me.total.TabIndex = 19
        Me.total.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'inst
        '
        Me.inst.AutoSize = True
        Me.inst.Location = New System.Drawing.Point(118, 16)
        Me.inst.Name = "inst"
        Me.inst.Size = New System.Drawing.Size(0, 13)
        Me.inst.TabIndex = 11
        Me.inst.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'enex
        '
        Me.enex.AutoSize = True
        Me.enex.Location = New System.Drawing.Point(118, 107)
        Me.enex.Name = "enex"
        Me.enex.Size = New System.Drawing.Size(0, 13)
        Me.enex.TabIndex = 18
        Me.enex.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cull
        '
        Me.cull.AutoSize = True
        Me.cull.Location = New System.Drawing.Point(118, 29)
        Me.cull.Name = "cull"
        Me.cull.Size = New System.Drawing.Size(0, 13)
        Me.cull.TabIndex = 12
        Me.cull.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'auzo
        '
        Me.auzo.AutoSize = True
        Me.auzo.Location = New System.Drawing.Point(118, 94)
        Me.auzo.Name = "auzo"
        Me.auzo.Size = New System.Drawing.Size(0, 13)
        Me.auzo.TabIndex = 17
        Me.auzo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'zone
        '
        Me.zone.AutoSize = True
        Me.zone.Location = New System.Drawing.Point(118, 42)
        Me.zone.Name = "zone"
        Me.zone.Size = New System.Drawing.Size(0, 13)
        Me.zone.TabIndex = 13
        Me.zone.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'grge
        '
        Me.grge.AutoSize = True
        Me.grge.Location = New System.Drawing.Point(118, 81)
        Me.grge.Name = "grge"
        Me.grge.Size = New System.Drawing.Size(0, 13)
        Me.grge.TabIndex = 16
        Me.grge.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cars
        '
        Me.cars.AutoSize = True
        Me.cars.Location = New System.Drawing.Point(118, 55)
        Me.cars.Name = "cars"
        Me.cars.Size = New System.Drawing.Size(0, 13)
        Me.cars.TabIndex = 14
        Me.cars.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'pick
        '
        Me.pick.AutoSize = True
        Me.pick.Location = New System.Drawing.Point(118, 68)
        Me.pick.Name = "pick"
        Me.pick.Size = New System.Drawing.Size(0, 13)
        Me.pick.TabIndex = 15
        Me.pick.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'info
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(226, 230)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "info"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ELNEDOR Information"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents label As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents total As System.Windows.Forms.Label
    Friend WithEvents inst As System.Windows.Forms.Label
    Friend WithEvents enex As System.Windows.Forms.Label
    Friend WithEvents cull As System.Windows.Forms.Label
    Friend WithEvents auzo As System.Windows.Forms.Label
    Friend WithEvents zone As System.Windows.Forms.Label
    Friend WithEvents grge As System.Windows.Forms.Label
    Friend WithEvents cars As System.Windows.Forms.Label
    Friend WithEvents pick As System.Windows.Forms.Label

End Class
