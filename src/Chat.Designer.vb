<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Chat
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
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Chat))
Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
Me.btn_minimiza2 = New System.Windows.Forms.PictureBox()
Me.Btn_Fecha2 = New System.Windows.Forms.PictureBox()
Me.PictureBox7 = New System.Windows.Forms.PictureBox()
Me.PictureBox6 = New System.Windows.Forms.PictureBox()
Me.PictureBox5 = New System.Windows.Forms.PictureBox()
Me.PictureBox3 = New System.Windows.Forms.PictureBox()
CType(Me.btn_minimiza2, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Btn_Fecha2, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
Me.SuspendLayout()
'
'WebBrowser1
'
Me.WebBrowser1.Location = New System.Drawing.Point(11, 26)
Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
Me.WebBrowser1.Name = "WebBrowser1"
Me.WebBrowser1.ScrollBarsEnabled = false
Me.WebBrowser1.Size = New System.Drawing.Size(780, 264)
Me.WebBrowser1.TabIndex = 3
Me.WebBrowser1.Url = New System.Uri("http://chat.example/forum/chat/", System.UriKind.Absolute)
'
'btn_minimiza2
'
Me.btn_minimiza2.BackColor = System.Drawing.Color.Transparent
Me.btn_minimiza2.Image = My.Resources.Resources.barra_minimiza
Me.btn_minimiza2.Location = New System.Drawing.Point(730, 1)
Me.btn_minimiza2.Name = "btn_minimiza2"
Me.btn_minimiza2.Size = New System.Drawing.Size(27, 23)
Me.btn_minimiza2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
Me.btn_minimiza2.TabIndex = 5
Me.btn_minimiza2.TabStop = false
'
'Btn_Fecha2
'
Me.Btn_Fecha2.BackColor = System.Drawing.Color.Transparent
Me.Btn_Fecha2.Image = My.Resources.Resources.barra_fecha
Me.Btn_Fecha2.Location = New System.Drawing.Point(757, 1)
Me.Btn_Fecha2.Name = "Btn_Fecha2"
Me.Btn_Fecha2.Size = New System.Drawing.Size(31, 23)
Me.Btn_Fecha2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
Me.Btn_Fecha2.TabIndex = 4
Me.Btn_Fecha2.TabStop = false
'
'PictureBox7
'
Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
Me.PictureBox7.Image = My.Resources.Resources.canto_sd
Me.PictureBox7.Location = New System.Drawing.Point(792, 0)
Me.PictureBox7.Name = "PictureBox7"
Me.PictureBox7.Size = New System.Drawing.Size(9, 9)
Me.PictureBox7.TabIndex = 27
Me.PictureBox7.TabStop = false
Me.PictureBox7.UseWaitCursor = true
'
'PictureBox6
'
Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
Me.PictureBox6.Image = My.Resources.Resources.canto_se
Me.PictureBox6.Location = New System.Drawing.Point(0, 0)
Me.PictureBox6.Name = "PictureBox6"
Me.PictureBox6.Size = New System.Drawing.Size(9, 9)
Me.PictureBox6.TabIndex = 26
Me.PictureBox6.TabStop = false
Me.PictureBox6.UseWaitCursor = true
'
'PictureBox5
'
Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
Me.PictureBox5.Image = My.Resources.Resources.canto_bd
Me.PictureBox5.Location = New System.Drawing.Point(792, 309)
Me.PictureBox5.Name = "PictureBox5"
Me.PictureBox5.Size = New System.Drawing.Size(9, 9)
Me.PictureBox5.TabIndex = 29
Me.PictureBox5.TabStop = false
Me.PictureBox5.UseWaitCursor = true
'
'PictureBox3
'
Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
Me.PictureBox3.Image = My.Resources.Resources.canto_be
Me.PictureBox3.Location = New System.Drawing.Point(0, 309)
Me.PictureBox3.Name = "PictureBox3"
Me.PictureBox3.Size = New System.Drawing.Size(9, 9)
Me.PictureBox3.TabIndex = 28
Me.PictureBox3.TabStop = false
Me.PictureBox3.UseWaitCursor = true
'
'Chat
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.BackgroundImage = My.Resources.Resources.fundo_chat
Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
Me.ClientSize = New System.Drawing.Size(801, 318)
Me.Controls.Add(Me.PictureBox5)
Me.Controls.Add(Me.PictureBox3)
Me.Controls.Add(Me.PictureBox7)
Me.Controls.Add(Me.PictureBox6)
Me.Controls.Add(Me.btn_minimiza2)
Me.Controls.Add(Me.Btn_Fecha2)
Me.Controls.Add(Me.WebBrowser1)
Me.DoubleBuffered = true
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
Me.Name = "Chat"
Me.Text = "Chat - Sample Community"
Me.TransparencyKey = System.Drawing.Color.Lime
CType(Me.btn_minimiza2, System.ComponentModel.ISupportInitialize).EndInit
CType(Me.Btn_Fecha2, System.ComponentModel.ISupportInitialize).EndInit
CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit
CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit
CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit
CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit
Me.ResumeLayout(false)
Me.PerformLayout

End Sub
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents btn_minimiza2 As System.Windows.Forms.PictureBox
    Friend WithEvents Btn_Fecha2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
End Class
