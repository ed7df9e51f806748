''' <summary>
''' Shows a help window with three panels listing ways to type the Esperanto letters: substitute
''' letters, Alt code numbers and Ctrl key combinations. Every panel starts light green, and the
''' substitution panel turns pink when the shared flag Toets or YY is set. Both flags are cleared
''' here, so a warning shows only on the load after it was raised.
''' </summary>
Public Class Toetsen

    Private Sub Toetsen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim LFS As Object = LF + LF + LF + LF   ' üres sorok beillesztése
        TextSubst.BackColor = Color.LightGreen
        TextAlt.BackColor = Color.LightGreen
        CtrlText.BackColor = Color.LightGreen
        ' Any nonzero Toets counts as set; resetting it to 0 keeps the next load green.
        If Toets Then
            TextSubst.BackColor = Color.Pink
            Toets = 0
        End If
        If YY <> 0 Then                     ' észreveszi-e a tiltó karaktereket
            TextSubst.BackColor = Color.Pink
            YY = 0
        End If
        ' Only a BLD of exactly 1.4 selects the larger layout; any other value keeps the designer
        ' sizes.
        If BLD = 1.4 Then                   ' nagyobb felbontásnál
            Me.Size = New System.Drawing.Size(743, 430)
            TextSubst.Height = 240
            CtrlText.Height = 240
            TextAlt.Height = 240
            TextBox3.Top = 320
            LFS = LF + LF
        End If
        Dim TextSub As Object = "Az eszperantóban nem" + LF +
                      "használatos betűkkel:"
        Dim TextSb As Object = "  ĉ = x" & LF &
                     "  ĝ = y" & LF &
                     "   ĵ = w" & LF &
                     "  ŝ = q" & LF &
                     "  ĥ = <Ctrl> + h" & LF &
                     "  ŭ = <Ctrl> + u"
        TextSubst.Text = TextSub + LF + LF + LF + LF + TextSb ' üzenet beillesztése

        Dim TextA As Object = "Tartsa lenyomva az" + LF +
                    "Alt-billentyűt, és üsse" + LF +
                    "be az alábbi" + LF +
                    "kódszámot:"
        Dim LFA As Object = LF + LF
        Dim TextAr As Object = " ĉ = <Alt> + 0230" & LF &
                     " ĝ = <Alt>+ 0248" & LF &
                     " ĥ = <Alt> + 0240" & LF &
                     " ĵ  = <Alt> + 0229" & LF &
                     " ŝ = <Alt> + 0254" & LF &
                     " ŭ = <Alt> + 0253"
        TextAlt.Text = TextA + LFA + TextAr

        Dim TextC As Object = "Tartsa lenyomva az" + LF +
        "Ctrl-billentyűt, és üsse" + LF +
        "be az alábbi betűt:"
        Dim TextCtr As Object = " ĉ = <Ctrl> + c" & LF &
                      " ĝ = <Ctrl>+ g" & LF &
                      " ĥ = <Ctrl> + h" & LF &
                      " ĵ  = <Ctrl> + j" & LF &
                      " ŝ = <Ctrl> + s" & LF &
                      " ŭ = <Ctrl> + u"
        Dim LFC As Object = LF + LF + LF
        CtrlText.Text = TextC + LFC + TextCtr
    End Sub
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()                                                  ' becsukja az ablakot
    End Sub
End Class
