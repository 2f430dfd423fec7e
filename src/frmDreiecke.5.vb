' Solves a triangle from three given parts, with one method per case: two sides and the included
' angle, two angles and a side, or two sides and an angle not between them. Each method reads and
' writes the form's shared fields for sides (dSA, dSB, dSC), angles in degrees (dWA, dWB, dWC) and
' angles in radians (dWAb, dWBb, dWCb). It writes the computed values to the matching text boxes
' with four decimals and then calls RestBerechnen. Varianten_Zuruecksetzen hides and clears the
' variant choice. In the side–side–angle cases with two possible triangles, the method shows the
' ob1/ob2 choice and stops, and it only finishes when it runs again with one of them checked.
Partial Public Class frmDreiecke
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Side–angle–side case: the computation runs only when b, c and A are filled in and a, B, C
    ''' are empty. B and C come from the law of tangents, tan((B − C)/2) = (b − c)/(b + c) ·
    ''' cot(A/2), together with (B + C)/2 = 90 − A/2, and a then follows from the law of sines.
    ''' </summary>
    Private Sub modSWSA()
        On Error GoTo ERROR_REACTION

        Varianten_Zuruecksetzen()

        Dim res As Integer
        If txtSB.Text <> "" And txtSC.Text <> "" And txtWA.Text <> "" And txtSA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then
            ' CDbl throws on text that is not a number, and that jumps to ERROR_REACTION, so the
            ' user gets the no-triangle message.
            dSB = CDbl(txtSB.Text)
            dSC = CDbl(txtSC.Text)
            dWA = CDbl(txtWA.Text)
            dWAb = dWA * dPI / 180.0#
            ' Multiplying by 1 and then dividing by tan(A/2) applies the cotangent factor; when b
            ' = c the factor is 0, so B and C come out equal.
            Dim dHilf As Double = ((dSB - dSC) / (dSB + dSC)) * 1.0# / Math.Tan(dWAb / 2.0#)
            Dim dHilf2 As Double = Math.Atan(dHilf) * 180.0# / dPI
            Dim dHilf3 As Double = 90.0# - dWA / 2.0#
            ' Example: b = 3, c = 1, A = 60 gives dHilf = 0.5 · 1.7321 = 0.8660, dHilf2 = 40.89
            ' and dHilf3 = 60, so B = 100.89 and C = 19.11.
            dWB = dHilf3 + dHilf2
            ' C is the half-sum minus the half-difference.
            dWC = -(dHilf2 - dHilf3)
            dWBb = dWB * dPI / 180.0#
            dWCb = dWC * dPI / 180.0#
            txtWB.Text = Format(dWB, "0.0000")
            txtWC.Text = Format(dWC, "0.0000")
            ' This needs C in radians, so dWCb must be set first. Continuing the example, a = 1 ·
            ' sin 60 / sin 19.11 = 2.6458, which matches the law of cosines: a² = 9 + 1 − 3 = 7.
            dSA = dSC * Math.Sin(dWAb) / Math.Sin(dWCb)
            txtSA.Text = Format(dSA, "0.0000")
        End If
        ' RestBerechnen is reached even when the input test above failed, and then works with the
        ' fields as they already were.
        RestBerechnen()
        Exit Sub

' Reached by any runtime error in this method, including one thrown inside RestBerechnen while it
' runs from here.
ERROR_REACTION:
        res = MsgBox("Dieses Gebilde ergibt kein Dreieck.", MsgBoxStyle.Critical, "Fehler")

    End Sub
    ''' <summary>
    ''' Angle–side–angle case with A, B and side c: after the checks, a and b follow from the law of
    ''' sines with c/sin C as the common ratio. Example: A = 30, B = 60, C = 90, c = 2 gives b = 2 ·
    ''' sin 60 / 1 = 1.7321 and a = 1.0000.
    ''' </summary>
    Private Sub modwAsCwB()
        On Error GoTo ERROR_REACTION
        Dim res As Integer

        ' A + B is checked, and the third angle the caller wrote must be above 0. dWC and all
        ' radian fields must already be set by the caller, because they are only read here.
        If dWA + dWB >= 180.0# Then
            res = MsgBox("Die Winkelsumme A + B >=180°." & vbCrLf & "Das ergibt kein Dreieck.", MsgBoxStyle.Exclamation, "Fehler")
            Exit Sub
        End If
        ' A non-positive angle jumps into the error block, so it gets the same message as a
        ' runtime error.
        If dWA <= 0 Or dWB <= 0 Or dWC <= 0 Then GoTo ERROR_REACTION


        ' The reset comes after the checks, so a rejected input leaves any variant choice on
        ' screen as it was.
        Varianten_Zuruecksetzen()
        dSB = dSC * Math.Sin(dWBb) / Math.Sin(dWCb)
        dSA = dSC * Math.Sin(dWAb) / Math.Sin(dWCb)
        txtSA.Text = Format(dSA, "0.0000")
        txtSB.Text = Format(dSB, "0.0000")
        RestBerechnen()
        Exit Sub

