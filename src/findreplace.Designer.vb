<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class findreplace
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(findreplace))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.find = New System.Windows.Forms.TextBox
        Me.replac = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.mcheck = New System.Windows.Forms.CheckBox
        Me.ClrD = New System.Windows.Forms.ColorDialog
        Me.Button5 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(21, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Find what :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(21, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Replace with :"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(102, 74)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Replace"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(102, 103)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Replace All"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(183, 103)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "Find All"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'find
        '
        Me.find.Location = New System.Drawing.Point(106, 12)
        Me.find.Name = "find"
        Me.find.Size = New System.Drawing.Size(174, 20)
        Me.find.TabIndex = 7
        '
        'replac
        '
        Me.replac.Location = New System.Drawing.Point(106, 43)
        Me.replac.Name = "replac"
        Me.replac.Size = New System.Drawing.Size(174, 20)
        Me.replac.TabIndex = 8
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(183, 74)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "Find"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'mcheck
        '
        Me.mcheck.AutoSize = True
        Me.mcheck.Location = New System.Drawing.Point(13, 78)
        Me.mcheck.Name = "mcheck"
        Me.mcheck.Size = New System.Drawing.Size(83, 17)
        Me.mcheck.TabIndex = 10
        Me.mcheck.Text = "Match Case"
        Me.mcheck.UseVisualStyleBackColor = True
        '
        'ClrD
        '
        Me.ClrD.Color = System.Drawing.Color.DeepSkyBlue
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(259, 103)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(28, 23)
        Me.Button5.TabIndex = 11
        Me.Button5.Text = "C"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'findreplace
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 135)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.mcheck)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.replac)
        Me.Controls.Add(Me.find)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "findreplace"
        Me.Text = "Replace"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents find As System.Windows.Forms.TextBox
    Friend WithEvents replac As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents mcheck As System.Windows.Forms.CheckBox
    Friend WithEvents ClrD As System.Windows.Forms.ColorDialog
    Friend WithEvents Button5 As System.Windows.Forms.Button
End Class
