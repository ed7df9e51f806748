Public Class Esperanto

    Private Uitleggen As New List(Of String)

    Private Sub Esperanto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' LF is the line break that Hilfe, Toetsen and Vignet_Esp put between lines. BLD is the
        ' screen scale, to one decimal, that the other windows test for 1.2 and 1.4.
        LF = vbCrLf
        Using G As Graphics = CreateGraphics()
            BLD = Math.Round(G.DpiX / 96, 1)
        End Using
        ' Punt and FW come from record 1 of XX.TXT, where Litergrando writes them; with no file or
        ' zeros the list keeps Litergrando's base row, 12 point and 29 words.
        If Dir("XX.TXT") <> "" Then
            FileOpen(1, "XX.TXT", OpenMode.Random)
            FileGet(1, Gegevensindex1, 1)
            FileClose(1)
        End If
        Punt = Gegevensindex1.Punt
        FW = Gegevensindex1.FW
        If Punt = 0 Then Punt = 12.0!
        If FW = 0 Then FW = 29
        Letters()
    End Sub

    Private Sub TextWoord_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles TextWoord.KeyDown
        ' As in List_Esp, XYZ tells KeyPress whether a code 8 came from the Backspace key itself.
        XYZ = 0
        If eventArgs.KeyCode = Keys.Back Then XYZ = -1
    End Sub

    ''' <summary>
    ''' The title field takes the dictionary's letters as List_Esp's search box does: x or Ctrl+c
    ''' give æ, y or Ctrl+g ø, Ctrl+h ð, w or Ctrl+j å, q or Ctrl+s þ, Ctrl+u ý; the Alt codes type
    ''' them directly. Enter looks the word up.
    ''' </summary>
    Private Sub TextWoord_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TextWoord.KeyPress
        Select Case AscW(eventArgs.KeyChar)
            Case 13 : eventArgs.Handled = True : Opzoeken()
            Case 3, 120 : eventArgs.KeyChar = "æ"
            Case 7, 121 : eventArgs.KeyChar = "ø"
            Case 8 : If XYZ = 0 Then eventArgs.KeyChar = "ð"
            Case 10, 119 : eventArgs.KeyChar = "å"
            Case 19, 113 : eventArgs.KeyChar = "þ"
            Case 21 : eventArgs.KeyChar = "ý"
        End Select
    End Sub

    ''' <summary>
    ''' Looks the lowercased title up in the table of its first letter, named by L() at that
    ''' letter's place in the alphabet. The first headword that begins with it shows its entry, and
    ''' the list shows FW headwords from there on in Punt-point type.
    ''' </summary>
    Sub Opzoeken()
        Dim J As Integer
        Vorto = LCase(TextWoord.Text)
        If Vorto = "" Then TextWoord.Focus() : Exit Sub
        ZoekKnop.Visible = False
        AnderWoordKnop.Visible = True
        Lijst.Items.Clear()
        Uitleggen.Clear()
        Lijst.Font = New Font(Lijst.Font.FontFamily, CSng(Punt), Lijst.Font.Style)
        TROV = 0
        Letter = TabelVan(Vorto)
        If Letter <> "" Then
            TabelOpstellen()
            For J = 1 To N
                If InStr(Woord(J), Vorto) = 1 Then TROV = J : Exit For
            Next J
        End If
        If TROV = 0 Then
            TextVolledigWoord.Text = "A szótárban nincs '" & Vorto & "' kezdetű címszó."
            Exit Sub
        End If
        ' A count below 1, from Litergrando's box or XX.TXT, gives the base row's 29 words.
        If FW < 1 Then FW = 29
        ' Each entry is the text after the first "y", with "xz" shown as "//" as in the search
        ' windows; the list keeps the entries of its words for a click on one of them.
        For J = TROV To Math.Min(N, TROV + FW - 1)
            Uitleggen.Add(Replace(Mid(Tekst(J), InStr(Tekst(J), "y") + 1), "xz", "//"))
            Lijst.Items.Add(Woord(J))
        Next J
        TextVolledigWoord.Text = Uitleggen(0)
    End Sub

    Private Sub Lijst_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lijst.SelectedIndexChanged
        If Lijst.SelectedIndex >= 0 Then TextVolledigWoord.Text = Uitleggen(Lijst.SelectedIndex)
    End Sub

    Private Sub ZoekKnop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZoekKnop.Click
        Opzoeken()
    End Sub

    ''' <summary>
    ''' The new-search button, or a click into the entry window, clears the title, the entry and
    ''' the list for the next word.
    ''' </summary>
    Sub Opkuisen()
        ZoekKnop.Visible = True
        AnderWoordKnop.Visible = False
        TROV = 0
        TextWoord.Clear()
        TextVolledigWoord.Clear()
        Lijst.Items.Clear()
        TextWoord.Focus()
    End Sub

    Private Sub AnderWoordKnop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnderWoordKnop.Click
        Opkuisen()
    End Sub

    Private Sub TextVolledigWoord_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextVolledigWoord.MouseClick
        Opkuisen()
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
    ''' A search window is shown in place of the main window. Its own button calls
    ''' Esperanto.Show(); FormClosed does so as well for a window closed by its close box.
    ''' </summary>
    Private Sub Zoekvenster(ByVal Scherm As Form)
        AddHandler Scherm.FormClosed, Sub() Show()
        Scherm.Show()
        Hide()
    End Sub

    Private Sub ListKnop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListKnop.Click
        Zoekvenster(List_Esp)
    End Sub

    Private Sub TekstKnop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TekstKnop.Click
        Zoekvenster(Uitleg_Esp)
    End Sub

    Private Sub VignetKnop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VignetKnop.Click
        Zoekvenster(Vignet_Esp)
    End Sub

    ''' <summary>
    ''' After Litergrando's OK the word on show is looked up again, so the list takes the new size
    ''' and length.
    ''' </summary>
    Private Sub LiterKnop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LiterKnop.Click
        If Venster(Litergrando) = DialogResult.OK And TROV <> 0 Then Opzoeken()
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
