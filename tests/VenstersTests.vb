''' <summary>
''' One test for each window's job, on the shipped letter tables.
''' </summary>
Public Class VenstersTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets a fresh main window, whose Load sets LF and BLD again and rereads XX.TXT.
    ''' </summary>
    Private ReadOnly E As Esperanto = Hoofdvenster()

    Public Sub Dispose() Implements IDisposable.Dispose
        E.Dispose()
    End Sub

    <Fact>
    Public Sub StartZetRegeleindeEnSchaal()
        Assert.Equal(vbCrLf, LF)
        ' BLD is DpiX/96 rounded to one decimal, so 1.0 holds only at 96 dpi; 120 dpi gives 1.25,
        ' which rounds to 1.2.
        Assert.Equal(1.0, BLD)
    End Sub

    <Fact>
    Public Sub ZoekvensterDichtBrengtHoofdvensterTerug()
        ' Closing List_Esp raises FormClosed, whose handler from Zoekvenster shows the hidden main
        ' window again.
        E.ListKnop.PerformClick()
        Assert.False(E.Visible)
        Application.OpenForms.OfType(Of List_Esp)().Single().Close()
        Assert.True(E.Visible)
    End Sub

    <Fact>
    Public Sub SzovegZoektInDeTekstenInHoofdletters()
        Using F As New Uitleg_Esp()
            F.Show()
            Vorto = "macs"
            F.TextWoord.Text = "macs"
            ' Enter is typed twice; the search text must stay as typed and the grid must keep two
            ' rows, not four.
            Getypt(F.TextWoord, ChrW(13))
            Getypt(F.TextWoord, ChrW(13))
            Assert.Equal({"macs", "macs"}, {Vorto, F.TextWoord.Text})
            Assert.Equal({"kato ", "katoj "}, Kolom(F.Lijst, 0))
            ' Headwords carry a trailing space, and each entry shows the found text in capitals.
            Assert.Equal({" MACSka [áll] // kateto: kiscica", " MACSkák [áll]"}, Kolom(F.Lijst, 1))
            Assert.Equal("A szótár  2x tartalmazza a(z) 'macs' címkét", F.AantalText.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CimkekTonenDeWoordenVanEenCimke()
        Using F As New Vignet_Esp()
            F.Show()
            F.TextBox2.Text = "2"
            F.Lijst1.SelectedIndex = 1
            ' æevalo falls between the b and f words, so the order is the dictionary's, not that
            ' of the character codes.
            Assert.Equal({"bovido", "bovo", "æevalo", "fiþo", "hundo", "kato", "katoj", "zebro"}, Kolom(F.Lijst, 0))
            Assert.Equal(" marha [áll]", Kolom(F.Lijst, 1)(1))
            Assert.Equal("A szótár  8x tartalmazza a(z) [áll]" & vbTab & "állattan (zoologio) címkét", F.AantalText.Text)
            Assert.Equal(38, F.Lijst.RowTemplate.Height)
        End Using
    End Sub

    <Fact>
    Public Sub CimkeVanAchtTekensWordtHeelGezocht()
        Using F As New Vignet_Esp()
            F.Show()
            ' The label at index 5 has a space inside it and is searched as a whole, which finds
            ' nothing.
            F.Lijst1.SelectedIndex = 5
            Assert.Empty(Kolom(F.Lijst, 0))
            Assert.StartsWith("A szótár  0x tartalmazza a(z) [átv is]", F.AantalText.Text)
        End Using
    End Sub

    ''' <summary>
    ''' The record that Betűméret's OK writes to XX.TXT for the size that Optie picks, the count box
    ''' left empty.
    ''' </summary>
    Private Function Bewaard(ByVal Optie As Func(Of Litergrando, RadioButton)) As RecordIndex1
        ' XX.TXT is deleted before and after, so no earlier record is read and later tests start
        ' without the file.
        GeenXX()
        Using F As New Litergrando()
            F.Show()
            Optie(F).Checked = True
            F.OK_Button.PerformClick()
        End Using
        FileOpen(1, "XX.TXT", OpenMode.Random)
        ' Assigning to the function name makes the record read from XX.TXT the result.
        FileGet(1, Bewaard, 1)
        FileClose(1)
        GeenXX()
    End Function

    <Fact>
    Public Sub BetumeretSchrijftPuntEnFWInXX()
        Dim R As RecordIndex1 = Bewaard(Function(F) F.Option14)
        Assert.Equal(24S, R.FW)
        Assert.Equal(14.0, R.Punt)
        ' The word count also depends on the scale: at 1.2 the 12-point option gives 23. BLD is
        ' not restored here, because the next test's main window sets it again.
        BLD = 1.2
        Assert.Equal(23S, Bewaard(Function(F) F.Option12).FW)
    End Sub

    <Fact>
    Public Sub SugoWisseltZijnDriePaginas()
        Using F As New Hilfe()
            F.Show()
            ' Each button shows one page and hides the other two, and Button1 brings back the
            ' first page.
            Dim Pagina = Function() {F.TextBox1b.Visible, F.TextBox2a.Visible, F.TextBox3.Visible}
            Assert.Equal({True, False, False}, Pagina())
            F.Button2.PerformClick()
            Assert.Equal({False, True, False}, Pagina())
            F.Button3.PerformClick()
            Assert.Equal({False, False, True}, Pagina())
            F.Button1.PerformClick()
            Assert.Equal({True, False, False}, Pagina())
            Assert.Contains(vbCrLf & "2. Keresés a szólistában (lista-gomb)" & vbCrLf, F.TextBox1b.Text)
        End Using
    End Sub

    <Fact>
    Public Sub KepzokTablazataiParokban()
        Using V As New Voorvoegsel(), A As New Achtervoegsels()
            V.Show()
            A.Show()
            Dim Tellen As New List(Of Integer)
            For Each Tabel In {V.DataGridView1, A.DataGridView1}
                ' The placeholder new row is left out, so the counts are 32 and 80. Entries come
                ' in pairs whose second row is blank in the first two cells, with the meaning
                ' below, as kvarono over negyed.
                Dim Rijen = Tabel.Rows.Cast(Of DataGridViewRow)().Where(Function(R) Not R.IsNewRow).ToList()
                Tellen.Add(Rijen.Count)
                For R = 1 To Rijen.Count - 1 Step 2
                    Assert.Equal({"", ""}, {Rijen(R).Cells(0).Value, Rijen(R).Cells(1).Value})
                Next
            Next
            Assert.Equal({32, 80}, Tellen)
            Assert.Equal({"bo~", " ~aĉ~"}, {V.DataGridView1.Rows(0).Cells(0).Value, A.DataGridView1.Rows(0).Cells(0).Value})
            Dim Kvarono As Integer = A.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(R) R.Cells(3).Value = "kvarono").Index
            Assert.Equal("negyed", A.DataGridView1.Rows(Kvarono + 1).Cells(3).Value)
        End Using
    End Sub

    <Fact>
    Public Sub BetukVulDrieVakkenRegelPerRegel()
        Using F As New Toetsen()
            F.Show()
            Assert.Equal({"Az eszperantóban nem", "használatos betűkkel:", "", "", "", "  ĉ = x"}, F.TextSubst.Lines.Take(6))
            Assert.Equal({"kódszámot:", "", " ĉ = <Alt> + 0230"}, F.TextAlt.Lines.Skip(3).Take(3))
            Assert.Equal({"be az alábbi betűt:", "", "", " ĉ = <Ctrl> + c"}, F.CtrlText.Lines.Skip(2).Take(4))
        End Using
    End Sub
End Class
