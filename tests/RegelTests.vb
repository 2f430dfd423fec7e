''' <summary>
''' The rules the jobs rest on: the key filter, the tick counter, the angle warning and the
''' checks of Start.
''' </summary>
Public Class RegelTests

    <Fact>
    Public Sub TastenfilterDerEingabefelder()
        Dim f = Hauptfenster()
        For Each paar In {Tuple.Create(f.cbSA, f.txtSA), Tuple.Create(f.cbWB, f.txtWB)}
            Dim txt = paar.Item2
            Assert.Equal(Chr(0), Taste(txt, "5"c))
            paar.Item1.Checked = True
            Assert.Equal("5"c, Taste(txt, "5"c))
            Assert.Equal(Chr(0), Taste(txt, "x"c))
            Assert.Equal(Chr(8), Taste(txt, Chr(8)))
            Assert.Equal(Chr(0), Taste(txt, ","c))
            Assert.Equal("0,", txt.Text)
            Assert.Equal(Chr(0), Taste(txt, "."c))
            txt.Text = "3"
            Assert.Equal(","c, Taste(txt, "."c))
        Next
        Assert.Equal(Chr(0), Taste(f.txtHA, "5"c))
        Assert.Equal(Chr(0), Taste(f.txtFA, "5"c))
        Meldungen(Sub() f.txtShiftX.Text = "12")
        Assert.Equal("-"c, Taste(f.txtShiftX, "-"c))
        Meldungen(Sub() f.txtShiftX.Text = "-12")
        Assert.Equal(Chr(0), Taste(f.txtShiftX, "-"c))
        Assert.Equal(Chr(0), Taste(f.txtShiftX, ","c))
        Assert.Equal("7"c, Taste(f.txtShiftX, "7"c))
    End Sub

    <Fact>
    Public Sub HoechstensDreiHaekchen()
        Dim f = Hauptfenster()
        f.cbSA.Checked = True
        f.cbSB.Checked = True
        f.cbWC.Checked = True
        Assert.Equal("3", f.lblZaehler.Text)
        f.cbWA.Checked = True
        Assert.False(f.cbWA.Checked)
        Assert.Equal("3", f.lblZaehler.Text)
        f.cbSB.Checked = False
        Assert.Equal("2", f.lblZaehler.Text)
    End Sub

    <Fact>
    Public Sub WinkelAb180WarntBeimVerlassen()
        Dim f = Hauptfenster()
        For Each txt In {f.txtWA, f.txtWB, f.txtWC}
            txt.Text = "179,9"
            Assert.Empty(Ausloesen(txt, "OnLostFocus"))
            txt.Text = "180"
            Assert.Contains("muß kleiner 180°", Ausloesen(txt, "OnLostFocus").Single())
            txt.Text = ""
        Next
    End Sub

    <Fact>
    Public Sub StartPrueftDieEingaben()
        Dim f = Hauptfenster()
        Assert.Equal("Fehler: Es wurden nur zwei Eingabefelder ausgewählt.", Starte(f, "a", "3", "b", "4").Single())
        f = Hauptfenster()
        Assert.Contains("Keines der 3", Starte(f, "a", "3", "b", "4", "γ", "").Single())
        f = Hauptfenster()
        Assert.StartsWith("Fehler: Alle Eingabefelder sind leer!", Starte(f).Single())
    End Sub

    <Fact>
    Public Sub SeitenOhneDreieck()
        Dim f = Hauptfenster()
        Assert.Contains("Die Summe zweier Seiten ist kleiner oder gleich der dritten Seite", Starte(f, "a", "1", "b", "2", "c", "3").Single())
        Assert.Equal({"", ""}, {f.txtWC.Text, f.txtRU.Text})
        f = Hauptfenster()
        Assert.Contains("Die Summe zweier Seiten", Starte(f, "a", "1", "b", "2", "c", "5").Single())
    End Sub

    <Fact>
    Public Sub WinkelsummeAb180BeiSeiteUndZweiWinkeln()
        Dim f = Hauptfenster()
        Assert.Contains("Die Winkelsumme A + B >=180°", Starte(f, "α", "100", "β", "80", "c", "5").Single())
        Assert.Equal("", f.txtSA.Text)
        f = Hauptfenster()
        Assert.Contains("Dieses Gebilde ergibt kein Dreieck.", Starte(f, "α", "100", "γ", "90", "c", "5").Single())
        Assert.Equal("", f.txtSA.Text)
    End Sub

End Class
