''' <summary>
''' The main window's headword lookup and its list, sized by Litergrando.
''' </summary>
Public Class HoofdvensterTests
    Implements IDisposable

    Private E As Esperanto = Hoofdvenster()

    Public Sub Dispose() Implements IDisposable.Dispose
        E.Dispose()
        GeenXX()
    End Sub

    <Fact>
    Public Sub OpzoekenToontUitlegEnFWWoordenInPunt()
        Punt = 8.0!
        FW = 2
        E.TextWoord.Text = "Kat"
        Getypt(E.TextWoord, ChrW(13))
        Assert.Equal(" macska [áll] // kateto: kiscica", E.TextVolledigWoord.Text)
        Assert.Equal({"kato", "katoj"}, E.Lijst.Items.Cast(Of String)())
        Assert.Equal(8.0!, E.Lijst.Font.SizeInPoints)
        E.Lijst.SelectedIndex = 1
        Assert.Equal(" macskák [áll]", E.TextVolledigWoord.Text)
        E.AnderWoordKnop.PerformClick()
        Assert.Equal({"", "", "0"}, {E.TextWoord.Text, E.TextVolledigWoord.Text, CStr(E.Lijst.Items.Count)})
        Assert.Equal("ý", Getypt(E.TextWoord, ChrW(21)))
    End Sub

    <Fact>
    Public Sub GeenHoofdwoordBegintZo()
        For Each Titel As String In {"kz", "*a"}
            E.TextWoord.Text = Titel
            E.Opzoeken()
            Assert.Equal("A szótárban nincs '" & Titel & "' kezdetű címszó.", E.TextVolledigWoord.Text)
            Assert.Empty(E.Lijst.Items)
        Next
    End Sub

    ''' <summary>
    ''' Betűméret is opened by its button and its OK pressed once it shows: a count of "abc" and
    ''' then one of "-5" keep the chosen size's 29 words, and 29 is written. A -5 that an XX.TXT
    ''' already holds is read at the next start and gives 29 words at the lookup.
    ''' </summary>
    <Fact>
    Public Sub WoordenaantalOnderEenGeeftDeBasisrij()
        For Each Aantal As String In {"abc", "-5"}
            Dim Venster As Litergrando = Global.Hungara_Esp.My.MyProject.Forms.Litergrando
            AddHandler Venster.Shown, Sub()
                                          Venster.TextBox3.Text = Aantal
                                          Venster.OK_Button.PerformClick()
                                      End Sub
            E.TextWoord.Text = "ka"
            E.Opzoeken()
            E.LiterKnop.PerformClick()
            Assert.Equal({29, 8}, {FW, E.Lijst.Items.Count})
        Next
        Gegevensindex1 = New RecordIndex1()
        E.Dispose()
        E = Hoofdvenster()
        Assert.Equal(29, FW)
        Gegevensindex1.FW = -5
        FileOpen(1, "XX.TXT", OpenMode.Random)
        FilePut(1, Gegevensindex1, 1)
        FileClose(1)
        E.Dispose()
        E = Hoofdvenster()
        Assert.Equal(-5, FW)
        E.TextWoord.Text = "ka"
        E.Opzoeken()
        Assert.Equal({29, 8}, {FW, E.Lijst.Items.Count})
    End Sub

    <Fact>
    Public Sub StartLeestPuntEnFWVanLitergrando()
        Using F As New Litergrando()
            F.Show()
            F.Option10.Checked = True
            F.OK_Button.PerformClick()
        End Using
        Gegevensindex1 = New RecordIndex1()
        E.Dispose()
        E = Hoofdvenster()
        Assert.Equal({10.0, 37.0}, {CDbl(Punt), CDbl(FW)})
        GeenXX()
        Gegevensindex1 = New RecordIndex1()
        E.Dispose()
        E = Hoofdvenster()
        Assert.Equal({12.0, 29.0}, {CDbl(Punt), CDbl(FW)})
    End Sub
End Class