ERROR_REACTION:
        res = MsgBox("Dieses Gebilde ergibt kein Dreieck.", MsgBoxStyle.Critical, "Fehler")
    End Sub
    ''' <summary>
    ''' Same scheme with A, C and side b; here b/sin B is the common ratio, so dWBb must already
    ''' hold B in radians.
    ''' </summary>
    Private Sub modwAsBwC()
        On Error GoTo ERROR_REACTION
        Dim res As Integer

        ' Only A + C is tested for the sum; B is checked below only for being above 0.
        If dWA + dWC >= 180 Then
            res = MsgBox("Die Winkelsumme A + C >=180°." & vbCrLf & "Das ergibt kein Dreieck.", MsgBoxStyle.Exclamation, "Fehler")
            Exit Sub
        End If
        If dWA <= 0 Or dWB <= 0 Or dWC <= 0 Then GoTo ERROR_REACTION

        Varianten_Zuruecksetzen()
        dSC = dSB * Math.Sin(dWCb) / Math.Sin(dWBb)
        dSA = dSB * Math.Sin(dWAb) / Math.Sin(dWBb)
        txtSA.Text = Format(dSA, "0.0000")
        txtSC.Text = Format(dSC, "0.0000")
        RestBerechnen()
        Exit Sub

ERROR_REACTION:
        res = MsgBox("Dieses Gebilde ergibt kein Dreieck.", MsgBoxStyle.Critical, "Fehler")
    End Sub
    ''' <summary>
    ''' Same scheme with B, C and side a, using a/sin A as the common ratio, so dWAb must already be
    ''' set.
    ''' </summary>
    Private Sub modwBsAwC()
        On Error GoTo ERROR_REACTION
        Dim res As Integer
        If dWB + dWC >= 180 Then
            res = MsgBox("Die Winkelsumme B + C >=180°." & vbCrLf & "Das ergibt kein Dreieck.", MsgBoxStyle.Exclamation, "Fehler")
            Exit Sub
        End If
        If dWA <= 0 Or dWB <= 0 Or dWC <= 0 Then GoTo ERROR_REACTION

        Varianten_Zuruecksetzen()
        dSC = dSA * Math.Sin(dWCb) / Math.Sin(dWAb)
        dSB = dSA * Math.Sin(dWBb) / Math.Sin(dWAb)
        txtSB.Text = Format(dSB, "0.0000")
        txtSC.Text = Format(dSC, "0.0000")
        RestBerechnen()
        Exit Sub

