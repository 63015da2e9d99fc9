<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Semaphore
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
        Me.components = New System.ComponentModel.Container()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.OvalShapeBase = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.LnH = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LnV = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LnO = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LnO, Me.LnV, Me.LnH, Me.OvalShapeBase})
        Me.ShapeContainer1.Size = New System.Drawing.Size(70, 70)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'OvalShapeBase
        '
        Me.OvalShapeBase.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.OvalShapeBase.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeBase.Location = New System.Drawing.Point(3, 3)
        Me.OvalShapeBase.Name = "OvalShapeBase"
        Me.OvalShapeBase.Size = New System.Drawing.Size(64, 64)
        '
        'LnH
        '
        Me.LnH.BorderWidth = 5
        Me.LnH.Name = "LnH"
        Me.LnH.X1 = 8
        Me.LnH.X2 = 62
        Me.LnH.Y1 = 35
        Me.LnH.Y2 = 35
        '
        'LnV
        '
        Me.LnV.BorderWidth = 5
        Me.LnV.Name = "LnV"
        Me.LnV.X1 = 35
        Me.LnV.X2 = 35
        Me.LnV.Y1 = 8
        Me.LnV.Y2 = 62
        '
        'LnO
        '
        Me.LnO.BorderColor = System.Drawing.Color.Gray
        Me.LnO.BorderWidth = 5
        Me.LnO.Name = "LnO"
        Me.LnO.X1 = 52
        Me.LnO.X2 = 16
        Me.LnO.Y1 = 16
        Me.LnO.Y2 = 52
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'Semaphore
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.ShapeContainer1)
        Me.MaximumSize = New System.Drawing.Size(70, 70)
        Me.MinimumSize = New System.Drawing.Size(70, 70)
        Me.Name = "Semaphore"
        Me.Size = New System.Drawing.Size(70, 70)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents OvalShapeBase As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LnV As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LnH As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LnO As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
