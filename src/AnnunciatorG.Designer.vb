<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AnnunciatorG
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
        Me.components = New System.ComponentModel.Container
        Me.AnnWin1 = New System.Windows.Forms.TextBox
        Me.AnnWin2 = New System.Windows.Forms.TextBox
        Me.AnnWin3 = New System.Windows.Forms.TextBox
        Me.AnnWin4 = New System.Windows.Forms.TextBox
        Me.AnnWin5 = New System.Windows.Forms.TextBox
        Me.AnnWin10 = New System.Windows.Forms.TextBox
        Me.AnnWin9 = New System.Windows.Forms.TextBox
        Me.AnnWin8 = New System.Windows.Forms.TextBox
        Me.AnnWin7 = New System.Windows.Forms.TextBox
        Me.AnnWin6 = New System.Windows.Forms.TextBox
        Me.AnnWin15 = New System.Windows.Forms.TextBox
        Me.AnnWin14 = New System.Windows.Forms.TextBox
        Me.AnnWin13 = New System.Windows.Forms.TextBox
        Me.AnnWin12 = New System.Windows.Forms.TextBox
        Me.AnnWin11 = New System.Windows.Forms.TextBox
        Me.AnnWin20 = New System.Windows.Forms.TextBox
        Me.AnnWin19 = New System.Windows.Forms.TextBox
        Me.AnnWin18 = New System.Windows.Forms.TextBox
        Me.AnnWin17 = New System.Windows.Forms.TextBox
        Me.AnnWin16 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button3 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape19 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape18 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape17 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape16 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape15 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape14 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'AnnWin1
        '
        Me.AnnWin1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.AnnWin1.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.AnnWin1.Location = New System.Drawing.Point(3, 25)
        Me.AnnWin1.Multiline = True
        Me.AnnWin1.Name = "AnnWin1"
        Me.AnnWin1.ReadOnly = True
        Me.AnnWin1.Size = New System.Drawing.Size(100, 60)
        Me.AnnWin1.TabIndex = 0
        Me.AnnWin1.Tag = "1"
        Me.AnnWin1.Text = "Distance" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Protection" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Trip"
        Me.AnnWin1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AnnWin2
        '
        Me.AnnWin2.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.AnnWin2.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.AnnWin2.Location = New System.Drawing.Point(109, 25)
        Me.AnnWin2.Multiline = True
        Me.AnnWin2.Name = "AnnWin2"
        Me.AnnWin2.ReadOnly = True
        Me.AnnWin2.Size = New System.Drawing.Size(100, 60)
        Me.AnnWin2.TabIndex = 1
        Me.AnnWin2.Tag = "2"
        Me.AnnWin2.Text = "Backup" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Protection" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Trip"
        Me.AnnWin2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AnnWin3
        '
        Me.AnnWin3.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.AnnWin3.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.AnnWin3.Location = New System.Drawing.Point(215, 25)
        Me.AnnWin3.Multiline = True
        Me.AnnWin3.Name = "AnnWin3"
        Me.AnnWin3.ReadOnly = True
        Me.AnnWin3.Size = New System.Drawing.Size(100, 60)
        Me.AnnWin3.TabIndex = 2
        Me.AnnWin3.Tag = "3"
        Me.AnnWin3.Text = "Auto" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reclose" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Operated"
        Me.AnnWin3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AnnWin4
        '
        Me.AnnWin4.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.AnnWin4.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.AnnWin4.Location = New System.Drawing.Point(321, 25)
        Me.AnnWin4.Multiline = True
        Me.AnnWin4.Name = "AnnWin4"
        Me.AnnWin4.ReadOnly = True
        Me.AnnWin4.Size = New System.Drawing.Size(100, 60)
        Me.AnnWin4.TabIndex = 3
        Me.AnnWin4.Tag = "4"
        Me.AnnWin4.Text = "Auto" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reclose" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lockout"
        Me.AnnWin4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AnnWin5
        '
        Me.AnnWin5.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.AnnWin5.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.AnnWin5.Location = New System.Drawing.Point(427, 25)
        Me.AnnWin5.Multiline = True
        Me.AnnWin5.Name = "AnnWin5"
        Me.AnnWin5.ReadOnly = True
        Me.AnnWin5.Size = New System.Drawing.Size(100, 60)
        Me.AnnWin5.TabIndex = 4
        Me.AnnWin5.Tag = "5"
        Me.AnnWin5.Text = "Pole" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Descripncy" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Trip"
        Me.AnnWin5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AnnWin10
        '
        Me.AnnWin10.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.AnnWin10.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.AnnWin10.Location = New System.Drawing.Point(427, 91)
        Me.AnnWin10.Multiline = True
        Me.AnnWin10.Name = "AnnWin10"
        Me.AnnWin10.ReadOnly = True
        Me.AnnWin10.Size = New System.Drawing.Size(100, 60)
        Me.AnnWin10.TabIndex = 9
        Me.AnnWin10.Tag = "10"
        Me.AnnWin10.Text = "Direct" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Trip" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Received"
        Me.AnnWin10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AnnWin9
        '
        Me.AnnWin9.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.AnnWin9.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.AnnWin9.Location = New System.Drawing.Point(321, 91)
        Me.AnnWin9.Multiline = True
        Me.AnnWin9.Name = "AnnWin9"
        Me.AnnWin9.ReadOnly = True
        Me.AnnWin9.Size = New System.Drawing.Size(100, 60)
        Me.AnnWin9.TabIndex = 8
        Me.AnnWin9.Tag = "9"
        Me.AnnWin9.Text = "Busbar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Aux (96)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Relay Opearted"
        Me.AnnWin9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AnnWin8
        '
        Me.AnnWin8.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.AnnWin8.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.AnnWin8.Location = New System.Drawing.Point(215, 91)
        Me.AnnWin8.Multiline = True
        Me.AnnWin8.Name = "AnnWin8"
        Me.AnnWin8.ReadOnly = True
        Me.AnnWin8.Size = New System.Drawing.Size(100, 60)
        Me.AnnWin8.TabIndex = 7
        Me.AnnWin8.Tag = "8"
        Me.AnnWin8.Text = "LBB" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Protection" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Operated"
        Me.AnnWin8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AnnWin7
        '
        Me.AnnWin7.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.AnnWin7.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.AnnWin7.Location = New System.Drawing.Point(109, 91)
        Me.AnnWin7.Multiline = True
        Me.AnnWin7.Name = "AnnWin7"
        Me.AnnWin7.ReadOnly = True
        Me.AnnWin7.Size = New System.Drawing.Size(100, 60)
        Me.AnnWin7.TabIndex = 6
        Me.AnnWin7.Tag = "7"
        Me.AnnWin7.Text = "Permisive" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Carrier" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Receive"
        Me.AnnWin7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AnnWin6
        '
        Me.AnnWin6.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.AnnWin6.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.AnnWin6.Location = New System.Drawing.Point(3, 91)
        Me.AnnWin6.Multiline = True
        Me.AnnWin6.Name = "AnnWin6"
        Me.AnnWin6.ReadOnly = True
        Me.AnnWin6.Size = New System.Drawing.Size(100, 60)
        Me.AnnWin6.TabIndex = 5
        Me.AnnWin6.Tag = "6"
        Me.AnnWin6.Text = "Carrier" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Protection" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Trip"
        Me.AnnWin6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AnnWin15
        '
        Me.AnnWin15.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.AnnWin15.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.AnnWin15.Location = New System.Drawing.Point(427, 157)
        Me.AnnWin15.Multiline = True
        Me.AnnWin15.Name = "AnnWin15"
        Me.AnnWin15.ReadOnly = True
        Me.AnnWin15.Size = New System.Drawing.Size(100, 60)
        Me.AnnWin15.TabIndex = 14
        Me.AnnWin15.Tag = "15"
        Me.AnnWin15.Text = "Distance" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Relay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Faulty"
        Me.AnnWin15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AnnWin14
        '
        Me.AnnWin14.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.AnnWin14.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.AnnWin14.Location = New System.Drawing.Point(321, 157)
        Me.AnnWin14.Multiline = True
        Me.AnnWin14.Name = "AnnWin14"
        Me.AnnWin14.ReadOnly = True
        Me.AnnWin14.Size = New System.Drawing.Size(100, 60)
        Me.AnnWin14.TabIndex = 13
        Me.AnnWin14.Tag = "14"
        Me.AnnWin14.Text = "Trip" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Circuit-2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Faulty"
        Me.AnnWin14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AnnWin13
        '
        Me.AnnWin13.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.AnnWin13.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.AnnWin13.Location = New System.Drawing.Point(215, 157)
        Me.AnnWin13.Multiline = True
        Me.AnnWin13.Name = "AnnWin13"
        Me.AnnWin13.ReadOnly = True
        Me.AnnWin13.Size = New System.Drawing.Size(100, 60)
        Me.AnnWin13.TabIndex = 12
        Me.AnnWin13.Tag = "13"
        Me.AnnWin13.Text = "Trip" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Circuit-1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Faulty"
        Me.AnnWin13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AnnWin12
        '
        Me.AnnWin12.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.AnnWin12.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.AnnWin12.Location = New System.Drawing.Point(109, 157)
        Me.AnnWin12.Multiline = True
        Me.AnnWin12.Name = "AnnWin12"
        Me.AnnWin12.ReadOnly = True
        Me.AnnWin12.Size = New System.Drawing.Size(100, 60)
        Me.AnnWin12.TabIndex = 11
        Me.AnnWin12.Tag = "12"
        Me.AnnWin12.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Spare" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.AnnWin12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AnnWin11
        '
        Me.AnnWin11.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.AnnWin11.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.AnnWin11.Location = New System.Drawing.Point(3, 157)
        Me.AnnWin11.Multiline = True
        Me.AnnWin11.Name = "AnnWin11"
        Me.AnnWin11.ReadOnly = True
        Me.AnnWin11.Size = New System.Drawing.Size(100, 60)
        Me.AnnWin11.TabIndex = 10
        Me.AnnWin11.Tag = "11"
        Me.AnnWin11.Text = "Load" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Trimming" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Operated"
        Me.AnnWin11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AnnWin20
        '
        Me.AnnWin20.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.AnnWin20.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.AnnWin20.Location = New System.Drawing.Point(427, 223)
        Me.AnnWin20.Multiline = True
        Me.AnnWin20.Name = "AnnWin20"
        Me.AnnWin20.ReadOnly = True
        Me.AnnWin20.Size = New System.Drawing.Size(100, 60)
        Me.AnnWin20.TabIndex = 19
        Me.AnnWin20.Tag = "20"
        Me.AnnWin20.Text = "VT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fuse" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fail" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.AnnWin20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AnnWin19
        '
        Me.AnnWin19.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.AnnWin19.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.AnnWin19.Location = New System.Drawing.Point(321, 223)
        Me.AnnWin19.Multiline = True
        Me.AnnWin19.Name = "AnnWin19"
        Me.AnnWin19.ReadOnly = True
        Me.AnnWin19.Size = New System.Drawing.Size(100, 60)
        Me.AnnWin19.TabIndex = 18
        Me.AnnWin19.Tag = "19"
        Me.AnnWin19.Text = "Breaker" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fail"
        Me.AnnWin19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AnnWin18
        '
        Me.AnnWin18.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.AnnWin18.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.AnnWin18.Location = New System.Drawing.Point(215, 223)
        Me.AnnWin18.Multiline = True
        Me.AnnWin18.Name = "AnnWin18"
        Me.AnnWin18.ReadOnly = True
        Me.AnnWin18.Size = New System.Drawing.Size(100, 60)
        Me.AnnWin18.TabIndex = 17
        Me.AnnWin18.Tag = "18"
        Me.AnnWin18.Text = "SF6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lockout"
        Me.AnnWin18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AnnWin17
        '
        Me.AnnWin17.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.AnnWin17.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.AnnWin17.Location = New System.Drawing.Point(109, 223)
        Me.AnnWin17.Multiline = True
        Me.AnnWin17.Name = "AnnWin17"
        Me.AnnWin17.ReadOnly = True
        Me.AnnWin17.Size = New System.Drawing.Size(100, 60)
        Me.AnnWin17.TabIndex = 16
        Me.AnnWin17.Tag = "17"
        Me.AnnWin17.Text = "SF6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Alarm"
        Me.AnnWin17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AnnWin16
        '
        Me.AnnWin16.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.AnnWin16.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.AnnWin16.Location = New System.Drawing.Point(3, 223)
        Me.AnnWin16.Multiline = True
        Me.AnnWin16.Name = "AnnWin16"
        Me.AnnWin16.ReadOnly = True
        Me.AnnWin16.Size = New System.Drawing.Size(100, 60)
        Me.AnnWin16.TabIndex = 15
        Me.AnnWin16.Tag = "16"
        Me.AnnWin16.Text = "Backup" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Relay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Faulty"
        Me.AnnWin16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(109, 290)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 29)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "Accept"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Enabled = False
        Me.Button2.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.DarkRed
        Me.Button2.Location = New System.Drawing.Point(321, 290)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 29)
        Me.Button2.TabIndex = 21
        Me.Button2.Text = "Reset"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Fuchsia
        Me.Button3.Location = New System.Drawing.Point(498, 0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(29, 23)
        Me.Button3.TabIndex = 23
        Me.Button3.Text = "....."
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ShapeContainer1)
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(74, 60)
        Me.Panel1.TabIndex = 24
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape19, Me.LineShape18, Me.LineShape17, Me.LineShape16, Me.LineShape15, Me.LineShape14, Me.LineShape13, Me.LineShape12, Me.LineShape11, Me.LineShape10, Me.LineShape9, Me.LineShape8, Me.LineShape7, Me.LineShape6, Me.LineShape5, Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(74, 60)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape19
        '
        Me.LineShape19.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LineShape19.BorderWidth = 3
        Me.LineShape19.Name = "LineShape19"
        Me.LineShape19.X1 = 38
        Me.LineShape19.X2 = 63
        Me.LineShape19.Y1 = 38
        Me.LineShape19.Y2 = 38
        '
        'LineShape18
        '
        Me.LineShape18.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LineShape18.BorderWidth = 3
        Me.LineShape18.Name = "LineShape18"
        Me.LineShape18.X1 = 38
        Me.LineShape18.X2 = 57
        Me.LineShape18.Y1 = 43
        Me.LineShape18.Y2 = 43
        '
        'LineShape17
        '
        Me.LineShape17.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShape17.BorderWidth = 3
        Me.LineShape17.Name = "LineShape17"
        Me.LineShape17.X1 = 8
        Me.LineShape17.X2 = 33
        Me.LineShape17.Y1 = 38
        Me.LineShape17.Y2 = 38
        '
        'LineShape16
        '
        Me.LineShape16.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        Me.LineShape16.BorderWidth = 3
        Me.LineShape16.Name = "LineShape16"
        Me.LineShape16.X1 = 8
        Me.LineShape16.X2 = 27
        Me.LineShape16.Y1 = 43
        Me.LineShape16.Y2 = 43
        '
        'LineShape15
        '
        Me.LineShape15.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LineShape15.BorderWidth = 3
        Me.LineShape15.Name = "LineShape15"
        Me.LineShape15.X1 = 36
        Me.LineShape15.X2 = 55
        Me.LineShape15.Y1 = 26
        Me.LineShape15.Y2 = 26
        '
        'LineShape14
        '
        Me.LineShape14.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LineShape14.BorderWidth = 3
        Me.LineShape14.Name = "LineShape14"
        Me.LineShape14.X1 = 36
        Me.LineShape14.X2 = 61
        Me.LineShape14.Y1 = 21
        Me.LineShape14.Y2 = 21
        '
        'LineShape13
        '
        Me.LineShape13.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LineShape13.BorderWidth = 3
        Me.LineShape13.Name = "LineShape13"
        Me.LineShape13.X1 = 7
        Me.LineShape13.X2 = 26
        Me.LineShape13.Y1 = 26
        Me.LineShape13.Y2 = 26
        '
        'LineShape12
        '
        Me.LineShape12.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.LineShape12.BorderWidth = 3
        Me.LineShape12.Name = "LineShape12"
        Me.LineShape12.X1 = 7
        Me.LineShape12.X2 = 32
        Me.LineShape12.Y1 = 21
        Me.LineShape12.Y2 = 21
        '
        'LineShape11
        '
        Me.LineShape11.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LineShape11.BorderWidth = 3
        Me.LineShape11.Name = "LineShape11"
        Me.LineShape11.X1 = 36
        Me.LineShape11.X2 = 55
        Me.LineShape11.Y1 = 12
        Me.LineShape11.Y2 = 12
        '
        'LineShape10
        '
        Me.LineShape10.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.LineShape10.BorderWidth = 3
        Me.LineShape10.Name = "LineShape10"
        Me.LineShape10.X1 = 36
        Me.LineShape10.X2 = 61
        Me.LineShape10.Y1 = 7
        Me.LineShape10.Y2 = 7
        '
        'LineShape9
        '
        Me.LineShape9.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LineShape9.BorderWidth = 3
        Me.LineShape9.Name = "LineShape9"
        Me.LineShape9.X1 = 8
        Me.LineShape9.X2 = 27
        Me.LineShape9.Y1 = 12
        Me.LineShape9.Y2 = 12
        '
        'LineShape8
        '
        Me.LineShape8.BorderStyle = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.LineShape8.BorderWidth = 3
        Me.LineShape8.Name = "LineShape8"
        Me.LineShape8.X1 = 8
        Me.LineShape8.X2 = 33
        Me.LineShape8.Y1 = 7
        Me.LineShape8.Y2 = 7
        '
        'LineShape7
        '
        Me.LineShape7.BorderWidth = 2
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 4
        Me.LineShape7.X2 = 69
        Me.LineShape7.Y1 = 3
        Me.LineShape7.Y2 = 3
        '
        'LineShape6
        '
        Me.LineShape6.BorderWidth = 2
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 64
        Me.LineShape6.X2 = 64
        Me.LineShape6.Y1 = 3
        Me.LineShape6.Y2 = 56
        '
        'LineShape5
        '
        Me.LineShape5.BorderWidth = 2
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 35
        Me.LineShape5.X2 = 35
        Me.LineShape5.Y1 = 2
        Me.LineShape5.Y2 = 55
        '
        'LineShape4
        '
        Me.LineShape4.BorderWidth = 2
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 5
        Me.LineShape4.X2 = 70
        Me.LineShape4.Y1 = 50
        Me.LineShape4.Y2 = 50
        '
        'LineShape3
        '
        Me.LineShape3.BorderWidth = 2
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 5
        Me.LineShape3.X2 = 5
        Me.LineShape3.Y1 = 3
        Me.LineShape3.Y2 = 56
        '
        'LineShape2
        '
        Me.LineShape2.BorderWidth = 2
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 5
        Me.LineShape2.X2 = 70
        Me.LineShape2.Y1 = 32
        Me.LineShape2.Y2 = 32
        '
        'LineShape1
        '
        Me.LineShape1.BorderWidth = 2
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 5
        Me.LineShape1.X2 = 70
        Me.LineShape1.Y1 = 16
        Me.LineShape1.Y2 = 16
        '
        'AnnunciatorG
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.AnnWin20)
        Me.Controls.Add(Me.AnnWin19)
        Me.Controls.Add(Me.AnnWin18)
        Me.Controls.Add(Me.AnnWin17)
        Me.Controls.Add(Me.AnnWin16)
        Me.Controls.Add(Me.AnnWin15)
        Me.Controls.Add(Me.AnnWin14)
        Me.Controls.Add(Me.AnnWin13)
        Me.Controls.Add(Me.AnnWin12)
        Me.Controls.Add(Me.AnnWin11)
        Me.Controls.Add(Me.AnnWin10)
        Me.Controls.Add(Me.AnnWin9)
        Me.Controls.Add(Me.AnnWin8)
        Me.Controls.Add(Me.AnnWin7)
        Me.Controls.Add(Me.AnnWin6)
        Me.Controls.Add(Me.AnnWin5)
        Me.Controls.Add(Me.AnnWin4)
        Me.Controls.Add(Me.AnnWin3)
        Me.Controls.Add(Me.AnnWin2)
        Me.Controls.Add(Me.AnnWin1)
        Me.Name = "AnnunciatorG"
        Me.Size = New System.Drawing.Size(535, 325)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AnnWin1 As System.Windows.Forms.TextBox
    Friend WithEvents AnnWin2 As System.Windows.Forms.TextBox
    Friend WithEvents AnnWin3 As System.Windows.Forms.TextBox
    Friend WithEvents AnnWin4 As System.Windows.Forms.TextBox
    Friend WithEvents AnnWin5 As System.Windows.Forms.TextBox
    Friend WithEvents AnnWin10 As System.Windows.Forms.TextBox
    Friend WithEvents AnnWin9 As System.Windows.Forms.TextBox
    Friend WithEvents AnnWin8 As System.Windows.Forms.TextBox
    Friend WithEvents AnnWin7 As System.Windows.Forms.TextBox
    Friend WithEvents AnnWin6 As System.Windows.Forms.TextBox
    Friend WithEvents AnnWin15 As System.Windows.Forms.TextBox
    Friend WithEvents AnnWin14 As System.Windows.Forms.TextBox
    Friend WithEvents AnnWin13 As System.Windows.Forms.TextBox
    Friend WithEvents AnnWin12 As System.Windows.Forms.TextBox
    Friend WithEvents AnnWin11 As System.Windows.Forms.TextBox
    Friend WithEvents AnnWin20 As System.Windows.Forms.TextBox
    Friend WithEvents AnnWin19 As System.Windows.Forms.TextBox
    Friend WithEvents AnnWin18 As System.Windows.Forms.TextBox
    Friend WithEvents AnnWin17 As System.Windows.Forms.TextBox
    Friend WithEvents AnnWin16 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape19 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape18 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape17 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape16 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape15 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape14 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape13 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape12 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape11 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape10 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape

End Class
