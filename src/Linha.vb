''' <summary>
''' On load, copies the button colours from F_Principal: Button2's onto both lines and Button1's
''' onto the border of Linha_IMG.
''' </summary>
Public Class Linha

    Private Sub Linha_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Line1.BorderColor = F_Principal.Button2.BackColor
        Line2.BorderColor = F_Principal.Button2.BackColor
        Linha_IMG.BorderColor = F_Principal.Button1.BackColor

    End Sub

End Class
