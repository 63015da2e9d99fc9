<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DescrSwitchH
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
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.OvalShapeBlink = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.LnV = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LnH = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.OvalShapeBase = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.OvalShapeBlink, Me.LnV, Me.LnH, Me.OvalShapeBase})
        Me.ShapeContainer1.Size = New System.Drawing.Size(100, 100)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'OvalShapeBlink
        '
        Me.OvalShapeBlink.BackColor = System.Drawing.Color.Red
        Me.OvalShapeBlink.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeBlink.Location = New System.Drawing.Point(6, 6)
        Me.OvalShapeBlink.Name = "OvalShapeBlink"
        Me.OvalShapeBlink.Size = New System.Drawing.Size(88, 88)
        '
        'LnV
        '
        Me.LnV.BorderWidth = 8
        Me.LnV.Name = "LnV"
        Me.LnV.X1 = 50
        Me.LnV.X2 = 50
        Me.LnV.Y1 = 8
        Me.LnV.Y2 = 92
        '
        'LnH
        '
        Me.LnH.BorderWidth = 8
        Me.LnH.Name = "LnH"
        Me.LnH.X1 = 8
        Me.LnH.X2 = 92
        Me.LnH.Y1 = 50
        Me.LnH.Y2 = 50
        '
        'OvalShapeBase
        '
        Me.OvalShapeBase.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.OvalShapeBase.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeBase.BorderWidth = 4
        Me.OvalShapeBase.Location = New System.Drawing.Point(4, 4)
        Me.OvalShapeBase.Name = "OvalShapeBase"
        Me.OvalShapeBase.Size = New System.Drawing.Size(92, 92)
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'DescrSwitchH
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.ShapeContainer1)
        Me.MaximumSize = New System.Drawing.Size(100, 100)
        Me.MinimumSize = New System.Drawing.Size(100, 100)
        Me.Name = "DescrSwitch"
        Me.Size = New System.Drawing.Size(100, 100)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents OvalShapeBase As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LnH As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LnV As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents OvalShapeBlink As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
