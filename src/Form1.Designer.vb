<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.Panel42 = New System.Windows.Forms.Panel()
        Me.Panel43 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel44 = New System.Windows.Forms.Panel()
        Me.Panel45 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Lime
        Me.Panel2.Location = New System.Drawing.Point(29, 28)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(36, 34)
        Me.Panel2.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Blue
        Me.Panel3.Location = New System.Drawing.Point(7, 5)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(311, 10)
        Me.Panel3.TabIndex = 3
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Blue
        Me.Panel4.Location = New System.Drawing.Point(7, 266)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(311, 10)
        Me.Panel4.TabIndex = 3
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Blue
        Me.Panel5.Location = New System.Drawing.Point(308, 5)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(10, 271)
        Me.Panel5.TabIndex = 3
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Blue
        Me.Panel6.Location = New System.Drawing.Point(7, 5)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(10, 271)
        Me.Panel6.TabIndex = 3
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Blue
        Me.Panel11.Location = New System.Drawing.Point(59, 219)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(10, 54)
        Me.Panel11.TabIndex = 3
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Blue
        Me.Panel12.Location = New System.Drawing.Point(75, 168)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(10, 55)
        Me.Panel12.TabIndex = 3
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Blue
        Me.Panel13.Location = New System.Drawing.Point(16, 195)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(19, 11)
        Me.Panel13.TabIndex = 3
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.Blue
        Me.Panel37.Location = New System.Drawing.Point(59, 213)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(26, 10)
        Me.Panel37.TabIndex = 3
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.Blue
        Me.Panel38.Location = New System.Drawing.Point(33, 145)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(10, 61)
        Me.Panel38.TabIndex = 3
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.Blue
        Me.Panel39.Location = New System.Drawing.Point(108, 193)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(10, 56)
        Me.Panel39.TabIndex = 3
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.Blue
        Me.Panel40.Location = New System.Drawing.Point(86, 238)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(32, 11)
        Me.Panel40.TabIndex = 3
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.Color.Blue
        Me.Panel41.Location = New System.Drawing.Point(37, 145)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(51, 10)
        Me.Panel41.TabIndex = 3
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.Blue
        Me.Panel42.Location = New System.Drawing.Point(82, 145)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(36, 10)
        Me.Panel42.TabIndex = 3
        '
        'Panel43
        '
        Me.Panel43.BackColor = System.Drawing.Color.Blue
        Me.Panel43.Location = New System.Drawing.Point(108, 151)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(10, 48)
        Me.Panel43.TabIndex = 3
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Blue
        Me.Panel19.Location = New System.Drawing.Point(133, 122)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(10, 151)
        Me.Panel19.TabIndex = 3
        '
        'Panel44
        '
        Me.Panel44.BackColor = System.Drawing.Color.Blue
        Me.Panel44.Location = New System.Drawing.Point(16, 122)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(127, 10)
        Me.Panel44.TabIndex = 3
        '
        'Panel45
        '
        Me.Panel45.BackColor = System.Drawing.Color.Blue
        Me.Panel45.Location = New System.Drawing.Point(11, 77)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(304, 10)
        Me.Panel45.TabIndex = 3
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Blue
        Me.Panel7.Location = New System.Drawing.Point(241, 206)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(10, 67)
        Me.Panel7.TabIndex = 3
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Blue
        Me.Panel20.Location = New System.Drawing.Point(241, 206)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(10, 67)
        Me.Panel20.TabIndex = 3
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Blue
        Me.Panel9.Location = New System.Drawing.Point(208, 206)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(10, 67)
        Me.Panel9.TabIndex = 3
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Blue
        Me.Panel21.Location = New System.Drawing.Point(208, 206)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(10, 67)
        Me.Panel21.TabIndex = 3
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Blue
        Me.Panel15.Location = New System.Drawing.Point(288, 150)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(23, 10)
        Me.Panel15.TabIndex = 3
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Blue
        Me.Panel22.Location = New System.Drawing.Point(288, 150)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(23, 10)
        Me.Panel22.TabIndex = 3
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Blue
        Me.Panel16.Location = New System.Drawing.Point(208, 190)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(10, 26)
        Me.Panel16.TabIndex = 3
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Blue
        Me.Panel23.Location = New System.Drawing.Point(208, 190)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(10, 26)
        Me.Panel23.TabIndex = 3
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Blue
        Me.Panel17.Location = New System.Drawing.Point(237, 180)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(55, 10)
        Me.Panel17.TabIndex = 3
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Blue
        Me.Panel24.Location = New System.Drawing.Point(237, 180)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(55, 10)
        Me.Panel24.TabIndex = 3
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Blue
        Me.Panel18.Location = New System.Drawing.Point(282, 150)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(10, 40)
        Me.Panel18.TabIndex = 3
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Blue
        Me.Panel25.Location = New System.Drawing.Point(282, 150)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(10, 40)
        Me.Panel25.TabIndex = 3
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Blue
        Me.Panel8.Location = New System.Drawing.Point(244, 206)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(48, 10)
        Me.Panel8.TabIndex = 3
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.Blue
        Me.Panel26.Location = New System.Drawing.Point(244, 206)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(48, 10)
        Me.Panel26.TabIndex = 3
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Blue
        Me.Panel14.Location = New System.Drawing.Point(208, 180)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(42, 10)
        Me.Panel14.TabIndex = 3
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.Blue
        Me.Panel27.Location = New System.Drawing.Point(208, 180)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(42, 10)
        Me.Panel27.TabIndex = 3
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Blue
        Me.Panel10.Location = New System.Drawing.Point(273, 213)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(10, 41)
        Me.Panel10.TabIndex = 3
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.Blue
        Me.Panel28.Location = New System.Drawing.Point(164, 8)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(10, 45)
        Me.Panel28.TabIndex = 3
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.Blue
        Me.Panel29.Location = New System.Drawing.Point(133, 37)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(10, 47)
        Me.Panel29.TabIndex = 3
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Panel31)
        Me.Panel1.Controls.Add(Me.Panel33)
        Me.Panel1.Controls.Add(Me.Panel32)
        Me.Panel1.Controls.Add(Me.Panel30)
        Me.Panel1.Controls.Add(Me.Panel6)
        Me.Panel1.Controls.Add(Me.Panel29)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Panel28)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel45)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.Panel44)
        Me.Panel1.Controls.Add(Me.Panel7)
        Me.Panel1.Controls.Add(Me.Panel19)
        Me.Panel1.Controls.Add(Me.Panel20)
        Me.Panel1.Controls.Add(Me.Panel43)
        Me.Panel1.Controls.Add(Me.Panel9)
        Me.Panel1.Controls.Add(Me.Panel42)
        Me.Panel1.Controls.Add(Me.Panel21)
        Me.Panel1.Controls.Add(Me.Panel40)
        Me.Panel1.Controls.Add(Me.Panel11)
        Me.Panel1.Controls.Add(Me.Panel13)
        Me.Panel1.Controls.Add(Me.Panel12)
        Me.Panel1.Controls.Add(Me.Panel10)
        Me.Panel1.Controls.Add(Me.Panel38)
        Me.Panel1.Controls.Add(Me.Panel27)
        Me.Panel1.Controls.Add(Me.Panel41)
        Me.Panel1.Controls.Add(Me.Panel14)
        Me.Panel1.Controls.Add(Me.Panel39)
        Me.Panel1.Controls.Add(Me.Panel26)
        Me.Panel1.Controls.Add(Me.Panel37)
        Me.Panel1.Controls.Add(Me.Panel8)
        Me.Panel1.Controls.Add(Me.Panel15)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Panel22)
        Me.Panel1.Controls.Add(Me.Panel16)
        Me.Panel1.Controls.Add(Me.Panel25)
        Me.Panel1.Controls.Add(Me.Panel23)
        Me.Panel1.Controls.Add(Me.Panel18)
        Me.Panel1.Controls.Add(Me.Panel17)
        Me.Panel1.Controls.Add(Me.Panel24)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(326, 283)
        Me.Panel1.TabIndex = 4
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.Fuchsia
        Me.Panel30.Location = New System.Drawing.Point(29, 241)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(10, 10)
        Me.Panel30.TabIndex = 4
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.Fuchsia
        Me.Panel31.Location = New System.Drawing.Point(225, 244)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(10, 10)
        Me.Panel31.TabIndex = 4
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.Cyan
        Me.Panel32.Location = New System.Drawing.Point(20, 180)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(10, 10)
        Me.Panel32.TabIndex = 4
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.Cyan
        Me.Panel33.Location = New System.Drawing.Point(273, 43)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(10, 10)
        Me.Panel33.TabIndex = 4
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(350, 304)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "Form1"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents Panel41 As System.Windows.Forms.Panel
    Friend WithEvents Panel42 As System.Windows.Forms.Panel
    Friend WithEvents Panel43 As System.Windows.Forms.Panel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Panel44 As System.Windows.Forms.Panel
    Friend WithEvents Panel45 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Panel33 As System.Windows.Forms.Panel

End Class