ERROR_REACTION:
        res = MsgBox("Dieses Gebilde ergibt kein Dreieck.", MsgBoxStyle.Critical, "Fehler")
    End Sub

    ''' <summary>
    ''' Hides the variant label and both ob1 and ob2 and unchecks them, so a choice made for one
    ''' input does not carry over to the next solution.
    ''' </summary>
    Private Sub Varianten_Zuruecksetzen()
        'Varianten initialisieren
        lblVariante.Visible = False
        ob1.Visible = False
        ob2.Visible = False
        ob1.Checked = False
        ob2.Checked = False
    End Sub
    ''' <summary>
    ''' Side–side–angle case with a, b and the angle A opposite a. a ≥ b gives one triangle, b·sin A
    ''' = a gives a right angle at B, b·sin A &gt; a gives none, and b·sin A &lt; a gives two; ob1
    ''' picks the acute B and the other choice the obtuse B.
    ''' </summary>
    Private Sub modsAsBwA()
        On Error GoTo ERROR_REACTION
        Dim res As Integer

        Dim dHilf0 As Double = dSB * Math.Sin(dWA * dPI / 180.0#)         'Grenzsinuslänge A berechnen

        If dSA >= dSB Then

            ' With a = b the triangle is isosceles, so B = A, and an A of 90 or more leaves no
            ' room for C.
            If dWA >= 90 And dSA = dSB Then
                res = MsgBox("Diese Werte ergeben kein Dreieck.", MsgBoxStyle.Exclamation, "Fehler")
                Exit Sub
            Else
                Varianten_Zuruecksetzen()
                ' sin B = b·sin A / a from the law of sines; the value is at most 1 here because a
                ' ≥ b.
                Dim dHilf2 As Double = dSB * Math.Sin(dWA * dPI / 180.0#) / dSA
                ' atan(x / sqrt(1 − x²)) equals arcsin x and gives the acute angle; at x = 1 the
                ' division gives infinity, and atan of that is 90 degrees.
                dWBb = Math.Atan(dHilf2 / Math.Sqrt(-dHilf2 * dHilf2 + 1.0#))
                dWB = dWBb * 180.0# / dPI
                txtWB.Text = Format(dWB, "0.0000")
                dWC = 180.0# - dWA - dWB
                dWCb = dWC * dPI / 180.0#
                txtWC.Text = Format(dWC, "0.0000")                   'gamma
                ' dWAb is read but not computed in this branch, so it must already hold A in
                ' radians.
                dSC = dSA * Math.Sin(dWCb) / Math.Sin(dWAb)
                txtSC.Text = Format(dSC, "0.0000")                 'Seite c= Seite b
                ' All later tests need a < b, so after this branch control falls through to Exit
                ' Sub.
                RestBerechnen()
            End If
        End If

        ' The height b·sin A is rounded to five decimals, and the resulting string is compared
        ' with dSA as a number, so tiny floating-point errors still count as equal. With b = 2, A
        ' = 30, a = 1, the product can miss 1 in its last bits, but it rounds to 1.00000 and
        ' selects the right angle at B.
        If dSA < dSB And (Format(dSB * Math.Sin(dWA * dPI / 180.0#), "0.00000")) = dSA Then
            'gemacht
            Varianten_Zuruecksetzen()
            dWAb = dWA * dPI / 180.0#
            dWB = 90.0#
            dWBb = 90.0# * dPI / 180.0#
            ' This text is written directly with a comma as the decimal separator instead of going
            ' through Format.
            txtWB.Text = "90,0000"
            dWC = 180.0# - dWA - dWB
            dWCb = dWC * dPI / 180.0#
            txtWC.Text = Format(dWC, "0.0000")                   'gamma
            dSC = dSA * Math.Sin(dWCb) / Math.Sin(dWAb)
            txtSC.Text = Format(dSC, "0.0000")                 'Seite c= Seite b
            RestBerechnen()
            Exit Sub
        End If

        If dSA < dSB Then
            If (Format(dSB * Math.Sin(dWA * dPI / 180.0#), "0.00000")) > dSA Then
                'gemacht
                Varianten_Zuruecksetzen()
                ' dHilf3 is arcsin(a / b) in degrees, the limit angle for A. Because b·sin A > a
                ' means sin A > a/b, A lies above this limit here except at rounding edges, and
                ' the method ends with the message.
                Dim dHilf3 As Double = Math.Atan(dSA / dSB / Math.Sqrt(-dSA / dSB * dSA / dSB + 1.0#)) * 180.0# / dPI
                If dWA > dHilf3 Then
                    Dim res3 As Integer
                    res3 = MsgBox(" Der Winkel A ist größer als der Grenzwinkel für A (=" & dHilf3 & "°)." & vbCrLf & "Eine Dreieckskonstruktion ist für diese Werte unmöglich!", MsgBoxStyle.Information, "Hinweis")
                    Exit Sub
                Else
                    'weiter
                End If
            End If
            ' Two-triangle case, b·sin A < a < b. The same limit test still runs, and it rejects
            ' an obtuse A, because any A of 90 or more lies above arcsin(a/b).
            If (Format(dSB * Math.Sin(dWA * dPI / 180.0#), "0.00000")) < dSA Then
                Dim dHilf3 As Double = Math.Atan(dSA / dSB / Math.Sqrt(-dSA / dSB * dSA / dSB + 1.0#)) * 180.0# / dPI
                If dWA > dHilf3 Then
                    Dim res3 As Integer
                    res3 = MsgBox(" Der Winkel A ist größer als der Grenzwinkel für A (=" & dHilf3 & "°)." & vbCrLf & "Eine Dreieckskonstruktion ist für diese Werte unmöglich!", MsgBoxStyle.Information, "Hinweis")
                    Exit Sub
                Else
                    ' weiter
                End If
                ' When no variant has been chosen yet, the method shows the choice and stops
                ' without computing; it must run again with ob1 or ob2 checked.
                If ob1.Checked = False And ob2.Checked = False Then
                    Dim res2 As Integer
                    res2 = MsgBox("Für diese Werte gibt es 2 Möglichkeiten für den Winkel B" & vbCrLf & "Bitte wählen Sie Ihre Variante!", MsgBoxStyle.Exclamation, "Variante wählen")
                    lblVariante.Visible = True
                    ob1.Visible = True
                    ob2.Visible = True
                    Exit Sub
                End If
                ' Example: a = 3, b = 4, A = 30 gives sin B = 2/3, so the acute B is 41.81, C is
                ' 108.19 and c is 5.70. The other variant gives B = 138.19, C = 11.81 and c =
                ' 1.23.
                Dim dHilf2 As Double = dSB * Math.Sin(dWA * dPI / 180.0#) / dSA
                dWBb = Math.Atan(dHilf2 / Math.Sqrt(-dHilf2 * dHilf2 + 1.0#))
                ' dWAb is set here because c is later found by dividing by sin A.
                dWAb = dWA * dPI / 180.0#
                Dim Bg As Double = dWBb * 180 / dPI
                Dim Bbg As Double = dWBb
                If ob1.Checked = True Then
                    txtWB.Text = Format(Bg, "0.0000")
                    dWB = Bg
                    dWC = 180.0# - dWA - Bg
                Else 'Variante Außen
                    ' The obtuse variant is the supplement of the acute solution, since both have
                    ' the same sine; any state other than ob1 checked ends up here.
                    Dim Bg2 As Double = 180.0# - Bg
                    Dim Bb2 As Double = Bg2 * dPI / 180.0#
                    txtWB.Text = Format(Bg2, "0.0000")
                    dWB = Bg2
                    dWC = 180.0# - dWA - Bg2
                End If
                ' A C that is not positive empties the B box before the message, and nothing
                ' further is computed.
                If dWC <= 0 Then
                    txtWB.Text = ""
                    Dim res2 As Integer
                    res2 = MsgBox("Eine Dreieckskonstruktion ist für diese Werte unmöglich!", MsgBoxStyle.Information, "Hinweis")
                    Exit Sub
                End If
                dWCb = dWC * dPI / 180.0#
                txtWC.Text = Format(dWC, "0.0000")                   'gamma
                ' Law of sines: c = a · sin C / sin A.
                dSC = dSA * Math.Sin(dWCb) / Math.Sin(dWAb)
                txtSC.Text = Format(dSC, "0.0000")                 'Seite c= Seite b
                RestBerechnen()
            End If
        End If
        Exit Sub

ERROR_REACTION:
        res = MsgBox("Es ist ein Fehler aufgetreten.", MsgBoxStyle.Critical, "Fehler")
    End Sub
    ''' <summary>
    ''' Mirror of the a–b–A case, with the known angle B opposite b. b ≥ a gives one triangle, a·sin
    ''' B = b gives a right angle at A, a·sin B &gt; b gives none, and a·sin B &lt; b gives two; ob1
    ''' picks the acute A and the other choice the obtuse A.
    ''' </summary>
    Private Sub modsAsBwB()
        On Error GoTo ERROR_REACTION
        Dim res As Integer

        ' dHilf0 is the height a·sin B; only the right-angle test below reads it.
        Dim dHilf0 As Double = dSA * Math.Sin(dWB * dPI / 180)          ' Ob die Grenzsinuslänge B und A von B kleiner oder größer ist

        'Wenn SA größer ist als SB,dannn ist der Winkel B immer spitz.
        'Wenn SA kleiner ist als SB,dannn ist der Winkel B kann spitz sein oder stumpf sein.

        If dSB >= dSA Then      'Winkel B spitz

            If dWB >= 90 And dSA = dSB Then
                res = MsgBox("Diese Werte ergeben kein Dreieck.", MsgBoxStyle.Exclamation, "Fehler")
                Exit Sub
            Else
                Varianten_Zuruecksetzen()
                ' sin A = a·sin B / b, which is at most 1 because b ≥ a.
                Dim dHilf2 As Double = dSA * Math.Sin(dWB * dPI / 180) / dSB
                dWAb = Math.Atan(dHilf2 / Math.Sqrt(-dHilf2 * dHilf2 + 1))
                dWA = dWAb * 180 / dPI
                txtWA.Text = Format(dWA, "0.0000")
                dWC = 180.0# - dWA - dWB
                dWCb = dWC * dPI / 180
                txtWC.Text = Format(dWC, "0.0000")
                ' dWBb is read but never set in this method, so B must already be in radians.
                dSC = dSB * Math.Sin(dWCb) / Math.Sin(dWBb)
                txtSC.Text = Format(dSC, "0.0000")
                RestBerechnen()
            End If

        End If
        ' As in the A case, the five-decimal rounding of the height is compared with dSB as a
        ' number.
        If dSB < dSA And (Format(dHilf0, "0.00000")) = dSB Then
            'gemacht
            Varianten_Zuruecksetzen()
            dWBb = dWB * dPI / 180.0#
            dWA = 90.0#
            dWAb = 90.0# * dPI / 180.0#
            txtWA.Text = "90,0000"
            dWC = 180.0# - dWA - dWB
            dWCb = dWC * dPI / 180.0#
            txtWC.Text = Format(dWC, "0.0000")                   'gamma
            dSC = dSB * Math.Sin(dWCb) / Math.Sin(dWBb)
            txtSC.Text = Format(dSC, "0.0000")                 'Seite c= Seite b
            RestBerechnen()
            Exit Sub
        End If
        If dSB < dSA Then
            If (Format(dSA * Math.Sin(dWB * dPI / 180#), "0.00000")) > dSB Then
                'gemacht
                Varianten_Zuruecksetzen()
                ' dHilf3 is arcsin(b / a) in degrees, the limit angle for B.
                Dim dHilf3 As Double = Math.Atan(dSB / dSA / Math.Sqrt(-dSB / dSA * dSB / dSA + 1.0#)) * 180.0# / dPI
                If dWB > dHilf3 Then
                    Dim res2 As Integer
                    res2 = MsgBox(" Der Winkel B ist größer als der Grenzwinkel für B (=" & dHilf3 & "°)." & vbCrLf & "Eine Dreieckskonstruktion ist für diese Werte unmöglich!", MsgBoxStyle.Information, "Hinweis")
                    Exit Sub
                Else
                    'weiter
                End If
            End If
            If (Format(dSA * Math.Sin(dWB * dPI / 180.0#), "0.00000")) < dSB Then
                Dim dHilf3 As Double = Math.Atan(dSB / dSA / Math.Sqrt(-dSB / dSA * dSB / dSA + 1.0#)) * 180.0# / dPI
                If dWB > dHilf3 Then
                    Dim res2 As Integer
                    res2 = MsgBox(" Der Winkel B ist größer als der Grenzwinkel für B (=" & dHilf3 & "°)." & vbCrLf & "Eine Dreieckskonstruktion ist für diese Werte unmöglich!", MsgBoxStyle.Information, "Hinweis")
                    Exit Sub
                Else
                    ' weiter
                End If
                ' When neither control is checked, the method shows the choice and stops; the
                ' result needs a later run with a choice made.
                If ob1.Checked = False And ob2.Checked = False Then 'keine Vorauswahl
                    Dim res2 As Integer
                    res2 = MsgBox("Für diese Werte gibt es 2 Möglichkeiten für den Winkel A" & vbCrLf & "Bitte wählen Sie Ihre Variante!", MsgBoxStyle.Exclamation, "Variante wählen")
                    lblVariante.Visible = True
                    ob1.Visible = True
                    ob2.Visible = True
                    ob1.Checked = False
                    ob2.Checked = False
                    Exit Sub
                End If
                Dim dHilf2 As Double = dSA * Math.Sin(dWB * dPI / 180.0#) / dSB
                dWAb = Math.Atan(dHilf2 / Math.Sqrt(-dHilf2 * dHilf2 + 1.0#))
                ' Ag and Abg are typed Object, so the arithmetic on Ag below is late-bound; Ag
                ' holds the acute solution in degrees.
                Dim Ag As Object = dWAb * 180.0# / dPI
                Dim Abg As Object = dWAb
                If ob1.Checked = True Then
                    txtWA.Text = Format(Ag, "0.0000")
                    dWA = Ag
                    dWC = 180 - Ag - dWB
                    ' For the acute choice, a C that is not positive empties the A box and stops.
                    If dWC <= 0 Then
                        txtWA.Text = ""
                        res = MsgBox("Eine Dreieckskonstruktion ist für diese Werte unmöglich!", MsgBoxStyle.Information, "Hinweis")
                        Exit Sub
                    End If
                Else 'Variante Außen
                    ' The obtuse variant is the supplement 180 − Ag, which has the same sine as
                    ' Ag.
                    Dim Ag2 As Double = 180 - Ag
                    If Ag + dWB >= 180 Then                 'Grenzprüfung
                        res = MsgBox("Eine Dreieckskonstruktion ist für diese Werte unmöglich!", MsgBoxStyle.Information, "Hinweis")
                        Exit Sub
                    End If
                    Dim Ab2 As Double = Ag2 * dPI / 180.0#
                    txtWA.Text = Format(Ag2, "0.0000")
                    dWA = Ag2
                    dWC = 180.0# - dWB - Ag2
                End If
                dWCb = dWC * dPI / 180.0#
                txtWC.Text = Format(dWC, "0.0000")                   'gamma
                ' c follows from b/sin B as the common ratio.
                dSC = dSB * Math.Sin(dWCb) / Math.Sin(dWBb)
                txtSC.Text = Format(dSC, "0.0000")                 'Seite c= Seite b
                RestBerechnen()
            End If
        End If
        Exit Sub

ERROR_REACTION:
        res = MsgBox("Es ist ein Fehler aufgetreten.", MsgBoxStyle.Critical, "Fehler")

    End Sub
    ''' <summary>
    ''' Same four-way split for sides a and c with angle A, solving for C: a ≥ c gives one triangle,
    ''' c·sin A = a gives a right angle at C, c·sin A &gt; a gives none, and c·sin A &lt; a gives
    ''' two. Unlike the two methods above, the limit tests use &gt;=, so an A exactly at arcsin(a/c)
    ''' is rejected as well.
    ''' </summary>
    Private Sub modsAsCwA()
        On Error GoTo ERROR_REACTION
        Dim dHilf0 As Double = dSC * Math.Sin(dWA * dPI / 180.0#)         'Grenzsinuslänge C berechnen

        If dSA >= dSC Then

            ' With a = c, C equals A, so an A of 90 or more leaves no room for B.
            If dWA >= 90 And dSA = dSC Then

                Dim res As Integer
                res = MsgBox("Diese Werte ergeben kein Dreieck.", MsgBoxStyle.Exclamation, "Fehler")
                Exit Sub
            Else
                Varianten_Zuruecksetzen()
                Dim dHilf2 As Double = dSC * Math.Sin(dWA * dPI / 180.0#) / dSA
                dWCb = Math.Atan(dHilf2 / Math.Sqrt(-dHilf2 * dHilf2 + 1.0#))
                dWC = dWCb * 180.0# / dPI
                txtWC.Text = Format(dWC, "0.0000")                   'gamma
                ' B is what remains of 180 after A and C; b then divides by sin A, using a dWAb
                ' that must already hold A in radians.
                dWB = 180.0 - dWA - dWC
                dWBb = dWB * dPI / 180.0#
                txtWB.Text = Format(dWB, "0.0000")
                dSB = dSA * Math.Sin(dWBb) / Math.Sin(dWAb)
                txtSB.Text = Format(dSB, "0.0000")
                RestBerechnen()
            End If
        End If

        ' Right angle at C when the rounded height c·sin A equals a.
        If dSA < dSC And (Format(dSC * Math.Sin(dWA * dPI / 180.0#), "0.00000")) = dSA Then
            'gemacht
            Varianten_Zuruecksetzen()
            dWAb = dWA * dPI / 180.0#
            dWC = 90.0#
            dWCb = 90.0# * dPI / 180.0#
            txtWC.Text = "90,0000"                   'gamma
            dWB = 180.0# - dWA - dWC
            dWBb = dWB * dPI / 180.0#
            txtWB.Text = Format(dWB, "0.0000")
            dSB = dSA * Math.Sin(dWBb) / Math.Sin(dWAb)
            txtSB.Text = Format(dSB, "0.0000")
            RestBerechnen()
            Exit Sub
        End If

        If dSA < dSC Then
            If (Format(dSC * Math.Sin(dWA * dPI / 180.0#), "0.00000")) > dSA Then

                Varianten_Zuruecksetzen()        'gemacht
                ' dHilf3 is arcsin(a / c) in degrees, the limit angle for A.
                Dim dHilf3 As Double = Math.Atan(dSA / dSC / Math.Sqrt(-dSA / dSC * dSA / dSC + 1.0#)) * 180.0# / dPI
                If dWA >= dHilf3 Then
                    Dim res As Integer
                    res = MsgBox(" Der Winkel A ist größer als der Grenzwinkel für A (=" & dHilf3 & "°)." & vbCrLf & "Eine Dreieckskonstruktion ist für diese Werte unmöglich!", MsgBoxStyle.Information, "Hinweis")
                    Exit Sub
                Else
                    'weiter
                End If
            End If
            If (Format(dSC * Math.Sin(dWA * dPI / 180.0#), "0.00000")) < dSA Then
                Dim dHilf3 As Double = Math.Atan(dSA / dSC / Math.Sqrt(-dSA / dSC * dSA / dSC + 1.0#)) * 180.0# / dPI
                If dWA >= dHilf3 Then
                    Dim res As Integer
                    res = MsgBox(" Der Winkel A ist größer als der Grenzwinkel für A (=" & dHilf3 & "°)." & vbCrLf & "Eine Dreieckskonstruktion ist für diese Werte unmöglich!", MsgBoxStyle.Information, "Hinweis")
                    Exit Sub
                Else
                    'weiter
                End If

                ' When no variant has been chosen, the method shows the choice and stops before
                ' computing anything.
                If ob1.Checked = False And ob2.Checked = False Then 'keine Variantenauswahl
                    Dim res As Integer
                    res = MsgBox("Für diese Werte gibt es 2 Möglichkeiten für den Winkel C" & vbCrLf & "Bitte wählen Sie Ihre Variante!", MsgBoxStyle.Exclamation, "Variante wählen")
                    lblVariante.Visible = True
                    ob1.Visible = True
                    ob2.Visible = True
                    Exit Sub
                End If
                ' The acute C is arcsin(c·sin A / a); dWAb is set next because b is found by
                ' dividing by sin A.
                Dim dHilf2 As Double = dSC * Math.Sin(dWA * dPI / 180.0#) / dSA
                dWCb = Math.Atan(dHilf2 / Math.Sqrt(-dHilf2 * dHilf2 + 1.0#))
                dWAb = dWA * dPI / 180.0#
                Dim Cg As Double = dWCb * 180.0# / dPI
                Dim Cbg As Double = dWCb
                If ob1.Checked = True Then
                    txtWC.Text = Format(Cg, "0.0000")
                    dWC = Cg
                    dWB = 180.0# - dWA - Cg
                Else 'Variante Außen
                    ' The obtuse variant takes the supplement of the acute C.
                    Dim Cg2 As Double = 180.0# - Cg
                    Dim Cb2 As Double = Cg2 * dPI / 180.0#
                    txtWC.Text = Format(Cg2, "0.0000")
                    dWC = Cg2
                    dWB = 180.0# - dWA - Cg2
                End If
                ' B must stay above 0; otherwise the C box is emptied and the method stops.
                If dWB <= 0 Then
                    txtWC.Text = ""
                    Dim res As Integer
                    res = MsgBox("Eine Dreieckskonstruktion ist für diese Werte unmöglich!", MsgBoxStyle.Information, "Hinweis")
                    Exit Sub
                End If
                dWBb = dWB * dPI / 180.0#
                txtWB.Text = Format(dWB, "0.0000")
                ' Law of sines: b = a · sin B / sin A.
                dSB = dSA * Math.Sin(dWBb) / Math.Sin(dWAb)
                txtSB.Text = Format(dSB, "0.0000")
                RestBerechnen()
            End If
        End If
        Exit Sub

' Any runtime error in this method, including one from RestBerechnen called here, ends with this
' generic message.
ERROR_REACTION:
        Dim res2 As Integer
        res2 = MsgBox("Es ist ein Fehler aufgetreten.", MsgBoxStyle.Critical, "Fehler")

    End Sub

End Class
