<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Linha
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
Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
Me.Line1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
Me.Line2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
Me.Linha_IMG = New Microsoft.VisualBasic.PowerPacks.LineShape()
Me.SuspendLayout
'
'ShapeContainer1
'
Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
Me.ShapeContainer1.Name = "ShapeContainer1"
Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Linha_IMG, Me.Line2, Me.Line1})
Me.ShapeContainer1.Size = New System.Drawing.Size(270, 270)
Me.ShapeContainer1.TabIndex = 0
Me.ShapeContainer1.TabStop = false
'
'Line1
'
Me.Line1.Cursor = System.Windows.Forms.Cursors.Cross
Me.Line1.Name = "Line1"
Me.Line1.SelectionColor = System.Drawing.Color.Transparent
Me.Line1.X1 = 0
Me.Line1.X2 = 0
Me.Line1.Y1 = 0
Me.Line1.Y2 = 0
'
'Line2
'
Me.Line2.Cursor = System.Windows.Forms.Cursors.Cross
Me.Line2.Name = "Line2"
Me.Line2.SelectionColor = System.Drawing.Color.Transparent
Me.Line2.X1 = 0
Me.Line2.X2 = 0
Me.Line2.Y1 = 0
Me.Line2.Y2 = 0
'
'Linha_IMG
'
Me.Linha_IMG.Cursor = System.Windows.Forms.Cursors.Cross
Me.Linha_IMG.Name = "Linha_IMG"
Me.Linha_IMG.SelectionColor = System.Drawing.Color.Transparent
Me.Linha_IMG.X1 = 135
Me.Linha_IMG.X2 = 135
Me.Linha_IMG.Y1 = 135
Me.Linha_IMG.Y2 = 135
'
'Linha
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
Me.BackColor = System.Drawing.Color.DimGray
Me.ClientSize = New System.Drawing.Size(270, 270)
Me.Controls.Add(Me.ShapeContainer1)
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
Me.Name = "Linha"
Me.ShowInTaskbar = false
Me.Text = "Linha"
Me.TopMost = true
Me.TransparencyKey = System.Drawing.Color.DimGray
Me.ResumeLayout(false)

End Sub
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Line1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Linha_IMG As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Line2 As Microsoft.VisualBasic.PowerPacks.LineShape
End Class
