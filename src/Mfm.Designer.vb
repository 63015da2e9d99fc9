<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mfm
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
        Me.LblHeading = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LblNm1 = New System.Windows.Forms.Label()
        Me.LblNm2 = New System.Windows.Forms.Label()
        Me.LblNm3 = New System.Windows.Forms.Label()
        Me.LblVal1 = New System.Windows.Forms.Label()
        Me.LblVal2 = New System.Windows.Forms.Label()
        Me.LblVal3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LblHeading
        '
        Me.LblHeading.AutoSize = True
        Me.LblHeading.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeading.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblHeading.Location = New System.Drawing.Point(4, 4)
        Me.LblHeading.Name = "LblHeading"
        Me.LblHeading.Size = New System.Drawing.Size(64, 18)
        Me.LblHeading.TabIndex = 0
        Me.LblHeading.Text = "Ampere"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(141, 121)
        Me.ShapeContainer1.TabIndex = 1
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 2
        Me.LineShape1.X2 = 143
        Me.LineShape1.Y1 = 25
        Me.LineShape1.Y2 = 25
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Fuchsia
        Me.Button1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(112, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(27, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "#"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'LblNm1
        '
        Me.LblNm1.AutoSize = True
        Me.LblNm1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNm1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LblNm1.Location = New System.Drawing.Point(4, 35)
        Me.LblNm1.Name = "LblNm1"
        Me.LblNm1.Size = New System.Drawing.Size(43, 18)
        Me.LblNm1.TabIndex = 3
        Me.LblNm1.Text = "R-Ph"
        '
        'LblNm2
        '
        Me.LblNm2.AutoSize = True
        Me.LblNm2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNm2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LblNm2.Location = New System.Drawing.Point(4, 67)
        Me.LblNm2.Name = "LblNm2"
        Me.LblNm2.Size = New System.Drawing.Size(40, 18)
        Me.LblNm2.TabIndex = 5
        Me.LblNm2.Text = "Y-Ph"
        '
        'LblNm3
        '
        Me.LblNm3.AutoSize = True
        Me.LblNm3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNm3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblNm3.Location = New System.Drawing.Point(4, 99)
        Me.LblNm3.Name = "LblNm3"
        Me.LblNm3.Size = New System.Drawing.Size(43, 18)
        Me.LblNm3.TabIndex = 7
        Me.LblNm3.Text = "B-Ph"
        '
        'LblVal1
        '
        Me.LblVal1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblVal1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVal1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LblVal1.Location = New System.Drawing.Point(64, 33)
        Me.LblVal1.Name = "LblVal1"
        Me.LblVal1.Size = New System.Drawing.Size(70, 24)
        Me.LblVal1.TabIndex = 8
        Me.LblVal1.Text = "9999.99"
        '
        'LblVal2
        '
        Me.LblVal2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblVal2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVal2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LblVal2.Location = New System.Drawing.Point(64, 65)
        Me.LblVal2.Name = "LblVal2"
        Me.LblVal2.Size = New System.Drawing.Size(70, 24)
        Me.LblVal2.TabIndex = 9
        Me.LblVal2.Text = "9999.99"
        '
        'LblVal3
        '
        Me.LblVal3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblVal3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVal3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblVal3.Location = New System.Drawing.Point(64, 96)
        Me.LblVal3.Name = "LblVal3"
        Me.LblVal3.Size = New System.Drawing.Size(70, 24)
        Me.LblVal3.TabIndex = 10
        Me.LblVal3.Text = "9999.99"
        '
        'Mfm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Controls.Add(Me.LblVal3)
        Me.Controls.Add(Me.LblVal2)
        Me.Controls.Add(Me.LblVal1)
        Me.Controls.Add(Me.LblNm3)
        Me.Controls.Add(Me.LblNm2)
        Me.Controls.Add(Me.LblNm1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LblHeading)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Name = "Mfm"
        Me.Size = New System.Drawing.Size(141, 121)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblHeading As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LblNm1 As System.Windows.Forms.Label
    Friend WithEvents LblNm2 As System.Windows.Forms.Label
    Friend WithEvents LblNm3 As System.Windows.Forms.Label
    Friend WithEvents LblVal1 As System.Windows.Forms.Label
    Friend WithEvents LblVal2 As System.Windows.Forms.Label
    Friend WithEvents LblVal3 As System.Windows.Forms.Label

End Class
