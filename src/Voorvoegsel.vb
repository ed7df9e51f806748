''' <summary>
''' Shows a four-column table of Esperanto prefixes, each with its Hungarian meaning and sample
''' words. The Load handler first resizes the form, grid, columns and button when BLD is 1.4, then
''' fills the grid row by row. The button click only closes the form with an OK result.
''' </summary>
Public Class Voorvoegsel

    Private Sub Voorvoegsel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If BLD = 1.2 Then

        End If
        ' When BLD is 1.4, the form and grid are enlarged. The four column widths add up to 765
        ' (85+370+140+170), which fits inside the 793-wide grid. The button ends at 787 (715+72),
        ' inside the 800-wide form.
        If BLD = 1.4 Then
            Me.Size = New Size(800, 546)
            DataGridView1.Size = New Size(793, 424)
            Me.DataGridView1.RowTemplate.Height = 35
            DataGridView1.Columns(0).Width = 85
            DataGridView1.Columns(1).Width = 370
            DataGridView1.Columns(2).Width = 140
            DataGridView1.Columns(3).Width = 170

            Button2.Size = New Size(72, 60)
            Button2.Location = New Point(715, 436)
        End If

        ' Values fill columns 0 to 3 by position: prefix, meaning, example root, derived word.
        ' Each such row is followed by a row with the first two cells blank that gives the
        ' Hungarian for the root and the derived word. A blank prefix cell marks the row as
        ' belonging to the prefix above.
        Me.DataGridView1.Rows.Add("bo~", "házasság révén rokon, sógor~", "frato", "bofrato")
        Me.DataGridView1.Rows.Add("", "", "testvér", "sógor")
        Me.DataGridView1.Rows.Add("ĉef~", "fő~, vezér~, ~főnök", "direktoro", "ĉefdirektoro")
        Me.DataGridView1.Rows.Add("", "", "igazgató", "főigazgató")
        Me.DataGridView1.Rows.Add("dis~", "szét~, széjjel~", "tiri", "distiri")
        Me.DataGridView1.Rows.Add("", "", "húz", "széthúz")
        Me.DataGridView1.Rows.Add("ek~", "kezdés, pillanatyi cselekvés", "iri", "ekiri")
        Me.DataGridView1.Rows.Add("", "", "megy", "elindul")

        ' Some prefixes, such as this one, have two example pairs. The second pair also leaves its
        ' first two cells blank.
        Me.DataGridView1.Rows.Add("eks~", "volt, ex~, kasztrált", "edzo", "eksedzo")
        Me.DataGridView1.Rows.Add("", "", "férj", "volt férj")
        Me.DataGridView1.Rows.Add("", "", "bovo", "eksbovo")
        Me.DataGridView1.Rows.Add("", "", "marha", "ökör")

        Me.DataGridView1.Rows.Add("fi~", "erkölcsileg rossz", "virino", "fivirino")
        Me.DataGridView1.Rows.Add("", "", "nő", "züllött nő")

        Me.DataGridView1.Rows.Add("for~", "el~, távolodás, távolítás", "veturi", "forveturi")
        Me.DataGridView1.Rows.Add("", "", "utazik", "elutazik")
        Me.DataGridView1.Rows.Add("ge~", "mindkét nemhez tartozó", "patro", "gepatroj")
        Me.DataGridView1.Rows.Add("", "", "apa", "szülők")

        Me.DataGridView1.Rows.Add("mal~", "ellentét", "bela", "malbela")
        Me.DataGridView1.Rows.Add("", "", "szép", "csúnya")
        Me.DataGridView1.Rows.Add("mis~", "félre~, helytelen, téves", "kompreni", "miskompreni")
        Me.DataGridView1.Rows.Add("", "", "ért", "félreért")

        Me.DataGridView1.Rows.Add("pra~", "ős~, déd~", "homo", "prahomo")
        Me.DataGridView1.Rows.Add("", "", "ember", "ősember")
        Me.DataGridView1.Rows.Add("", "", "nepo", "pranepo")
        Me.DataGridView1.Rows.Add("", "", "unoka", "dédunoka")

        Me.DataGridView1.Rows.Add("re~", "újra~, vissza~", "vidi", "revidi")
        Me.DataGridView1.Rows.Add("", "", "lát", "viszontlát")
        Me.DataGridView1.Rows.Add("", "", "veni", "reveni")
        Me.DataGridView1.Rows.Add("", "", "jön", "visszajön")

        Me.DataGridView1.Rows.Add("retro~", "hátra~, visszafelé", "iri", "retroiri")
        Me.DataGridView1.Rows.Add("", "", "megy", "hátrál")

    End Sub

    ''' <summary>
    ''' Setting DialogResult to OK before closing means a caller that opened the form with
    ''' ShowDialog gets OK back.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
