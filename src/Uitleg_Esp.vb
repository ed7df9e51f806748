Option Explicit On
Public Class Uitleg_Esp
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Leaving resets YY to 0 (Load set it to -1), closes this form and the Toetsen helper
        ' form, and shows the Esperanto form again.
        YY = 0
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
        Toetsen.Close()
        Esperanto.Show()
    End Sub

    Private Sub Uitleg_Esp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Load leaves the form in the input view that Opkuisen sets up, with YY at -1 until a
        ' search or OK resets it to 0.
        Letters()
        Opkuisen()
        YY = -1
        ' Only when BLD equals 1.4 is the larger layout applied: a bigger form and grid, 28-pixel
        ' rows, and the Esp Vortaro Hungara font on the boxes, grid and buttons.
        If BLD = 1.4 Then
            Me.Size = New Size(910, 593)
            Lijst.Size = New Size(880, 440)
            TextWoord.Font = New Font("Esp Vortaro Hungara", 10, FontStyle.Bold, GraphicsUnit.Point, 1)
            AantalText.Font = New Font("Esp Vortaro Hungara", 10, FontStyle.Bold, GraphicsUnit.Point, 1)
            AantalText.Location = New Point(70, 490)
            Test.Font = New Font("Esp Vortaro Hungara", 10, FontStyle.Bold, GraphicsUnit.Point, 1)
            Test.Location = New Point(450, 8)
            Lijst.RowTemplate.Height = 28
            Lijst.AlternatingRowsDefaultCellStyle.Font = New Font("Esp Vortaro Hungara", 10, FontStyle.Bold)
            Lijst.RowsDefaultCellStyle.Font = New Font("Esp Vortaro Hungara", 10, FontStyle.Bold)
            Lijst.Columns(1).DefaultCellStyle.Font = New Font("Esp Vortaro Hungara", 10, FontStyle.Bold)
            AnderWoordKnop.Font = New Font("Esp Vortaro Hungara", 20, FontStyle.Bold, GraphicsUnit.Point, 1)
            ZoekKnop.Font = New Font("Esp Vortaro Hungara", 20, FontStyle.Bold, GraphicsUnit.Point, 1)
            ' Both buttons share one spot; Opkuisen and Opzoeken each leave only one of them
            ' visible.
            AnderWoordKnop.Location = New Point(10, 490)
            ZoekKnop.Location = New Point(10, 490)
            TextVolledigWoord.Font = New Font("Esp Vortaro Hungara", 10, FontStyle.Bold, GraphicsUnit.Point, 1)
            Button5.Font = New Font("Esp Vortaro Hungara", 10, FontStyle.Bold, GraphicsUnit.Point, 1)
            OK_Button.Font = New Font("Esp Vortaro Hungara", 20, FontStyle.Bold, GraphicsUnit.Point, 1)
            OK_Button.Location = New Point(830, 490)
            Button5.Size = New Size(140, 50)
            Button5.Location = New Point(668, 490)

        End If
    End Sub


    Private Sub TextWoord_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles TextWoord.KeyDown
        ' KeyDown fires before KeyPress, so XYZ tells KeyPress whether a character 8 came from the
        ' real Backspace key (-1) or from Ctrl+H (0).
        XYZ = 0
        If eventArgs.KeyCode = Keys.Back Then XYZ = -1  '  Backspace-toets van de EINGEVOERDE Tekst
    End Sub

    Private Sub TextWoord_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TextWoord.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        TextWoord.Focus()
        ' Enter on an empty word only resets the view; Enter with a word runs the search.
        If KeyAscii = 13 And Vorto = "" Then
            ZoekKnop.Visible = False
            Opkuisen()
            eventArgs.KeyChar = Chr(KeyAscii)
            If KeyAscii = 0 Then
                eventArgs.Handled = True
            End If
            Exit Sub
        ElseIf KeyAscii = 13 And Vorto <> "" Then
            ZoekKnop.Visible = False
            Opzoeken()
            ' The Enter is not typed: Vorto and the box keep the word searched for.
            eventArgs.Handled = True
            Exit Sub
        End If

        ' Ctrl+letter keys arrive as control codes (Ctrl+U = 21, Ctrl+C = 3, Ctrl+G = 7, Ctrl+H =
        ' 8, Ctrl+J = 10, Ctrl+S = 19); each is mapped to a fixed code from 229 to 254, and typing
        ' that code directly gives the same result.
        If KeyAscii = 21 Or KeyAscii = 253 Then
            KeyAscii = 253
        ElseIf KeyAscii = 3 Or KeyAscii = 230 Then
            KeyAscii = 230
        ElseIf KeyAscii = 7 Or KeyAscii = 248 Then
            KeyAscii = 248
        ElseIf (XYZ = 0) And (KeyAscii = 8) Then
            KeyAscii = 240
        ElseIf (XYZ) And (KeyAscii = 8) Then
            If Len(Vorto) = 0 Then
                ZoekKnop.Visible = False
                Opkuisen()
                eventArgs.KeyChar = Chr(KeyAscii)
                If KeyAscii = 0 Then
                    eventArgs.Handled = True
                End If
                Exit Sub
            Else
                Vorto = Mid(Vorto, 1, Len(Vorto) - 1) '  Backspace-toets van de OPGEGEVEN Tekst
                Exit Sub
            End If
        ElseIf KeyAscii = 10 Or KeyAscii = 229 Then
            KeyAscii = 229

        ElseIf KeyAscii = 19 Or KeyAscii = 254 Then
            KeyAscii = 254

        End If
        ' Vorto is rebuilt as the box text plus the mapped character, which assumes typing at the
        ' end: text "ab" plus Ctrl+C gives "ab" & Chr(230).
        Vorto = TextWoord.Text + Chr(KeyAscii)

        If Vorto <> "" Then ZoekKnop.Visible = True

        ' Replacing KeyChar makes the box insert the mapped character instead of the control code,
        ' so the box again matches Vorto.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' Searches the 28 letter tables for lines containing Vorto (case-sensitive InStr), adds one
    ''' grid row per matching line and reports the count.
    ''' </summary>
    Sub Opzoeken()

        XY = 0 : YY = 0
        TextVolledigWoord.Visible = False
        Lijst.Visible = True
        ZoekKnop.Visible = False
        AnderWoordKnop.Visible = False
        Vorto = TextWoord.Text
        If Vorto = "" Then Exit Sub
        Lijst.Rows.Clear()
        Dim I As Integer
        For I = 1 To 28

            Letter = L(I)
            Dim K As Integer
            TabelOpstellen()
            ' Tekst(1) to Tekst(N) are the lines left by TabelOpstellen for the current Letter; a
            ' match anywhere in the line, headword included, counts.
            For K = 1 To N
                If InStr(Tekst(K), Vorto) Then
                    ' The first "y" splits the line: for "abcydef", XY = 4, Woord(K) = "abc" and
                    ' Gegevens = "def".
                    XY = InStr(Tekst(K), "y")  ' positie waarop "y" staat in de tekstlijn, variabele gecreëerd.
                    Gegevens = Mid(Tekst(K), XY + 1, Len(Tekst(K)))
                    Woord(K) = Mid(Tekst(K), 1, XY - 1)
                    SchermOpvullen()
                    Lijst.Rows.Add(Woord(K), Gegevens)

                End If
            Next K
        Next I
        ' YY counts matching lines, one per SchermOpvullen call, not occurrences; Str puts a space
        ' before the number.
        AantalText.Text = "A szótár " & Str(YY) & "x tartalmazza a(z) '" & Vorto & "' címkét"

        Test.Text = "ABCÆDEFGØHÐIJÅKLMNOPRSÞTUÝVZ"
        ZoekKnop.Visible = False
        AnderWoordKnop.Visible = True
        Lijst.Cursor = Cursors.Default
    End Sub


    Private Sub ZoekKnop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZoekKnop.Click
        ' With nothing typed, the button only returns focus to the input box.
        If Vorto = "" Then  ' Geen letters gekozen
            TextWoord.Focus()
            Exit Sub
        End If
        ZoekKnop.Cursor = Cursors.WaitCursor
        Opzoeken()
        ZoekKnop.Cursor = Cursors.Default
    End Sub

    Private Sub AnderWoordKnop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnderWoordKnop.Click

        Opkuisen()
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Button6.Visible = False
        Button5.Visible = True
        Toetsen.Close()

    End Sub


    ''' <summary>
    ''' Button5 and Button6 swap visibility: Button5 opens the Toetsen helper form with its
    ''' TextSubst box highlighted, and Button6 closes it.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Button6.Visible = True
        Button5.Visible = False
        Toetsen.TextSubst.BackColor = Color.LightGreen
        Toetsen.Show()
    End Sub

    ''' <summary>
    ''' Vorto is emptied before TextWoord.Clear(), so the TextChanged handler copies an empty string
    ''' back rather than the old word.
    ''' </summary>
    Sub Opkuisen()
        ZoekKnop.Visible = True
        Lijst.Visible = False
        TextVolledigWoord.Visible = True
        TextWoord.Visible = True
        AnderWoordKnop.Visible = False
        Vorto = "" : AantalText.Text = "" : TextWoord.Clear() : Test.Clear() : Lijst.Rows.Clear()
        TextWoord.Focus()
        Exit Sub

    End Sub
    Private Sub Lijst_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Opkuisen()
    End Sub

    Private Sub Lijst_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Opkuisen()
    End Sub

    ''' <summary>
    ''' Keeps the box equal to Vorto, so any edit not already made to Vorto is undone; KeyPress and
    ''' Opkuisen update Vorto before the box changes.
    ''' </summary>
    Private Sub TextWoord_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextWoord.TextChanged
        TextWoord.Text = Vorto
    End Sub

    ''' <summary>
    ''' Uppercases each non-overlapping occurrence of Vorto in Gegevens, turns each "xz" into "//",
    ''' and adds one to YY.
    ''' </summary>
    Sub SchermOpvullen()
        Dim I As Integer
        Dim J As Integer
        Dim Vanaf As Integer = 1
        Do
            ' With Gegevens "ab ab" and Vorto "ab": C = 1 gives "AB ab" and Vanaf = 3, then C = 4
            ' gives "AB AB", then C = 0 ends the loop. Moving Vanaf past the match keeps the loop
            ' finite when uppercasing changes nothing, as with digits.
            C = InStr(Vanaf, Gegevens, Vorto)
            ' Each pass rewrites a longer prefix of the match, and the last pass covers all of it;
            ' the Mid statement keeps the string length, so positions stay valid.
            For I = 1 To Len(Vorto)
                If C = 0 Then Exit For
                Mid(Gegevens, C, I) = UCase(Mid(Gegevens, C, I))
            Next I
            If C <> 0 Then Vanaf = C + Len(Vorto)
        Loop While C <> 0
        ' RTrim stops the scan before trailing spaces, and the same-length replacement keeps J
        ' aligned.
        For J = 1 To Len(RTrim(Gegevens))
            If Mid(Gegevens, J, 2) = "xz" Then Mid(Gegevens, J, 2) = "//"
        Next J
        YY = YY + 1
    End Sub

End Class
