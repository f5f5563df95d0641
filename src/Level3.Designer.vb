<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Level3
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Location = New System.Drawing.Point(4, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(783, 215)
        Me.Panel1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(677, 31)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(64, 32)
        Me.Button1.TabIndex = 67
        Me.Button1.Text = "FINISH!!"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.MediumAquamarine
        Me.Label14.Location = New System.Drawing.Point(644, 101)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(52, 46)
        Me.Label14.TabIndex = 66
        Me.Label14.Text = "          "
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.MediumAquamarine
        Me.Label13.Location = New System.Drawing.Point(566, 63)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(176, 10)
        Me.Label13.TabIndex = 65
        Me.Label13.Text = "          "
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.MediumAquamarine
        Me.Label12.Location = New System.Drawing.Point(566, 63)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(25, 68)
        Me.Label12.TabIndex = 64
        Me.Label12.Text = "          "
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.MediumAquamarine
        Me.Label11.Location = New System.Drawing.Point(416, 131)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(175, 30)
        Me.Label11.TabIndex = 63
        Me.Label11.Text = "          "
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.MediumAquamarine
        Me.Label10.Location = New System.Drawing.Point(516, 30)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(24, 63)
        Me.Label10.TabIndex = 62
        Me.Label10.Text = "          "
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.MediumAquamarine
        Me.Label9.Location = New System.Drawing.Point(377, 117)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(15, 64)
        Me.Label9.TabIndex = 61
        Me.Label9.Text = "          "
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.MediumAquamarine
        Me.Label8.Location = New System.Drawing.Point(247, 84)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(293, 19)
        Me.Label8.TabIndex = 60
        Me.Label8.Text = "          "
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.MediumAquamarine
        Me.Label7.Location = New System.Drawing.Point(140, 43)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(293, 30)
        Me.Label7.TabIndex = 59
        Me.Label7.Text = "          "
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.MediumAquamarine
        Me.Label6.Location = New System.Drawing.Point(54, 117)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(293, 30)
        Me.Label6.TabIndex = 58
        Me.Label6.Text = "          "
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.MediumAquamarine
        Me.Label5.Location = New System.Drawing.Point(54, 63)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 30)
        Me.Label5.TabIndex = 57
        Me.Label5.Text = "          "
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.MediumAquamarine
        Me.Label4.Location = New System.Drawing.Point(-3, 63)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 148)
        Me.Label4.TabIndex = 56
        Me.Label4.Text = "          "
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.MediumAquamarine
        Me.Label3.Location = New System.Drawing.Point(279, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(504, 30)
        Me.Label3.TabIndex = 55
        Me.Label3.Text = "          "
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.MediumAquamarine
        Me.Label2.Location = New System.Drawing.Point(748, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 181)
        Me.Label2.TabIndex = 54
        Me.Label2.Text = "          "
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.MediumAquamarine
        Me.Label1.Location = New System.Drawing.Point(3, 181)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(780, 30)
        Me.Label1.TabIndex = 53
        Me.Label1.Text = "          "
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.MediumAquamarine
        Me.Label35.Location = New System.Drawing.Point(45, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(293, 30)
        Me.Label35.TabIndex = 52
        Me.Label35.Text = "          "
        '
        'Level3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(790, 220)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Level3"
        Me.Text = "Level3"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
