Public Class Esperanto

    Private Sub Esperanto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' LF is the line break that Hilfe, Toetsen and Vignet_Esp put between lines. BLD is the
        ' screen scale, to one decimal, that the other windows test for 1.2 and 1.4.
        LF = vbCrLf
        Using G As Graphics = CreateGraphics()
            BLD = Math.Round(G.DpiX / 96, 1)
        End Using
    End Sub

    ''' <summary>
    ''' Opens a window as a dialog and disposes it after, so the next opening loads it anew and its
    ''' Load does not add its rows or labels a second time.
    ''' </summary>
    Private Function Venster(ByVal Scherm As Form) As DialogResult
        Venster = Scherm.ShowDialog()
        Scherm.Dispose()
    End Function

    ''' <summary>
    ''' The search windows call Esperanto.Show() when they are left by their own button; Show is
    ''' repeated here for a window closed by its close box.
    ''' </summary>
    Private Sub ListKnop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListKnop.Click
        Hide()
        Venster(List_Esp)
        Show()
    End Sub

    Private Sub TekstKnop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TekstKnop.Click
        Hide()
        Venster(Uitleg_Esp)
        Show()
    End Sub

    Private Sub VignetKnop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VignetKnop.Click
        Hide()
        Venster(Vignet_Esp)
        Show()
    End Sub

    Private Sub LiterKnop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LiterKnop.Click
        Venster(Litergrando)
    End Sub

    Private Sub HulpKnop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HulpKnop.Click
        Venster(Hilfe)
    End Sub

    Private Sub VoorKnop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VoorKnop.Click
        Venster(Voorvoegsel)
    End Sub

    Private Sub AchterKnop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AchterKnop.Click
        Venster(Achtervoegsels)
    End Sub

    ''' <summary>
    ''' Button5 and Button6 share one spot, as in List_Esp: Button5 opens Toetsen, Button6 closes it.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Button6.Visible = True
        Button5.Visible = False
        Toetsen.TextSubst.BackColor = Color.LightGreen
        Toetsen.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Button6.Visible = False
        Button5.Visible = True
        Toetsen.Close()
    End Sub
End Class
