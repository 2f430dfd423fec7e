''' <summary>
''' One test for each job of the program, through the real forms.
''' </summary>
Public Class DreieckTests

    ''' <summary>
    ''' Every colour in the ini is a decimal ARGB integer under its [section] header, and the
    ''' asserts check that each section reaches the control it colours when the window is shown.
    ''' </summary>
    <Fact>
    Public Sub StartStelltGespeicherteFarbenWiederHer()
        ' [Seiten] carries three values in side order a, b, c, as Blue landing on txtSB and Gold
        ' on txtSC shows; [ms] colours the check box cbMSC, not a text box.
        Dim f = Hauptfenster("[Hintergrund]", CStr(Color.Navy.ToArgb()), "[Schrift]", CStr(Color.White.ToArgb()),
                             "[Seiten]", CStr(Color.Red.ToArgb()), CStr(Color.Blue.ToArgb()), CStr(Color.Gold.ToArgb()),
                             "[Höhen]", CStr(Color.Olive.ToArgb()), "[Umkreis]", CStr(Color.Teal.ToArgb()),
                             "[Inkreis]", CStr(Color.Plum.ToArgb()), "[wha]", CStr(Color.Tan.ToArgb()),
                             "[sha]", CStr(Color.Peru.ToArgb()), "[ms]", CStr(Color.Sienna.ToArgb()))
        Assert.Equal(Color.Navy.ToArgb(), f.lblBG.BackColor.ToArgb())
        Assert.Equal(Color.White.ToArgb(), f.lblC.ForeColor.ToArgb())
        Assert.Equal(Color.Blue.ToArgb(), f.txtSB.BackColor.ToArgb())
        Assert.Equal(Color.Gold.ToArgb(), f.txtSC.BackColor.ToArgb())
        Assert.Equal(Color.Olive.ToArgb(), f.txtHC.BackColor.ToArgb())
        Assert.Equal(Color.Teal.ToArgb(), f.txtRU.BackColor.ToArgb())
        Assert.Equal(Color.Plum.ToArgb(), f.txtRI.BackColor.ToArgb())
        Assert.Equal(Color.Tan.ToArgb(), f.txtWHB.BackColor.ToArgb())
        Assert.Equal(Color.Peru.ToArgb(), f.txtSHC.BackColor.ToArgb())
        Assert.Equal(Color.Sienna.ToArgb(), f.cbMSC.BackColor.ToArgb())
        Hauptfenster() ' closes the window and removes the Dreiecke.ini it writes
    End Sub

    ''' <summary>
    ''' Sides 3, 4, 5 give a right triangle, so every output can be checked by hand; results are
    ''' printed with four decimals and a decimal comma.
    ''' </summary>
    <Fact>
    Public Sub DreiSeitenLoesenUndZeichnen()
        Dim f = Hauptfenster()
        Assert.Empty(Starte(f, "a", "3", "b", "4", "c", "5"))
        ' α = asin(3/5) ≈ 36,8699°, β = 90° − α ≈ 53,1301°, and γ is exactly 90°.
        Assert.Equal({"36,8699", "53,1301", "90,0000"}, {f.txtWA.Text, f.txtWB.Text, f.txtWC.Text})
        ' Each height is twice the area over its side: area 6, so h_a = 12/3 = 4, h_b = 12/4 = 3,
        ' h_c = 12/5 = 2,4.
        Assert.Equal({"4,0000", "3,0000", "2,4000"}, {f.txtHA.Text, f.txtHB.Text, f.txtHC.Text})
        ' Perimeter 3 + 4 + 5 = 12; the circumradius is half the hypotenuse, 2,5; the inradius is
        ' (3 + 4 − 5)/2 = 1.
        Assert.Equal({"12,0000", "6,0000", "2,5000", "1,0000"}, {f.txtUU.Text, f.txtFA.Text, f.txtRU.Text, f.txtRI.Text})
        ' Angle bisector w_a = 2bc·cos(α/2)/(b + c) = 40·0,94868/9 ≈ 4,2164.
        Assert.Equal({"4,2164", "3,3541", "2,4244"}, {f.txtWHA.Text, f.txtWHB.Text, f.txtWHC.Text})
        ' Median s_a = ½·√(2b² + 2c² − a²) = ½·√73 ≈ 4,2720, and s_c = ½·√25 = 2,5.
        Assert.Equal({"4,2720", "3,6056", "2,5000"}, {f.txtSHA.Text, f.txtSHB.Text, f.txtSHC.Text})
        Dim punkte = Bildpunkte(f)
        ' Each side is drawn in the back colour of its own input box, so that colour must appear
        ' among the pixels.
        Assert.Contains(f.txtSA.BackColor.ToArgb(), punkte)
        Assert.Contains(f.txtSB.BackColor.ToArgb(), punkte)
        Assert.Contains(f.txtSC.BackColor.ToArgb(), punkte)
        Assert.True(f.lblA.Visible And f.lblB.Visible And f.lblC.Visible)
        ' A flat triangle fits into the drawing as well.
        f = Hauptfenster()
        Starte(f, "a", "10", "b", "10", "c", "19")
        ' Here the height onto c is √(10² − 9,5²) ≈ 3,12 against a base of 19, yet all three
        ' corner labels still show.
        Assert.True(f.lblA.Visible And f.lblB.Visible And f.lblC.Visible)
    End Sub

    ''' <summary>
    ''' Each row names two sides, the angle between them, then the side and the two angles expected
    ''' back.
    ''' </summary>
    <Theory>
    <InlineData("a", "b", "γ", "c", "α", "β")>
    <InlineData("a", "c", "β", "b", "α", "γ")>
    <InlineData("b", "c", "α", "a", "β", "γ")>
    Public Sub ZweiSeitenUndZwischenwinkel(s1 As String, s2 As String, w As String, seite As String, w1 As String, w2 As String)
        Dim f = Hauptfenster()
        Assert.Empty(Starte(f, s1, "4", s2, "3", w, "90"))
        ' With legs 4 and 3 round a right angle the third side is 5; the angle facing the side of
        ' 4 is asin(4/5) ≈ 53,1301°, the other 36,8699°.
        Assert.Equal({"5,0000", "53,1301", "36,8699"}, {Feld(f, seite).Text, Feld(f, w1).Text, Feld(f, w2).Text})
    End Sub

    <Fact>
    Public Sub SeiteUndZweiWinkel()
        Dim f = Hauptfenster()
        Assert.Empty(Starte(f, "α", "50", "β", "60", "c", "5"))
        ' The third angle, 180 − 50 − 60, is shown as 70 without decimals; a = 5·sin 50°/sin 70° ≈
        ' 4,0760 and b = 5·sin 60°/sin 70° ≈ 4,6080.
        Assert.Equal({"70", "4,0760", "4,6080"}, {f.txtWC.Text, f.txtSA.Text, f.txtSB.Text})
        ' The next two runs each give another side with the two angles at its ends, fed with the
        ' rounded results of the first run; they still agree to four places, e.g. 4,608·sin
        ' 70°/sin 60° ≈ 5,0000.
        f = Hauptfenster()
        Assert.Empty(Starte(f, "α", "50", "γ", "70", "b", "4,608"))
        Assert.Equal({"60", "4,0760", "5,0000"}, {f.txtWB.Text, f.txtSA.Text, f.txtSC.Text})
        f = Hauptfenster()
        Assert.Empty(Starte(f, "β", "60", "γ", "70", "a", "4,076"))
        Assert.Equal({"50", "4,6080", "5,0000"}, {f.txtWA.Text, f.txtSB.Text, f.txtSC.Text})
    End Sub

    ''' <summary>
    ''' gegen is the side facing angle w and seite the other given side; w1 faces seite, w2 is the
    ''' remaining angle and dritte the side facing w2.
    ''' </summary>
    <Theory>
    <InlineData("a", "b", "α", "β", "γ", "c")>
    <InlineData("b", "a", "β", "α", "γ", "c")>
    <InlineData("a", "c", "α", "γ", "β", "b")>
    <InlineData("c", "a", "γ", "α", "β", "b")>
    <InlineData("b", "c", "β", "γ", "α", "a")>
    <InlineData("c", "b", "γ", "β", "α", "a")>
    Public Sub ZweiSeitenUndGegenwinkel(gegen As String, seite As String, w As String, w1 As String, w2 As String, dritte As String)
        ' The side facing the angle is the longer one: one solution.
        Dim f1 = Hauptfenster()
        Assert.Empty(Starte(f1, gegen, "10", seite, "6", w, "30"))
        ' sin w1 = 6·sin 30°/10 = 0,3 gives w1 ≈ 17,4576°, w2 = 180 − 30 − 17,4576 = 132,5424°,
        ' and the third side 10·sin w2/sin 30° ≈ 14,7355.
        Assert.Equal({"17,4576", "132,5424", "14,7355"}, {Feld(f1, w1).Text, Feld(f1, w2).Text, Feld(f1, dritte).Text})
        ' The shorter one, but longer than the height: two solutions, chosen with ob1 and ob2.
        Dim f2 = Hauptfenster()
        ' Here the height is 10·sin 30° = 5 < 6 < 10, so exactly one message, captioned "Variante
        ' wählen", asks for a choice.
        Assert.Equal("Variante wählen", Starte(f2, gegen, "6", seite, "10", w, "30").Single().Split(":"c)(0))
        Assert.True(f2.ob1.Visible And f2.ob2.Visible)
        Assert.Empty(Meldungen(Sub() f2.ob1.PerformClick()))
        ' ob1 takes the acute solution: sin w1 = 10·0,5/6 gives 56,4427°, leaving 93,5573° and a
        ' third side of 12·sin 93,5573° ≈ 11,9769.
        Assert.Equal({"56,4427", "11,9769"}, {Feld(f2, w1).Text, Feld(f2, dritte).Text})
        Assert.Empty(Meldungen(Sub() f2.ob2.PerformClick()))
        ' ob2 takes the obtuse one, 180 − 56,4427 = 123,5573°, leaving 26,4427° and 12·sin
        ' 26,4427° ≈ 5,3436.
        Assert.Equal({"123,5573", "5,3436"}, {Feld(f2, w1).Text, Feld(f2, dritte).Text})
        ' Shorter than the height: none.
        Dim f3 = Hauptfenster()
        ' A side of 4 is shorter than the height of 5, so only a message naming the limit angle
        ' comes, and no area is filled in.
        Assert.Contains("Grenzwinkel", Starte(f3, gegen, "4", seite, "10", w, "30").Single())
        Assert.Equal("", f3.txtFA.Text)
    End Sub

    <Fact>
    Public Sub DreiWinkelBestimmenKeinDreieck()
        Dim f = Hauptfenster()
        ' Three angles that sum to 180 fix only the shape, not the size, so Start refuses them; a
        ' sum of 190 gets its own message and leaves the sides empty.
        Assert.Contains("kein Dreieck eindeutig bestimmt", Starte(f, "α", "60", "β", "60", "γ", "60").Single())
        f = Hauptfenster()
        Assert.Contains("Die Winkelsumme ist ungleich 180°", Starte(f, "α", "60", "β", "60", "γ", "70").Single())
        Assert.Equal("", f.txtSA.Text)
    End Sub

    <Fact>
    Public Sub ZusatzlinienZeichnen()
        Dim f = Hauptfenster()
        Starte(f, "a", "3", "b", "4", "c", "5")
        Dim ohne = Bildpunkte(f)
        ' The fourteen boxes for heights, angle bisectors, medians, circumcircle, incircle and
        ' perpendicular bisectors are tried in turn.
        For Each cb In {f.cbHA, f.cbHB, f.cbHC, f.cbWHA, f.cbWHB, f.cbWHC, f.cbSHA, f.cbSHB, f.cbSHC, f.cbRU, f.cbRI, f.cbMSA, f.cbMSB, f.cbMSC}
            Assert.Empty(Ausloesen(cb, "OnClick"))
            Assert.NotEqual(ohne, Bildpunkte(f))
            Assert.Empty(Ausloesen(cb, "OnClick"))
            ' Unticking must give back the very same pixels, so a line switched off leaves nothing
            ' behind, and neither click shows a message.
            Assert.Equal(ohne, Bildpunkte(f))
        Next
    End Sub

    <Fact>
    Public Sub ZoomenUndVerschieben()
        Dim f = Hauptfenster()
        Starte(f, "a", "4", "b", "5", "c", "6")
        Dim ohne = Bildpunkte(f)
        f.btLinks.PerformClick()
        ' Each arrow button moves by 25: left subtracts from txtShiftX, up adds to txtShiftY, and
        ' the opposite button returns to 0 and to the first picture.
        Assert.Equal("-25", f.txtShiftX.Text)
        Assert.NotEqual(ohne, Bildpunkte(f))
        f.btRechts.PerformClick()
        Assert.Equal("0", f.txtShiftX.Text)
        Assert.Equal(ohne, Bildpunkte(f))
        f.btOben.PerformClick()
        Assert.Equal("25", f.txtShiftY.Text)
        Assert.NotEqual(ohne, Bildpunkte(f))
        f.btUnten.PerformClick()
        Assert.Equal("0", f.txtShiftY.Text)
        Assert.Equal(ohne, Bildpunkte(f))
        f.btPlus.PerformClick()
        Dim gross = Bildpunkte(f)
        ' After zooming in, side c covers more pixels in its colour than before.
        Assert.True(gross.Count(Function(p) p = f.txtSC.BackColor.ToArgb()) > ohne.Count(Function(p) p = f.txtSC.BackColor.ToArgb()))
        f.btMinus.PerformClick()
        Assert.NotEqual(gross, Bildpunkte(f))
        Ausloesen(f.cbRU, "OnClick")
        Dim umkreis = Bildpunkte(f)
        ' cbShift is tried with the circumcircle drawn, and ticking it alters the picture.
        Ausloesen(f.cbShift, "OnClick")
        Assert.NotEqual(umkreis, Bildpunkte(f))
        Dim vorher = Bildpunkte(f)
        ' Writing into txtShiftX redraws at once, with no button pressed.
        f.txtShiftX.Text = "-100"
        Assert.NotEqual(vorher, Bildpunkte(f))
    End Sub

    <Fact>
    Public Sub MasseinheitNebenAllenLaengen()
        Dim f = Hauptfenster()
        ' The list entry carries a leading space, so the exact search must include it.
        f.cbEinheit.SelectedIndex = f.cbEinheit.FindStringExact(" cm")
        For Each l In {f.lblSa, f.lblSb, f.lblSc, f.lblHA, f.lblHB, f.lblHC, f.lblUU, f.lblRU, f.lblRI, f.lblWHA, f.lblWHB, f.lblWHC, f.lblSHA, f.lblSHB, f.lblSHC}
            Assert.Equal("cm", l.Text.Trim())
        Next
        ' The area label gets the unit squared.
        Assert.Equal("cm²", f.lblFA.Text.Trim())
    End Sub

    <Fact>
    Public Sub LoeschenLeertUnangehakteFelderUndZeichnung()
        Dim f = Hauptfenster()
        Starte(f, "a", "3", "b", "4", "c", "5")
        f.btClear.PerformClick()
        ' Ticked inputs keep their values while every computed box, the corner labels and the
        ' picture are cleared; the image becomes Nothing, not a blank bitmap.
        Assert.Equal({"3", "4", "5"}, {f.txtSA.Text, f.txtSB.Text, f.txtSC.Text})
        For Each t In {f.txtWA, f.txtWB, f.txtWC, f.txtHA, f.txtHB, f.txtHC, f.txtUU, f.txtFA, f.txtRU, f.txtRI, f.txtWHA, f.txtWHB, f.txtWHC, f.txtSHA, f.txtSHB, f.txtSHC}
            Assert.Equal("", t.Text)
        Next
        Assert.False(f.lblA.Visible Or f.lblB.Visible Or f.lblC.Visible)
        Assert.Null(f.lblBG.Image)
    End Sub

    <Fact>
    Public Sub FarbeWaehlenUndVerwerfen()
        Dim f = Hauptfenster()
        Starte(f, "a", "3", "b", "4", "c", "5")
        Ausloesen(f.txtSA, "OnDoubleClick")
        Dim wahl = frmDreiecke.My.MyProject.Forms.frmColor
        ' Double-clicking a side's box opens the colour chooser as its default instance, with no
        ' colour name until a swatch is clicked.
        Assert.True(wahl.Visible)
        Assert.Equal("", wahl.lblNewName.Text)
        Ausloesen(wahl.lbl114, "OnClick")
        Assert.Equal("Blue", wahl.lblNewName.Text)
        wahl.btOK.PerformClick()
        Assert.Equal(Color.Blue, f.txtSA.BackColor)
        ' The redraw with the new colour follows from the form's Timer; pumping messages until it
        ' stops lets the picture catch up, and Meldungen closes any message box meanwhile.
        Assert.Empty(Meldungen(Sub()
                                   Do While f.Timer.Enabled
                                       Application.DoEvents()
                                   Loop
                               End Sub))
        Assert.Contains(Color.Blue.ToArgb(), Bildpunkte(f))
        Ausloesen(f.lblColMS, "OnDoubleClick")
        wahl = frmDreiecke.My.MyProject.Forms.frmColor
        Ausloesen(wahl.lbl58, "OnClick")
        wahl.btCancel.PerformClick()
        Assert.False(wahl.Visible)
        ' lbl58 is Yellow, as the font test below shows, yet Cancel hides the chooser and leaves
        ' cbMSA at PaleGoldenrod.
        Assert.Equal(Color.PaleGoldenrod, f.cbMSA.BackColor)
        f.btBackground.PerformClick()
        Ausloesen(frmDreiecke.My.MyProject.Forms.frmColor.lbl111, "OnClick")
        frmDreiecke.My.MyProject.Forms.frmColor.btOK.PerformClick()
        Assert.Equal(Color.Navy, f.lblBG.BackColor)
        ' The background colour reaches the corner labels as well as the drawing area.
        Assert.Equal(Color.Navy, f.lblA.BackColor)
        f.btSchriftfarbe.PerformClick()
        Ausloesen(frmDreiecke.My.MyProject.Forms.frmColor.lbl58, "OnClick")
        frmDreiecke.My.MyProject.Forms.frmColor.btOK.PerformClick()
        Assert.Equal(Color.Yellow, f.lblB.ForeColor)
    End Sub

    <Fact>
    Public Sub GrundfarbenZuruecksetzen()
        Dim f = Hauptfenster()
        Starte(f, "a", "3", "b", "4", "c", "5")
        f.txtSA.BackColor = Color.Blue
        f.lblBG.BackColor = Color.White
        Assert.Empty(Meldungen(Sub() f.btColorReset.PerformClick()))
        ' Reset brings side a back to Red and the background to Black, with no message, and
        ' redraws at once.
        Assert.Equal(Color.Red.ToArgb(), f.txtSA.BackColor.ToArgb())
        Assert.Equal(Color.Black.ToArgb(), f.lblBG.BackColor.ToArgb())
        Assert.Contains(Color.Red.ToArgb(), Bildpunkte(f))
    End Sub

    <Fact>
    Public Sub SchliessenSpeichertFarben()
        Dim f = Hauptfenster()
        f.txtSB.BackColor = Color.Blue
        f.Close()
        ' The file keeps the order read at start: [Hintergrund], value, [Schrift], value,
        ' [Seiten], then a, b, c, so index 6 is side b.
        Assert.Equal(CStr(Color.Blue.ToArgb()), IO.File.ReadAllLines(Datei("Dreiecke.ini"))(6))
        ' Fetching the default instance after Close gives a form that reads the ini again when
        ' shown.
        f = frmDreiecke.My.MyProject.Forms.frmDreiecke
        f.Show()
        Assert.Equal(Color.Blue.ToArgb(), f.txtSB.BackColor.ToArgb())
        Hauptfenster() ' closes the window and removes the Dreiecke.ini it writes
    End Sub

    <Fact>
    Public Sub BewertungInErgebnisseSchreiben()
        Dim pfad = Datei("Ergebnisse.txt")
        IO.File.Delete(pfad)
        Dim f = Hauptfenster()
        Starte(f, "a", "3", "b", "4", "c", "5")
        ' The first rating creates Ergebnisse.txt with a header line and says so; the second
        ' appends a row and confirms.
        Assert.Contains("Dreiecke: Datei Ergebisse.txt wurde neu angelegt.", Meldungen(Sub() f.btGut.PerformClick()))
        Assert.Contains("Dreiecke: Ergebnis wurde gespeichert.", Meldungen(Sub() f.btSchlecht.PerformClick()))
        Dim zeilen = IO.File.ReadAllLines(pfad)
        IO.File.Delete(pfad)
        Assert.Equal(3, zeilen.Length)
        Assert.StartsWith("Datum;Zeit;sTyp;G_S;cbSa;Sa;", zeilen(0))
        ' After date and time come type SSS, the rating, a tick and a value for each of the six
        ' inputs, the three heights, perimeter, area, then inradius 1 before circumradius 2,5, the
        ' reverse of the screen order.
        Assert.Equal("SSS;good;True;3;True;4;True;5;False;36,8699;False;53,1301;False;90,0000;4,0000;3,0000;2,4000;12,0000;6,0000;1,0000;2,5000",
                     String.Join(";", zeilen(1).Split(";"c).Skip(2).Take(21)))
        ' Field 3, after Datum, Zeit and sTyp, is the rating G_S.
        Assert.Equal("bad", zeilen(2).Split(";"c)(3))
    End Sub

    <Fact>
    Public Sub HilfeOeffnen()
        Dim f = Hauptfenster()
        f.btHelp.PerformClick()
        Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(x) TypeOf x Is frmDreiecke.frmHelpDreieck AndAlso x.Visible)
    End Sub

    <Fact>
    Public Sub NormalgroesseUndGroesseAendern()
        Dim f = Hauptfenster()
        Starte(f, "a", "3", "b", "4", "c", "5")
        f.Width = 1202
        f.Height = 718
        ' Growing the window by 200 × 100 from its normal 1002 × 618 moves lbl1 right by 200 (754
        ' to 954), btStart down by 100 (532 to 632) and widens the image by 200 (750 to 950).
        Assert.Equal(954, f.lbl1.Left)
        Assert.Equal(632, f.btStart.Top)
        Assert.Equal(950, f.lblBG.Image.Width)
        f.btNormal.PerformClick()
        ' btNormal puts back 1002 × 618 together with the layout and image size that belong to it.
        Assert.Equal({1002, 618, 754, 532, 750}, {f.Width, f.Height, f.lbl1.Left, f.btStart.Top, f.lblBG.Image.Width})
    End Sub

End Class
