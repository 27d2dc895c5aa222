''' <summary>
''' Lets the user drag the form with the left mouse button, and swaps the title-bar button images on
''' hover. MouseDown stores the offset from the cursor to the form corner in mv, and MouseMove adds
''' it back to the cursor position, so a drag depends on MouseDown running first. The close button
''' hides the form instead of closing it.
''' </summary>
Public Class Chat
    Public Structure MoveForm
        Public X As Integer
        Public Y As Integer
    End Structure

    Dim mv As MoveForm

    ' Chat no mouse down
    Private Sub Chat_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown

        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub

        ' The offset is the form corner minus the cursor: with Left 100 and cursor X 250, mv.X is
        ' -150, and a later cursor X of 260 sets Left to 110.
        mv.X = Me.Left - MousePosition.X
        mv.Y = Me.Top - MousePosition.Y

    End Sub

    ' Chat no mouse move
    Private Sub Chat_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove

        ' Moves without the left button held are ignored, so hovering never shifts the form.
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub

        Me.Left = mv.X + MousePosition.X
        Me.Top = mv.Y + MousePosition.Y

    End Sub

    Private Sub btn_fecha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Enter and Hover both show the highlighted image, and MouseLeave restores the normal one.
    ''' </summary>
    Private Sub btn_minimiza_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_minimiza2.MouseEnter, btn_minimiza2.MouseHover
        btn_minimiza2.Image = My.Resources.Resources.barra_minimiza2
    End Sub

    Private Sub btn_minimiza_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_minimiza2.MouseLeave
        btn_minimiza2.Image = My.Resources.Resources.barra_minimiza
    End Sub

    Private Sub btn_fecha_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Fecha2.MouseEnter, Btn_Fecha2.MouseHover
        Btn_Fecha2.Image = My.Resources.Resources.barra_fecha2
    End Sub

    Private Sub btn_fecha_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Fecha2.MouseLeave
        Btn_Fecha2.Image = My.Resources.Resources.barra_fecha
    End Sub

    Private Sub Btn_Fecha2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_Fecha2.Click
        Me.Hide()
    End Sub

    Private Sub btn_minimiza2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_minimiza2.Click
        WindowState = FormWindowState.Minimized
    End Sub

End Class
