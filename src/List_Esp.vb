''' <summary>
''' Word-list search form: each key typed into TextWoord is filtered or remapped in KeyPress and
''' mirrored into the shared Vorto, and Enter or ZoekKnop runs Opzoeken. Opzoeken picks one pattern
''' kind from Vorto (leading space, ?, * or plain text). For each table it sets Letter from TabelVan
''' or L(k) and calls TabelOpstellen, then scans Woord and Tekst from 1 to N. Each hit is passed
''' through SchermOpvullen, which rewrites Gegevens and counts it in X, and is then added as a row
''' of Lijst1. Ready reports that count, and Opkuisen returns the form to its empty input state.
''' </summary>
Public Class List_Esp
    ''' <summary>
    ''' DialogResult is set before Close, so a caller that opened this form with ShowDialog reads
    ''' OK; then the Esperanto form is shown.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        DialogResult = DialogResult.OK
        Close()
        Esperanto.Show()

    End Sub

    ''' <summary>
    ''' Letters runs before Opkuisen, which leaves the form in its empty input state with the grid
    ''' hidden.
    ''' </summary>
    Private Sub List_Esp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Letters()
        Opkuisen()
        ' Only when BLD equals 1.4: larger fonts, taller grid rows, a bigger window and grid, and
        ' the buttons lined up at y 490.
        If BLD = 1.4 Then
            Button5.Font = New Font("Esp Vortaro Hungara", 10, FontStyle.Bold Or FontStyle.Regular, GraphicsUnit.Point)
            AantalText.Font = New Font("Esp Vortaro Hungara", 10, FontStyle.Bold Or FontStyle.Regular, GraphicsUnit.Point)
            AantalText.Location = New Point(70, 490)
            TextWoord.Font = New Font("Esp Vortaro Hungara", 10, FontStyle.Bold Or FontStyle.Regular, GraphicsUnit.Point)
            Test.Font = New Font("Esp Vortaro Hungara", 10, FontStyle.Bold Or FontStyle.Regular, GraphicsUnit.Point)
            TextVolledigWoord.Font = New Font("Esp Vortaro Hungara", 10, FontStyle.Bold Or FontStyle.Regular, GraphicsUnit.Point)
            Me.Lijst1.RowTemplate.Height = 28
            Me.Lijst1.AlternatingRowsDefaultCellStyle.Font = New Font("Esp Vortaro Hungara", 10, FontStyle.Bold Or FontStyle.Regular)
            Me.Lijst1.RowsDefaultCellStyle.Font = New Font("Esp Vortaro Hungara", 10, FontStyle.Bold Or FontStyle.Regular)
            Me.Lijst1.Columns(1).DefaultCellStyle.Font = New Font("Esp Vortaro Hungara", 10, FontStyle.Bold Or FontStyle.Regular)
            Me.Lijst1.Font = New Font("Esp Vortaro Hungara", 8, FontStyle.Bold Or FontStyle.Regular, GraphicsUnit.Point)
            AnderWoordKnop.Font = New Font("Esp Vortaro Hungara", 20, FontStyle.Bold Or FontStyle.Regular, GraphicsUnit.Point)
            ZoekKnop.Font = New Font("Esp Vortaro Hungara", 20, FontStyle.Bold Or FontStyle.Regular, GraphicsUnit.Point)
            AnderWoordKnop.Location = New Point(10, 490)
            ZoekKnop.Location = New Point(10, 490)
            Button5.Font = New Font("Esp Vortaro Hungara", 10, FontStyle.Bold Or FontStyle.Regular, GraphicsUnit.Point)
            Button5.Size = New Size(140, 50)
            Button5.Location = New Point(668, 490)
            Button3.Font = New Font("Esp Vortaro Hungara", 20, FontStyle.Bold Or FontStyle.Regular, GraphicsUnit.Point)
            Button3.Location = New Point(830, 490)
            AantalText.Font = New Font("Esp Vortaro Hungara", 10, FontStyle.Bold Or FontStyle.Regular, GraphicsUnit.Point)
            Me.Size = New Size(905, 593)
            Me.Lijst1.Size = New Size(880, 440)
        End If
    End Sub

    ''' <summary>
    ''' KeyDown fires before KeyPress for the same key, so XYZ tells KeyPress whether a character 8
    ''' came from the Backspace key itself (-1) or from another key (0).
    ''' </summary>
    Private Sub TextWoord_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles TextWoord.KeyDown
        XYZ = 0
        If eventArgs.KeyCode = System.Windows.Forms.Keys.Back Then
            XYZ = -1
        End If
    End Sub

    ''' <summary>
    ''' Runs before TextWoord inserts the character. Setting KeyChar to 0 with Handled swallows the
    ''' key; any other KeyChar is what the box inserts.
    ''' </summary>
    Private Sub TextWoord_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TextWoord.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TextWoord.Focus()
        ' Enter with empty Vorto resets the form. Enter with text runs the search and then falls
        ' into the Select, where 13 is turned into 0 and swallowed.
        If KeyAscii = 13 And Vorto = "" Then
            ZoekKnop.Visible = False
            Opkuisen()
            GoTo EventExitSub
        ElseIf KeyAscii = 13 And Vorto <> "" Then
            ZoekKnop.Visible = False
            Opzoeken()
        End If

        ' Space, * and ? pass unchanged as the markers Opzoeken looks for; every other key goes
        ' through Case Else.
        Select Case KeyAscii
            Case 32 'Ascii kód.
            Case 42 'Ascii kód.
            Case 63 'Ascii kód.
            Case Else
                'Shift-"Enter" -> Unicode = 003
                'Alt Gr-"Insert" -> Unicode = 230
                'Hoofdcijfer-"5" -> Unicode = 120   
                If XYZ = 0 And KeyAscii = 8 Then 'Asc(Chr$(8) = 8
                    KeyAscii = 240 'Backspace zonder ĉĝĥĵŝŭ te Unicode aan te passen.
                ElseIf XYZ And KeyAscii = 8 Then
                    If Len(Vorto) = 0 Then
                        ZoekKnop.Visible = False
                        Opkuisen()
                        GoTo EventExitSub
                    End If
                    Vorto = Mid(Vorto, 1, Len(Vorto) - 1)
                    Exit Sub
                ElseIf KeyAscii = 3 Or KeyAscii = 230 Or KeyAscii = 120 Then
                    KeyAscii = 230
                ElseIf KeyAscii = 7 Or KeyAscii = 248 Or KeyAscii = 121 Then
                    KeyAscii = 248
                ElseIf KeyAscii = 10 Or KeyAscii = 229 Or KeyAscii = 119 Then
                    KeyAscii = 229
                ElseIf KeyAscii = 19 Or KeyAscii = 254 Or KeyAscii = 113 Then
                    KeyAscii = 254
                ElseIf KeyAscii = 21 Or KeyAscii = 253 Then
                    KeyAscii = 253
                ElseIf KeyAscii = 32 And Len(TextWoord.Text) <> 0 Then
                ElseIf KeyAscii = 45 And Len(TextWoord.Text) <> 0 Then
                ElseIf KeyAscii = 13 Or KeyAscii < 65 Or KeyAscii > 122 Then
                    KeyAscii = 0
                    GoTo EventExitSub
                ElseIf KeyAscii > 90 And KeyAscii < 97 Then
                    KeyAscii = 0
                    GoTo EventExitSub
                End If
        End Select

        ' KeyPress comes before insertion, so the old text plus the new character is appended at
        ' the end, wherever the caret is.
        Vorto = TextWoord.Text & Chr(KeyAscii)
        If Vorto <> "" Then
            ZoekKnop.Visible = True
        End If
EventExitSub:
        ' Enter with empty Vorto reaches this point still as 13 and is not marked handled.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    ''' <summary>
    ''' X is zeroed here and raised once per added row by SchermOpvullen, so the count shown in
    ''' AantalText covers just this search.
    ''' </summary>
    Public Sub Opzoeken()
        Dim J, k As Integer
        Dim Positie As Integer
        Dim BeginVan, EindVan As Object
        A = 0
        X = 0
        BL = 0
        TextVolledigWoord.Visible = False
        Lijst1.Visible = True
        If Vorto = "" Then TextWoord.Focus() : Exit Sub 'Zoekveld leeg.
        ' A counts the pattern kinds present: a ?, a *, a leading space. Two or more, e.g. "k?t*"
        ' giving 2, is rejected. These checks read Vorto as KeyPress built it; it is reloaded from
        ' TextWoord.Text only afterwards.
        If InStr(Vorto, "?") <> 0 Then A = A + 1
        If InStr(Vorto, "*") <> 0 Then A = A + 1
        If Mid(Vorto, 1, 1) = " " Then A = A + 1
        If A >= 2 Then
            MsgBox("Dzsóker nem használható!!!", MsgBoxStyle.OkOnly, "Hiba…")
            TextWoord.Text = ""
            Vorto = ""
            ZoekKnop.Visible = False
            AnderWoordKnop.Visible = True
            Exit Sub
        End If
        Me.Lijst1.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Lijst1.Rows.Clear()
        Vorto = TextWoord.Text
        ZoekVorto = Vorto
        Vorto = LCase(Vorto)
        ' Order matters: leading space, then * at position 1, then * elsewhere, then no ?, then ?
        ' at position 1, else a later ?. Only the first * or ? is a wildcard; any later one is
        ' compared as a literal character.
        If Mid(Vorto, 1, 1) = " " Then GoTo Quest3
        If InStr(Vorto, "*") = 1 Then GoTo Quest2
        If InStr(Vorto, "*") <> 0 Then GoTo Quest5
        If InStr(Vorto, "?") = 0 Then GoTo Quest6
        If InStr(Vorto, "?") = 1 Then GoTo Quest1
        If InStr(Vorto, "?") <> 1 Then GoTo Quest4
Quest3: 'Begin.
        ' Exact lookup: " kato" gives NVorto "kato", and only rows whose Woord equals it are
        ' listed.
        NVorto = Mid(Vorto, 2, Len(Vorto) - 1)
        ' Only the table for the first character is loaded.
        Letter = TabelVan(NVorto)
        TabelOpstellen()
        For J = 1 To N
            If Woord(J) = NVorto Then
                ' Gegevens is the part of Tekst(J) after its first "y": for "abcydef", XY is 4 and
                ' Gegevens is "def". Without a "y", XY is 0 and the whole text is kept.
                XY = InStr(Tekst(J), "y") 'Teksten van het gezochte woord plaatsen.
                Gegevens = Mid(Tekst(J), XY + 1, Len(Tekst(J)))
                SchermOpvullen()
                Lijst1.Rows.Add(Woord(J), Gegevens)
            End If
        Next J
        GoTo Ready
Quest1: 'Einde.
        ' "?ato" gives NVorto "ato". "kato" has it at position 2 and length 4 like the pattern, so
        ' it is listed; unlike the leading-space search, all 28 L(k) tables are scanned.
        NVorto = Mid(Vorto, 2, Len(Vorto) - 1)
        For k = 1 To 28 'Alle letters doorgaan.
            Letter = L(k)
            TabelOpstellen()
            For J = 1 To N
                If InStr(Woord(J), NVorto) = 2 Then
                    If Len(Woord(J)) = Len(Vorto) Then 'Jeulen afvangen.
                        XY = InStr(Tekst(J), "y") 'Teksten van het gezochte woord ophalen.
                        Gegevens = Mid(Tekst(J), XY + 1, Len(Tekst(J)))
                        SchermOpvullen()
                        Lijst1.Rows.Add(Woord(J), Gegevens)
                    End If
                End If
            Next J
        Next k
        GoTo Ready
Quest4: 'Middeldeel.
        BeginVan = ""
        EindVan = ""
        Positie = InStr(Vorto, "?")
        ' Example "ka?o": Positie 3, BeginVan "ka", EindVan "o".
        BeginVan = Mid(Vorto, 1, Positie - 1) 'Deel voor het vraagteken.
        EindVan = Mid(Vorto, Positie + 1, Len(Vorto)) 'Deel m. het vraagteken en na.
        For k = 1 To 28 'Alle letters doorgaan.
            Letter = L(k)
            TabelOpstellen()
            For J = 1 To N
                ' The part before the ? begins the word and the ? is one letter, so the word is
                ' as long as the pattern: "k?to" gives kato, not katoj.
                If InStr(Woord(J), BeginVan) = 1 And Len(Woord(J)) = Len(Vorto) Then
                    ' Len(BeginVan) + 2 skips the one character under the ?. For "kato", Mid from
                    ' 4 for 1 character gives "o", so it matches.
                    If Mid(Woord(J), Len(BeginVan) + 2, Len(EindVan)) = EindVan Then
                        XY = InStr(Tekst(J), "y") 'Gehele rij m. de letter y erin.
                        Gegevens = Mid(Tekst(J), XY + 1, Len(Tekst(J)))
                        SchermOpvullen()
                        Lijst1.Rows.Add(Woord(J), Gegevens)
                    End If
                End If
            Next J
        Next k
        GoTo Ready
Quest2: 'Begin.
        BeginVan = ""
        EindVan = ""
        ' Only the tail is checked: "*to" gives EindVan "to", and "kato" with LE 4 gives Mid from
        ' 3 for 2, which is "to".
        NVorto = Mid(Vorto, 2, Len(Vorto) - 1)
        EindVan = NVorto
        For k = 1 To 28
            Letter = L(k)
            TabelOpstellen()
            For J = 1 To N
                LE = Len(Woord(J))
                ' An empty Woord ends the scan of the current table at once, skipping any entries
                ' after it up to N.
                If LE = 0 Then Exit For
                If Len(Woord(J)) >= Len(EindVan) Then
                    If Mid(Woord(J), LE - Len(EindVan) + 1, Len(EindVan)) = EindVan Then  'Woord invullen.
                        XY = InStr(Tekst(J), "y")
                        Gegevens = Mid(Tekst(J), XY + 1, Len(Tekst(J)))
                        SchermOpvullen()
                        Lijst1.Rows.Add(Woord(J), Gegevens)
                    End If
                End If
            Next J
        Next k
        GoTo Ready
Quest5: 'Doordeel.
        BeginVan = ""
        EindVan = ""
        Positie = InStr(Vorto, "*")
        BeginVan = Mid(Vorto, 1, Positie - 1) 'Deel voor de *.
        EindVan = Mid(Vorto, Positie + 1, Len(Vorto)) 'Deel m. de *, en na.
        For k = 1 To 28
            Letter = L(k)
            TabelOpstellen()
            For J = 1 To N
                ' The * may match an empty middle: "ka*o" accepts both "kato" and "kao". The head
                ' and the tail do not overlap: "kat*to" does not accept "kato".
                If InStr(Woord(J), BeginVan) = 1 Then 'Ddeel voor de * m.
                    ' With "ka*", EindVan is empty, so the first test demands a word longer than
                    ' "ka": "ka" itself is not listed, "kato" is.
                    If Len(Woord(J)) > Len(BeginVan) And Len(Woord(J)) >= Len(BeginVan) + Len(EindVan) Then
                        If Mid(Woord(J), Len(Woord(J)) - Len(EindVan) + 1, Len(EindVan)) = EindVan Then 'Deel na de *.
                            XY = InStr(Tekst(J), "y")
                            Gegevens = Mid(Tekst(J), XY + 1, Len(Tekst(J)))
                            SchermOpvullen()
                            Lijst1.Rows.Add(Woord(J), Gegevens)
                        End If
                    End If
                End If
            Next J
        Next k
        GoTo Ready
Quest6: 'Geheel woord.
        ' No wildcard: any Woord containing Vorto anywhere is listed, so "at" finds "kato" as well
        ' as "ato".
        For k = 1 To 28 'Alle letters doorgaan.
            Letter = L(k)
            TabelOpstellen()
            FileClose(1) 'Sluiten.
            For J = 1 To N
                If InStr(Woord(J), Vorto) <> 0 Then
                    XY = InStr(Tekst(J), "y")
                    Gegevens = Mid(Tekst(J), XY + 1, Len(Tekst(J)))
                    SchermOpvullen()
                    Lijst1.Rows.Add(Woord(J), Gegevens)
                End If
            Next J
        Next k
Ready:
        ' Str puts a leading space before a non-negative X. Vorto here is the lowercased pattern;
        ' the typed form was kept in ZoekVorto.
        AantalText.Text = "A lista " & Str(X) & "x tartalmazza a(z) '" & Vorto & "' karaktersort "
        ZoekKnop.Visible = False
        AnderWoordKnop.Visible = True
        Me.Lijst1.Cursor = System.Windows.Forms.Cursors.Default
        ' Test receives this fixed string after every search and is cleared again by Opkuisen.
        Test.Text = "ABCÆDEFGØHÐIJÅKLMNOPRSÞTUÝVZ"

    End Sub

    ''' <summary>
    ''' Called once per hit just before Lijst1.Rows.Add, so its changes to the shared Gegevens are
    ''' what the row shows. Each "xz" is overwritten in place by "//" with the length unchanged,
    ''' e.g. "axzb" becomes "a//b".
    ''' </summary>
    Sub SchermOpvullen()
        Dim ZC As Object
        For ZC = 1 To Len(RTrim(Gegevens))
            If Mid(Gegevens, ZC, 2) = "xz" Then Mid(Gegevens, ZC, 2) = "//"
        Next ZC
        X = X + 1
    End Sub

    Private Sub ZoekKnop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZoekKnop.Click
        ' The wait cursor stays on the button for the whole search, while Opzoeken sets its own on
        ' Lijst1.
        If Vorto = "" Then TextWoord.Focus() : Exit Sub
        Me.ZoekKnop.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Opzoeken()
        Me.ZoekKnop.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub AnderWoordKnop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnderWoordKnop.Click
        Opkuisen()
    End Sub

    ''' <summary>
    ''' Button5 and Button6 swap visibility so only one shows at a time: Button5 opens Toetsen with
    ''' TextSubst highlighted, Button6 closes it.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Button6.Visible = False
        Button5.Visible = True
        Toetsen.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Button6.Visible = True
        Button5.Visible = False

        Toetsen.TextSubst.BackColor = Color.LightGreen

        Toetsen.Show()
    End Sub

    ''' <summary>
    ''' Each of these click handlers only resets the form through Opkuisen, discarding the current
    ''' results.
    ''' </summary>
    Private Sub Lijst_MouseClick1(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Opkuisen()
    End Sub

    Private Sub Eraro_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Opkuisen()
    End Sub

    Private Sub Lijst_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Opkuisen()
    End Sub

    Private Sub TextBox2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Opkuisen()
    End Sub

    ''' <summary>
    ''' Reverses the display Opzoeken sets up and empties Vorto, so ZoekKnop only refocuses
    ''' TextWoord until a new key is typed.
    ''' </summary>
    Sub Opkuisen()
        ZoekKnop.Visible = True
        AnderWoordKnop.Visible = False
        TextVolledigWoord.Visible = True
        TextWoord.Text = ""
        Vorto = ""
        AantalText.Text = ""
        Lijst1.Visible = False
        TextWoord.Visible = True
        TextWoord.Clear()
        Test.Clear()
        AantalText.Clear()
        Lijst1.Rows.Clear()
        TextWoord.Focus()
    End Sub

    Private Sub Lijst_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Opkuisen()
    End Sub

    Private Sub TextVolledigWoord_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextVolledigWoord.MouseClick
        Opkuisen()
    End Sub

    ''' <summary>
    ''' Clicking the count line after a search clears the results and the count.
    ''' </summary>
    Private Sub AantalText_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AantalText.MouseClick
        Opkuisen()
    End Sub
End Class
