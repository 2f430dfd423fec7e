''' <summary>
''' The rules the jobs rest on: the key filter, the tick counter, the angle warning, the
''' checks of Start and the perpendicular bisectors of each drawing layout.
''' </summary>
Public Class RegelTests

    ''' <summary>
    ''' An input side box and an input angle box follow the same rules, while result boxes refuse
    ''' every key and the shift box has its own set.
    ''' </summary>
    <Fact>
    Public Sub TastenfilterDerEingabefelder()
        Dim f = Hauptfenster()
        For Each paar In {Tuple.Create(f.cbSA, f.txtSA), Tuple.Create(f.cbWB, f.txtWB)}
            Dim txt = paar.Item2
            ' While the box's check box is unticked every key is refused.
            Assert.Equal(Chr(0), Taste(txt, "5"c))
            paar.Item1.Checked = True
            Assert.Equal("5"c, Taste(txt, "5"c))
            Assert.Equal(Chr(0), Taste(txt, "x"c))
            Assert.Equal(Chr(8), Taste(txt, Chr(8)))
            ' A comma into an empty box is swallowed, but the box receives "0," itself.
            Assert.Equal(Chr(0), Taste(txt, ","c))
            Assert.Equal("0,", txt.Text)
            ' With a comma already present a point is refused; with "3" it passes, turned into a
            ' comma.
            Assert.Equal(Chr(0), Taste(txt, "."c))
            txt.Text = "3"
            Assert.Equal(","c, Taste(txt, "."c))
        Next
        Assert.Equal(Chr(0), Taste(f.txtHA, "5"c))
        Assert.Equal(Chr(0), Taste(f.txtFA, "5"c))
        ' Setting the text goes through Meldungen so any message box the change shows is closed.
        Meldungen(Sub() f.txtShiftX.Text = "12")
        ' A minus passes only while the text holds none; a comma is refused, digits pass.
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
        ' lblZaehler counts the ticks; a fourth tick is taken back at once and the count stays 3.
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
            ' 179,9 is still accepted; 180 brings one warning when the box loses focus.
            Assert.Empty(Ausloesen(txt, "OnLostFocus"))
            txt.Text = "180"
            Assert.Contains("muß kleiner 180°", Ausloesen(txt, "OnLostFocus").Single())
            txt.Text = ""
        Next
    End Sub

    <Fact>
    Public Sub StartPrueftDieEingaben()
        Dim f = Hauptfenster()
        ' Two ticks, three ticks with one empty, and no ticks each give exactly one error message.
        Assert.Equal("Fehler: Es wurden nur zwei Eingabefelder ausgewählt.", Starte(f, "a", "3", "b", "4").Single())
        f = Hauptfenster()
        Assert.Contains("Keines der 3", Starte(f, "a", "3", "b", "4", "γ", "").Single())
        f = Hauptfenster()
        Assert.StartsWith("Fehler: Alle Eingabefelder sind leer!", Starte(f).Single())
    End Sub

    <Fact>
    Public Sub SeitenOhneDreieck()
        Dim f = Hauptfenster()
        ' 1 + 2 = 3 is refused as well as 1 + 2 < 5: the sum of two sides must exceed the third,
        ' and nothing is computed.
        Assert.Contains("Die Summe zweier Seiten ist kleiner oder gleich der dritten Seite", Starte(f, "a", "1", "b", "2", "c", "3").Single())
        Assert.Equal({"", ""}, {f.txtWC.Text, f.txtRU.Text})
        f = Hauptfenster()
        Assert.Contains("Die Summe zweier Seiten", Starte(f, "a", "1", "b", "2", "c", "5").Single())
    End Sub

    <Fact>
    Public Sub WinkelsummeAb180BeiSeiteUndZweiWinkeln()
        Dim f = Hauptfenster()
        ' α + β = 180 with c between them is refused; α + γ = 190 with c gets a different message,
        ' and side a stays empty both times.
        Assert.Contains("Die Winkelsumme A + B >=180°", Starte(f, "α", "100", "β", "80", "c", "5").Single())
        Assert.Equal("", f.txtSA.Text)
        f = Hauptfenster()
        Assert.Contains("Dieses Gebilde ergibt kein Dreieck.", Starte(f, "α", "100", "γ", "90", "c", "5").Single())
        Assert.Equal("", f.txtSA.Text)
    End Sub

    <Theory>
    <InlineData("8", "4", "5")>
    <InlineData("4", "8", "5")>
    <InlineData("3", "4", "5")>
    Public Sub MittelsenkrechtenInJederLage(a As String, b As String, c As String)
        ' Obtuse at A, obtuse at B, and neither: each layout draws its own lines.
        Dim f = Hauptfenster()
        ' a = 8: 64 > 16 + 25, obtuse at A; b = 8 likewise at B; 3, 4, 5 is right-angled at C.
        Starte(f, "a", a, "b", b, "c", c)
        Dim ohne = Bildpunkte(f)
        Dim breite = f.lblBG.Image.Width
        For Each paar In {Tuple.Create(f.txtSA, f.cbMSA), Tuple.Create(f.txtSB, f.cbMSB), Tuple.Create(f.txtSC, f.cbMSC)}
            ' A side's pixels are those in its box colour; their centre lies near the side's
            ' midpoint.
            Dim seite = Lage(Enumerable.Range(0, ohne.Length).Where(Function(i) ohne(i) = paar.Item1.BackColor.ToArgb()).ToList(), breite)
            Ausloesen(paar.Item2, "OnClick")
            Dim mit = Bildpunkte(f)
            ' The pixels that the tick changed are taken as the perpendicular bisector.
            Dim punkte = Enumerable.Range(0, mit.Length).Where(Function(i) mit(i) <> ohne(i)).ToList()
            Dim linie = Lage(punkte, breite)
            ' Straight, at right angles to the side, and through the side's midpoint.
            Assert.True(punkte.Max(Function(i) Abstand(i Mod breite, i \ breite, linie)) < 1.25, paar.Item2.Name)
            ' |cos| < 0,02 allows about 1,15° off a right angle between line and side.
            Assert.True(Math.Abs(Math.Cos(linie(2) - seite(2))) < 0.02, paar.Item2.Name)
            Assert.True(Abstand(seite(0), seite(1), linie) < 3, paar.Item2.Name)
            ' Unticked so the next side's line is measured against the same picture.
            Ausloesen(paar.Item2, "OnClick")
        Next
    End Sub

    ''' <summary>
    ''' The centre x, y and the direction (radians) of the pixels at these indices of a drawing.
    ''' </summary>
    Private Function Lage(punkte As IEnumerable(Of Integer), breite As Integer) As Double()
        ' Pixel index i lies at column i Mod breite and row i \ breite, rows running down.
        Dim mx = punkte.Average(Function(i) i Mod breite), my = punkte.Average(Function(i) i \ breite)
        Dim sxx = punkte.Sum(Function(i) (i Mod breite - mx) ^ 2), syy = punkte.Sum(Function(i) (i \ breite - my) ^ 2)
        Dim sxy = punkte.Sum(Function(i) (i Mod breite - mx) * (i \ breite - my))
        ' Half of atan2(2sxy, sxx − syy) is the direction of greatest spread: a horizontal run
        ' gives 0, a vertical one atan2(0, negative)/2 = π/2.
        Return {mx, my, Math.Atan2(2 * sxy, sxx - syy) / 2}
    End Function

    ''' <summary>
    ''' The distance of the point x, y from the line through the centre in the direction of Lage.
    ''' </summary>
    Private Function Abstand(x As Double, y As Double, lage As Double()) As Double
        ' (−sin, cos) is the unit normal of that direction, so its dot product with the offset
        ' from the centre is the perpendicular distance.
        Return Math.Abs((y - lage(1)) * Math.Cos(lage(2)) - (x - lage(0)) * Math.Sin(lage(2)))
    End Function

End Class
