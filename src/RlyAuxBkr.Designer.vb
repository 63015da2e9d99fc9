<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RlyAuxBkr
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.OvalShape16 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape15 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape14 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape13 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape12 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape11 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape10 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape9 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape8 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape7 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape6 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape5 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape4 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape3 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape2 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 37)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(121, 18)
        Me.Label15.TabIndex = 14
        Me.Label15.Text = "Trip Ckt-1 Faulty"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 59)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(121, 18)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "Trip Ckt-2 Faulty"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(12, 81)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(97, 18)
        Me.Label17.TabIndex = 16
        Me.Label17.Text = "SF6 Lockout"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(12, 103)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(87, 18)
        Me.Label18.TabIndex = 17
        Me.Label18.Text = "Air Lockout"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(12, 125)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(51, 18)
        Me.Label19.TabIndex = 18
        Me.Label19.Text = "Spare"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(12, 147)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(51, 18)
        Me.Label20.TabIndex = 19
        Me.Label20.Text = "Spare"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(12, 191)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(51, 18)
        Me.Label21.TabIndex = 20
        Me.Label21.Text = "Spare"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(12, 169)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(51, 18)
        Me.Label22.TabIndex = 21
        Me.Label22.Text = "Spare"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(231, 37)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(61, 18)
        Me.Label23.TabIndex = 22
        Me.Label23.Text = "AC Fail"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(231, 59)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(71, 18)
        Me.Label24.TabIndex = 23
        Me.Label24.Text = "SF6 Low"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(231, 81)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(61, 18)
        Me.Label25.TabIndex = 24
        Me.Label25.Text = "Air Low"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(231, 103)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(101, 18)
        Me.Label26.TabIndex = 25
        Me.Label26.Text = "Oil Level Low"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1, Me.OvalShape16, Me.OvalShape15, Me.OvalShape14, Me.OvalShape13, Me.OvalShape12, Me.OvalShape11, Me.OvalShape10, Me.OvalShape9, Me.OvalShape8, Me.OvalShape7, Me.OvalShape6, Me.OvalShape5, Me.OvalShape4, Me.OvalShape3, Me.OvalShape2, Me.OvalShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(450, 245)
        Me.ShapeContainer1.TabIndex = 26
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 0
        Me.LineShape1.X2 = 448
        Me.LineShape1.Y1 = 25
        Me.LineShape1.Y2 = 25
        '
        'OvalShape16
        '
        Me.OvalShape16.Location = New System.Drawing.Point(390, 36)
        Me.OvalShape16.Name = "OvalShape16"
        Me.OvalShape16.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape16.Tag = "8"
        '
        'OvalShape15
        '
        Me.OvalShape15.Location = New System.Drawing.Point(390, 58)
        Me.OvalShape15.Name = "OvalShape15"
        Me.OvalShape15.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape15.Tag = "9"
        '
        'OvalShape14
        '
        Me.OvalShape14.Location = New System.Drawing.Point(390, 102)
        Me.OvalShape14.Name = "OvalShape14"
        Me.OvalShape14.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape14.Tag = "11"
        '
        'OvalShape13
        '
        Me.OvalShape13.Location = New System.Drawing.Point(390, 80)
        Me.OvalShape13.Name = "OvalShape13"
        Me.OvalShape13.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape13.Tag = "10"
        '
        'OvalShape12
        '
        Me.OvalShape12.Location = New System.Drawing.Point(390, 146)
        Me.OvalShape12.Name = "OvalShape12"
        Me.OvalShape12.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape12.Tag = "13"
        '
        'OvalShape11
        '
        Me.OvalShape11.Location = New System.Drawing.Point(390, 124)
        Me.OvalShape11.Name = "OvalShape11"
        Me.OvalShape11.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape11.Tag = "12"
        '
        'OvalShape10
        '
        Me.OvalShape10.Location = New System.Drawing.Point(390, 190)
        Me.OvalShape10.Name = "OvalShape10"
        Me.OvalShape10.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape10.Tag = "15"
        '
        'OvalShape9
        '
        Me.OvalShape9.Location = New System.Drawing.Point(390, 168)
        Me.OvalShape9.Name = "OvalShape9"
        Me.OvalShape9.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape9.Tag = "14"
        '
        'OvalShape8
        '
        Me.OvalShape8.Location = New System.Drawing.Point(145, 169)
        Me.OvalShape8.Name = "OvalShape8"
        Me.OvalShape8.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape8.Tag = "6"
        '
        'OvalShape7
        '
        Me.OvalShape7.Location = New System.Drawing.Point(145, 191)
        Me.OvalShape7.Name = "OvalShape7"
        Me.OvalShape7.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape7.Tag = "7"
        '
        'OvalShape6
        '
        Me.OvalShape6.Location = New System.Drawing.Point(145, 125)
        Me.OvalShape6.Name = "OvalShape6"
        Me.OvalShape6.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape6.Tag = "4"
        '
        'OvalShape5
        '
        Me.OvalShape5.Location = New System.Drawing.Point(145, 147)
        Me.OvalShape5.Name = "OvalShape5"
        Me.OvalShape5.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape5.Tag = "5"
        '
        'OvalShape4
        '
        Me.OvalShape4.Location = New System.Drawing.Point(145, 81)
        Me.OvalShape4.Name = "OvalShape4"
        Me.OvalShape4.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape4.Tag = "2"
        '
        'OvalShape3
        '
        Me.OvalShape3.Location = New System.Drawing.Point(145, 103)
        Me.OvalShape3.Name = "OvalShape3"
        Me.OvalShape3.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape3.Tag = "3"
        '
        'OvalShape2
        '
        Me.OvalShape2.Location = New System.Drawing.Point(145, 59)
        Me.OvalShape2.Name = "OvalShape2"
        Me.OvalShape2.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape2.Tag = "1"
        '
        'OvalShape1
        '
        Me.OvalShape1.Location = New System.Drawing.Point(145, 37)
        Me.OvalShape1.Name = "OvalShape1"
        Me.OvalShape1.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape1.Tag = "0"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(231, 125)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(130, 18)
        Me.Label27.TabIndex = 27
        Me.Label27.Text = "Spring Discharge"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(231, 147)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(51, 18)
        Me.Label28.TabIndex = 28
        Me.Label28.Text = "Spare"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(231, 169)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(51, 18)
        Me.Label29.TabIndex = 29
        Me.Label29.Text = "Spare"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(231, 191)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(51, 18)
        Me.Label30.TabIndex = 30
        Me.Label30.Text = "Spare"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(219, 80)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(0, 18)
        Me.Label36.TabIndex = 33
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(219, 256)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(0, 18)
        Me.Label46.TabIndex = 42
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(3, 3)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(155, 19)
        Me.Label49.TabIndex = 49
        Me.Label49.Text = "Breaker Monitoring"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Fuchsia
        Me.Button1.Location = New System.Drawing.Point(415, 1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(31, 23)
        Me.Button1.TabIndex = 50
        Me.Button1.Text = "#"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(390, 213)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(42, 23)
        Me.Button2.TabIndex = 51
        Me.Button2.Text = "Rst"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(50, 50)
        Me.Panel1.TabIndex = 52
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(5, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 20)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "52S"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RlyAuxBkr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "RlyAuxBkr"
        Me.Size = New System.Drawing.Size(450, 245)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents OvalShape16 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape15 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape14 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape13 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape12 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape11 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape10 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape9 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape8 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape7 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape6 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape5 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape4 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label

End Class
