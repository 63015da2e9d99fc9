<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RlyDist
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.LblCurrentR = New System.Windows.Forms.Label
        Me.LblCurrentY = New System.Windows.Forms.Label
        Me.LblCurrentB = New System.Windows.Forms.Label
        Me.LblVoltageB = New System.Windows.Forms.Label
        Me.LblVoltageY = New System.Windows.Forms.Label
        Me.LblVoltageR = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.LblDistance = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.OvalShape32 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape31 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape30 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape29 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape28 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape27 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape26 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape25 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.OvalShape24 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape23 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape22 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape21 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape20 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape19 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape18 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape17 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape16 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape15 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape14 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape13 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape12 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape11 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape10 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape9 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape8 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape7 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape6 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape5 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape4 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape3 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape2 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape1 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(3, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Amp-R"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(3, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 18)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Amp-Y"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(3, 85)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 18)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Amp-B"
        '
        'LblCurrentR
        '
        Me.LblCurrentR.BackColor = System.Drawing.Color.Transparent
        Me.LblCurrentR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblCurrentR.Location = New System.Drawing.Point(66, 30)
        Me.LblCurrentR.Name = "LblCurrentR"
        Me.LblCurrentR.Size = New System.Drawing.Size(126, 20)
        Me.LblCurrentR.TabIndex = 3
        Me.LblCurrentR.Text = "99999.99<999.9"
        '
        'LblCurrentY
        '
        Me.LblCurrentY.BackColor = System.Drawing.Color.Transparent
        Me.LblCurrentY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblCurrentY.Location = New System.Drawing.Point(66, 56)
        Me.LblCurrentY.Name = "LblCurrentY"
        Me.LblCurrentY.Size = New System.Drawing.Size(126, 20)
        Me.LblCurrentY.TabIndex = 4
        Me.LblCurrentY.Text = "99999.99<999.9"
        '
        'LblCurrentB
        '
        Me.LblCurrentB.BackColor = System.Drawing.Color.Transparent
        Me.LblCurrentB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblCurrentB.Location = New System.Drawing.Point(66, 83)
        Me.LblCurrentB.Name = "LblCurrentB"
        Me.LblCurrentB.Size = New System.Drawing.Size(126, 20)
        Me.LblCurrentB.TabIndex = 5
        Me.LblCurrentB.Text = "99999.99<999.9"
        '
        'LblVoltageB
        '
        Me.LblVoltageB.BackColor = System.Drawing.Color.Transparent
        Me.LblVoltageB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblVoltageB.Location = New System.Drawing.Point(263, 83)
        Me.LblVoltageB.Name = "LblVoltageB"
        Me.LblVoltageB.Size = New System.Drawing.Size(108, 20)
        Me.LblVoltageB.TabIndex = 11
        Me.LblVoltageB.Text = "999.99<999.9"
        '
        'LblVoltageY
        '
        Me.LblVoltageY.BackColor = System.Drawing.Color.Transparent
        Me.LblVoltageY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblVoltageY.Location = New System.Drawing.Point(263, 56)
        Me.LblVoltageY.Name = "LblVoltageY"
        Me.LblVoltageY.Size = New System.Drawing.Size(108, 20)
        Me.LblVoltageY.TabIndex = 10
        Me.LblVoltageY.Text = "999.99<999.9"
        '
        'LblVoltageR
        '
        Me.LblVoltageR.BackColor = System.Drawing.Color.Transparent
        Me.LblVoltageR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblVoltageR.Location = New System.Drawing.Point(263, 29)
        Me.LblVoltageR.Name = "LblVoltageR"
        Me.LblVoltageR.Size = New System.Drawing.Size(108, 20)
        Me.LblVoltageR.TabIndex = 9
        Me.LblVoltageR.Text = "999.99<999.9"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(215, 85)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(42, 18)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "kV-B"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(215, 58)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 18)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "kV-Y"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(215, 31)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(42, 18)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "kV-R"
        '
        'LblDistance
        '
        Me.LblDistance.BackColor = System.Drawing.Color.Transparent
        Me.LblDistance.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblDistance.Location = New System.Drawing.Point(66, 112)
        Me.LblDistance.Name = "LblDistance"
        Me.LblDistance.Size = New System.Drawing.Size(84, 20)
        Me.LblDistance.TabIndex = 13
        Me.LblDistance.Text = "999.99 km"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(3, 114)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 18)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "Dist."
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 149)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(34, 18)
        Me.Label15.TabIndex = 14
        Me.Label15.Text = "Trip"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 171)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(43, 18)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "R-Ph"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(12, 193)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 18)
        Me.Label17.TabIndex = 16
        Me.Label17.Text = "Y-Ph"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(12, 215)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(43, 18)
        Me.Label18.TabIndex = 17
        Me.Label18.Text = "B-Ph"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(12, 237)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(48, 18)
        Me.Label19.TabIndex = 18
        Me.Label19.Text = "Nutrel"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(12, 259)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(31, 18)
        Me.Label20.TabIndex = 19
        Me.Label20.Text = "Z-1"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(12, 303)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(31, 18)
        Me.Label21.TabIndex = 20
        Me.Label21.Text = "Z-2"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(12, 281)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(59, 18)
        Me.Label22.TabIndex = 21
        Me.Label22.Text = "Z-COM"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(12, 325)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(31, 18)
        Me.Label23.TabIndex = 22
        Me.Label23.Text = "Z-3"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(12, 347)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(52, 18)
        Me.Label24.TabIndex = 23
        Me.Label24.Text = "Z-4(R)"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(12, 369)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(76, 18)
        Me.Label25.TabIndex = 24
        Me.Label25.Text = "A/R Optd."
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(12, 391)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(93, 18)
        Me.Label26.TabIndex = 25
        Me.Label26.Text = "A/R Lockout"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.OvalShape32, Me.OvalShape31, Me.OvalShape30, Me.OvalShape29, Me.OvalShape28, Me.OvalShape27, Me.OvalShape26, Me.OvalShape25, Me.LineShape2, Me.LineShape1, Me.OvalShape24, Me.OvalShape23, Me.OvalShape22, Me.OvalShape21, Me.OvalShape20, Me.OvalShape19, Me.OvalShape18, Me.OvalShape17, Me.OvalShape16, Me.OvalShape15, Me.OvalShape14, Me.OvalShape13, Me.OvalShape12, Me.OvalShape11, Me.OvalShape10, Me.OvalShape9, Me.OvalShape8, Me.OvalShape7, Me.OvalShape6, Me.OvalShape5, Me.OvalShape4, Me.OvalShape3, Me.OvalShape2, Me.OvalShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(448, 513)
        Me.ShapeContainer1.TabIndex = 26
        Me.ShapeContainer1.TabStop = False
        '
        'OvalShape32
        '
        Me.OvalShape32.Location = New System.Drawing.Point(381, 457)
        Me.OvalShape32.Name = "OvalShape32"
        Me.OvalShape32.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape32.Tag = "30"
        '
        'OvalShape31
        '
        Me.OvalShape31.Location = New System.Drawing.Point(381, 479)
        Me.OvalShape31.Name = "OvalShape31"
        Me.OvalShape31.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape31.Tag = "31"
        '
        'OvalShape30
        '
        Me.OvalShape30.Location = New System.Drawing.Point(381, 413)
        Me.OvalShape30.Name = "OvalShape30"
        Me.OvalShape30.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape30.Tag = "28"
        '
        'OvalShape29
        '
        Me.OvalShape29.Location = New System.Drawing.Point(381, 435)
        Me.OvalShape29.Name = "OvalShape29"
        Me.OvalShape29.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape29.Tag = "29"
        '
        'OvalShape28
        '
        Me.OvalShape28.Location = New System.Drawing.Point(381, 369)
        Me.OvalShape28.Name = "OvalShape28"
        Me.OvalShape28.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape28.Tag = "26"
        '
        'OvalShape27
        '
        Me.OvalShape27.Location = New System.Drawing.Point(381, 391)
        Me.OvalShape27.Name = "OvalShape27"
        Me.OvalShape27.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape27.Tag = "27"
        '
        'OvalShape26
        '
        Me.OvalShape26.Location = New System.Drawing.Point(381, 347)
        Me.OvalShape26.Name = "OvalShape26"
        Me.OvalShape26.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape26.Tag = "25"
        '
        'OvalShape25
        '
        Me.OvalShape25.Location = New System.Drawing.Point(381, 325)
        Me.OvalShape25.Name = "OvalShape25"
        Me.OvalShape25.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape25.Tag = "24"
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = -1
        Me.LineShape2.X2 = 447
        Me.LineShape2.Y1 = 137
        Me.LineShape2.Y2 = 137
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 0
        Me.LineShape1.X2 = 448
        Me.LineShape1.Y1 = 25
        Me.LineShape1.Y2 = 25
        '
        'OvalShape24
        '
        Me.OvalShape24.Location = New System.Drawing.Point(381, 149)
        Me.OvalShape24.Name = "OvalShape24"
        Me.OvalShape24.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape24.Tag = "16"
        '
        'OvalShape23
        '
        Me.OvalShape23.Location = New System.Drawing.Point(381, 171)
        Me.OvalShape23.Name = "OvalShape23"
        Me.OvalShape23.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape23.Tag = "17"
        '
        'OvalShape22
        '
        Me.OvalShape22.Location = New System.Drawing.Point(381, 215)
        Me.OvalShape22.Name = "OvalShape22"
        Me.OvalShape22.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape22.Tag = "19"
        '
        'OvalShape21
        '
        Me.OvalShape21.Location = New System.Drawing.Point(381, 193)
        Me.OvalShape21.Name = "OvalShape21"
        Me.OvalShape21.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape21.Tag = "18"
        '
        'OvalShape20
        '
        Me.OvalShape20.Location = New System.Drawing.Point(381, 259)
        Me.OvalShape20.Name = "OvalShape20"
        Me.OvalShape20.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape20.Tag = "21"
        '
        'OvalShape19
        '
        Me.OvalShape19.Location = New System.Drawing.Point(381, 237)
        Me.OvalShape19.Name = "OvalShape19"
        Me.OvalShape19.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape19.Tag = "20"
        '
        'OvalShape18
        '
        Me.OvalShape18.Location = New System.Drawing.Point(381, 303)
        Me.OvalShape18.Name = "OvalShape18"
        Me.OvalShape18.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape18.Tag = "23"
        '
        'OvalShape17
        '
        Me.OvalShape17.Location = New System.Drawing.Point(381, 281)
        Me.OvalShape17.Name = "OvalShape17"
        Me.OvalShape17.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape17.Tag = "22"
        '
        'OvalShape16
        '
        Me.OvalShape16.Location = New System.Drawing.Point(124, 325)
        Me.OvalShape16.Name = "OvalShape16"
        Me.OvalShape16.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape16.Tag = "8"
        '
        'OvalShape15
        '
        Me.OvalShape15.Location = New System.Drawing.Point(124, 347)
        Me.OvalShape15.Name = "OvalShape15"
        Me.OvalShape15.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape15.Tag = "9"
        '
        'OvalShape14
        '
        Me.OvalShape14.Location = New System.Drawing.Point(124, 391)
        Me.OvalShape14.Name = "OvalShape14"
        Me.OvalShape14.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape14.Tag = "11"
        '
        'OvalShape13
        '
        Me.OvalShape13.Location = New System.Drawing.Point(124, 369)
        Me.OvalShape13.Name = "OvalShape13"
        Me.OvalShape13.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape13.Tag = "10"
        '
        'OvalShape12
        '
        Me.OvalShape12.Location = New System.Drawing.Point(124, 435)
        Me.OvalShape12.Name = "OvalShape12"
        Me.OvalShape12.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape12.Tag = "13"
        '
        'OvalShape11
        '
        Me.OvalShape11.Location = New System.Drawing.Point(124, 413)
        Me.OvalShape11.Name = "OvalShape11"
        Me.OvalShape11.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape11.Tag = "12"
        '
        'OvalShape10
        '
        Me.OvalShape10.Location = New System.Drawing.Point(124, 479)
        Me.OvalShape10.Name = "OvalShape10"
        Me.OvalShape10.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape10.Tag = "15"
        '
        'OvalShape9
        '
        Me.OvalShape9.Location = New System.Drawing.Point(124, 457)
        Me.OvalShape9.Name = "OvalShape9"
        Me.OvalShape9.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape9.Tag = "14"
        '
        'OvalShape8
        '
        Me.OvalShape8.Location = New System.Drawing.Point(124, 281)
        Me.OvalShape8.Name = "OvalShape8"
        Me.OvalShape8.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape8.Tag = "6"
        '
        'OvalShape7
        '
        Me.OvalShape7.Location = New System.Drawing.Point(124, 303)
        Me.OvalShape7.Name = "OvalShape7"
        Me.OvalShape7.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape7.Tag = "7"
        '
        'OvalShape6
        '
        Me.OvalShape6.Location = New System.Drawing.Point(124, 237)
        Me.OvalShape6.Name = "OvalShape6"
        Me.OvalShape6.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape6.Tag = "4"
        '
        'OvalShape5
        '
        Me.OvalShape5.Location = New System.Drawing.Point(124, 259)
        Me.OvalShape5.Name = "OvalShape5"
        Me.OvalShape5.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape5.Tag = "5"
        '
        'OvalShape4
        '
        Me.OvalShape4.Location = New System.Drawing.Point(124, 193)
        Me.OvalShape4.Name = "OvalShape4"
        Me.OvalShape4.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape4.Tag = "2"
        '
        'OvalShape3
        '
        Me.OvalShape3.Location = New System.Drawing.Point(124, 215)
        Me.OvalShape3.Name = "OvalShape3"
        Me.OvalShape3.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape3.Tag = "3"
        '
        'OvalShape2
        '
        Me.OvalShape2.Location = New System.Drawing.Point(124, 171)
        Me.OvalShape2.Name = "OvalShape2"
        Me.OvalShape2.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape2.Tag = "1"
        '
        'OvalShape1
        '
        Me.OvalShape1.Location = New System.Drawing.Point(124, 149)
        Me.OvalShape1.Name = "OvalShape1"
        Me.OvalShape1.Size = New System.Drawing.Size(19, 17)
        Me.OvalShape1.Tag = "0"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(12, 413)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(39, 18)
        Me.Label27.TabIndex = 27
        Me.Label27.Text = "LBB"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(12, 435)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(51, 18)
        Me.Label28.TabIndex = 28
        Me.Label28.Text = "Spare"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(12, 457)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(51, 18)
        Me.Label29.TabIndex = 29
        Me.Label29.Text = "Spare"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(12, 479)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(51, 18)
        Me.Label30.TabIndex = 30
        Me.Label30.Text = "Spare"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(219, 259)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(111, 18)
        Me.Label31.TabIndex = 38
        Me.Label31.Text = "PSB Operated"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(219, 281)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(62, 18)
        Me.Label32.TabIndex = 37
        Me.Label32.Text = "A/R Out"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(219, 237)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(122, 18)
        Me.Label33.TabIndex = 36
        Me.Label33.Text = "Open Conductor"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(219, 215)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(127, 18)
        Me.Label34.TabIndex = 35
        Me.Label34.Text = "VT Selection Fail"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(219, 193)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(109, 18)
        Me.Label35.TabIndex = 34
        Me.Label35.Text = "VT Supply Fail"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(219, 193)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(0, 18)
        Me.Label36.TabIndex = 33
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(219, 171)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(62, 18)
        Me.Label37.TabIndex = 32
        Me.Label37.Text = "Net Fail"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(219, 149)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(113, 18)
        Me.Label38.TabIndex = 31
        Me.Label38.Text = "Dist. Relay Fail"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(219, 303)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(111, 18)
        Me.Label39.TabIndex = 39
        Me.Label39.Text = "A/R Not Ready"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(219, 479)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(51, 18)
        Me.Label40.TabIndex = 48
        Me.Label40.Text = "Spare"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(219, 435)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(51, 18)
        Me.Label41.TabIndex = 47
        Me.Label41.Text = "Spare"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(219, 457)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(51, 18)
        Me.Label42.TabIndex = 46
        Me.Label42.Text = "Spare"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(219, 413)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(51, 18)
        Me.Label43.TabIndex = 45
        Me.Label43.Text = "Spare"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(219, 391)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(51, 18)
        Me.Label44.TabIndex = 44
        Me.Label44.Text = "Spare"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(219, 369)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(51, 18)
        Me.Label45.TabIndex = 43
        Me.Label45.Text = "Spare"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(219, 369)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(0, 18)
        Me.Label46.TabIndex = 42
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(219, 347)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(51, 18)
        Me.Label47.TabIndex = 41
        Me.Label47.Text = "Spare"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(219, 325)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(139, 18)
        Me.Label48.TabIndex = 40
        Me.Label48.Text = "Comm .Chnl Faulty"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(3, 3)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(123, 19)
        Me.Label49.TabIndex = 49
        Me.Label49.Text = "Distance Relay"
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
        Me.Button2.Location = New System.Drawing.Point(381, 109)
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
        Me.Label4.Text = "K21"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RlyDist
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label38)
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
        Me.Controls.Add(Me.LblDistance)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.LblVoltageB)
        Me.Controls.Add(Me.LblVoltageY)
        Me.Controls.Add(Me.LblVoltageR)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.LblCurrentB)
        Me.Controls.Add(Me.LblCurrentY)
        Me.Controls.Add(Me.LblCurrentR)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "RlyDist"
        Me.Size = New System.Drawing.Size(448, 513)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LblCurrentR As System.Windows.Forms.Label
    Friend WithEvents LblCurrentY As System.Windows.Forms.Label
    Friend WithEvents LblCurrentB As System.Windows.Forms.Label
    Friend WithEvents LblVoltageB As System.Windows.Forms.Label
    Friend WithEvents LblVoltageY As System.Windows.Forms.Label
    Friend WithEvents LblVoltageR As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LblDistance As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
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
    Friend WithEvents OvalShape24 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape23 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape22 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape21 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape20 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape19 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape18 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape17 As Microsoft.VisualBasic.PowerPacks.OvalShape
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
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents OvalShape32 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape31 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape30 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape29 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape28 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape27 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape26 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape25 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label

End Class
