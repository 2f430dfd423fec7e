' Handles the buttons of the triangle form. btStart reads the checked input fields: sides SA, SB,
' SC and angles WA, WB, WC. It converts the given angles to radians, then uses the pattern of
' filled boxes to pick one solver, which fills in the missing sides and angles and hands on to
' RestBerechnen. Sides, angles (degrees in dW*, radians in dW*b), zoom and shift are form-level
' fields shared by all these methods, so the solvers rely on btStart having set them first. The
' zoom and shift buttons only change dZoom, ShiftX or ShiftY, then redraw by running btClear_Click
' and btStart_Click again, which recomputes everything from the text boxes.
Partial Public Class frmDreiecke
    Inherits System.Windows.Forms.Form

    '*******************************************************
    '
    'Eventhandler der Form
    '
    '*******************************************************
    Private Sub btStart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btStart.Click
        ' Any runtime error jumps to Err1 at the end and leaves the handler without a message, for
        ' example text that cannot be converted when assigned to dSA and the other Double fields.
        On Error GoTo Err1
        ' While bolFormStart is set, the handler does nothing.
        If bolFormStart Then
            Exit Sub
        End If

        ' VarClear and btClear_Click run before any check, so even a run that the checks below
        ' reject has already gone through them.
        VarClear()
        btClear_Click(sender, e)

        'Bedingungen für Fehlermeldungen
        If (cbSA.Checked = True And txtSA.Text = "") Or (cbSB.Checked = True And txtSB.Text = "") Or (cbSC.Checked = True And txtSC.Text = "") _
            Or (cbWA.Checked = True And txtWA.Text = "") Or (cbWB.Checked = True And txtWB.Text = "") Or (cbWC.Checked = True And txtWC.Text = "") Then
            MsgBox("Keines der 3 mit Häkchen versehenen Eingabefelder darf leer sein!", MsgBoxStyle.Exclamation, "Fehler")
            Exit Sub
        End If

        ' Only reached when no checked box has empty text; this catches the case where nothing was
        ' typed at all.
        If txtSA.Text = "" And txtSB.Text = "" And txtSC.Text = "" And txtWA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then
            MsgBox("Alle Eingabefelder sind leer!" & vbNewLine & "Bitte versehen Sie 3 Eingabefelder mit Häckchen" & vbNewLine & "und tragen Sie dort Werte ein.", MsgBoxStyle.Exclamation, "Fehler")
            Exit Sub
        End If

        ' The label text is compared as a string: "0", "1" and "2" stop the run with a message,
        ' and any other text goes on.
        iZ = lblZaehler.Text

        Select Case iZ
            Case "0"
                MsgBox("Es wurden keine drei Eingabefelder ausgewählt.", MsgBoxStyle.Exclamation, "Fehler")
                Exit Sub
            Case "1"
                MsgBox("Es wurde nur ein Eingabefeld ausgewählt.", MsgBoxStyle.Exclamation, "Fehler")
                Exit Sub
            Case "2"
                MsgBox("Es wurden nur zwei Eingabefelder ausgewählt.", MsgBoxStyle.Exclamation, "Fehler")
                Exit Sub
        End Select

        Sperren()

        ' An empty shift box is written back as 0, so the shift buttons, which read the box, later
        ' find a number in it.
        If txtShiftX.Text = "" Then
            txtShiftX.Text = "0"
            ShiftX = 0
        Else
            ShiftX = txtShiftX.Text
        End If

        If txtShiftY.Text = "" Then
            txtShiftY.Text = "0"
            ShiftY = 0
        End If

        ' Only filled boxes are read. The dispatch below tells given values from missing ones by
        ' testing whether the other boxes are empty.
        If txtSA.Text <> "" Then
            dSA = txtSA.Text
        End If
        If txtSB.Text <> "" Then
            dSB = txtSB.Text
        End If
        If txtSC.Text <> "" Then
            dSC = txtSC.Text
        End If
        If txtWA.Text <> "" Then
            dWA = txtWA.Text
            ' Converts degrees to radians: 60° gives 60 × π / 180 ≈ 1.0472. The solvers pass the
            ' radian copies to the Math functions.
            dWAb = dWA * dPI / 180
        End If
        If txtWB.Text <> "" Then
            dWB = txtWB.Text
            dWBb = dWB * dPI / 180
        End If
        If txtWC.Text <> "" Then
            dWC = txtWC.Text
            dWCb = dWC * dPI / 180
        End If


        'Aufruf einzelner Module

        '
        'Seite-Seite-Seite
        '
        If dSA <> 0 And dSB <> 0 And dSC <> 0 And txtWA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then
            ' Each branch needs its three values nonzero and the other three boxes empty, so at
            ' most one branch matches. A zero value or a fourth filled box matches none, and the
            ' run ends at cbSA.Focus without a message.
            sTYP = "SSS"
            modSSS()
            Exit Sub
        End If

        '
        'Seite-Winkel-Seite
        '
        If dSA <> 0 And dSB <> 0 And dWC <> 0 And txtSC.Text = "" And txtWA.Text = "" And txtWB.Text = "" Then
            sTYP = "SWS"
            ' Two sides and the angle between them: modSWSC handles a, b with C; modSWSB handles
            ' a, c with B; modSWSA handles b, c with A.
            modSWSC()
            Exit Sub
        End If

        If dSA <> 0 And dSC <> 0 And dWB <> 0 And txtSB.Text = "" And txtWA.Text = "" And txtWC.Text = "" Then
            sTYP = "SWS"
            modSWSB()
            Exit Sub
        End If

        If dSB <> 0 And dSC <> 0 And dWA <> 0 And txtSA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then
            sTYP = "SWS"
            modSWSA()
            Exit Sub
        End If

        '
        'Winkel-Seite-Winkel
        '
        If dWA <> 0 And dWB <> 0 And dSC <> 0 And txtWC.Text = "" And txtSA.Text = "" And txtSB.Text = "" Then
            ' With two angles and one side, the third angle is 180 minus the other two; for
            ' example 50° and 60° give 70°. It is written into its box before the solver runs. The
            ' given side decides the solver: c goes to modwAsCwB, b to modwAsBwC and a to
            ' modwBsAwC.
            dWC = 180 - dWA - dWB
            dWCb = dWC * dPI / 180
            txtWC.Text = dWC
            sTYP = "WSW"
            modwAsCwB()
            Exit Sub
        End If

        If dWA <> 0 And dWC <> 0 And dSC <> 0 And txtWB.Text = "" And txtSA.Text = "" And txtSB.Text = "" Then
            dWB = 180 - dWA - dWC
            dWBb = dWB * dPI / 180
            txtWB.Text = dWB
            sTYP = "WSW"
            modwAsCwB()
            Exit Sub
        End If

        If dWB <> 0 And dWC <> 0 And dSC <> 0 And txtWA.Text = "" And txtSA.Text = "" And txtSB.Text = "" Then
            dWA = 180 - dWB - dWC
            dWAb = dWA * dPI / 180
            txtWA.Text = dWA
            sTYP = "WSW"
            modwAsCwB()
            Exit Sub
        End If
        '****************************************************************************************
        If dWA <> 0 And dWC <> 0 And dSB <> 0 And txtWB.Text = "" And txtSA.Text = "" And txtSC.Text = "" Then
            ' Same completion of the missing angle, here for a given side b.
            dWB = 180 - dWA - dWC
            dWBb = dWB * dPI / 180
            txtWB.Text = dWB
            sTYP = "WSW"
            modwAsBwC()
            Exit Sub
        End If
        If dWA <> 0 And dWB <> 0 And dSB <> 0 And txtWC.Text = "" And txtSA.Text = "" And txtSC.Text = "" Then
            dWC = 180 - dWA - dWB
            dWCb = dWC * dPI / 180
            txtWC.Text = dWC
            sTYP = "WSW"
            modwAsBwC()
            Exit Sub
        End If
        If dWB <> 0 And dWC <> 0 And dSB <> 0 And txtWA.Text = "" And txtSA.Text = "" And txtSC.Text = "" Then
            dWA = 180 - dWB - dWC
            dWAb = dWA * dPI / 180
            txtWA.Text = dWA
            sTYP = "WSW"
            modwAsBwC()
            Exit Sub
        End If
        '****************************************************************************************
        If dWB <> 0 And dWC <> 0 And dSA <> 0 And txtWA.Text() = "" And txtSB.Text() = "" And txtSC.Text() = "" Then
            ' Same completion of the missing angle, here for a given side a.
            dWA = 180 - dWB - dWC
            dWAb = dWA * dPI / 180
            txtWA.Text = dWA
            sTYP = "WSW"
            modwBsAwC()
            Exit Sub
        End If
        If dWA <> 0 And dWC <> 0 And dSA <> 0 And txtWB.Text() = "" And txtSB.Text() = "" And txtSC.Text() = "" Then
            dWB = 180 - dWA - dWC
            dWBb = dPI * dWB / 180
            txtWB.Text = dWB
            sTYP = "WSW"
            modwBsAwC()
            Exit Sub
        End If
        If dWA <> 0 And dWB <> 0 And dSA <> 0 And txtWC.Text() = "" And txtSB.Text() = "" And txtSC.Text() = "" Then
            dWC = 180 - dWA - dWB
            dWCb = dWC * dPI / 180
            txtWC.Text = dWC
            sTYP = "WSW"
            modwBsAwC()
            Exit Sub
        End If

        '
        'Seite-Winkel-Winkel
        '
        If dSA <> 0 And dSB <> 0 And dWA <> 0 And txtSC.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then
            ' Two sides and an angle that is not between them. Each of the six combinations has
            ' its own routine, and all of them set sTYP to "WSW".
            sTYP = "WSW"
            modsAsBwA()
            Exit Sub
        End If

        If dSA <> 0 And dSB <> 0 And dWB <> 0 And txtSC.Text = "" And txtWA.Text = "" And txtWC.Text = "" Then
            sTYP = "WSW"
            modsAsBwB()
            Exit Sub
        End If

        If dSA <> 0 And dSC <> 0 And dWA <> 0 And txtSB.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then
            sTYP = "WSW"
            modsAsCwA()
            Exit Sub
        End If

        If dSA <> 0 And dSC <> 0 And dWC <> 0 And txtSB.Text = "" And txtWA.Text = "" And txtWB.Text = "" Then
            sTYP = "WSW"
            modsAsCwC()
            Exit Sub
        End If

        If dSB <> 0 And dSC <> 0 And dWB <> 0 And txtSA.Text = "" And txtWA.Text = "" And txtWC.Text = "" Then
            sTYP = "WSW"
            modsBsCwB()
            Exit Sub
        End If

        If dSB <> 0 And dSC <> 0 And dWC <> 0 And txtSA.Text = "" And txtWA.Text = "" And txtWB.Text = "" Then
            sTYP = "WSW"
            modsBsCwC()
            Exit Sub
        End If

        '
        'Winkel-Winkel-Winkel
        '
        If dWA <> 0 And dWB <> 0 And dWC <> 0 And txtSA.Text = "" And txtSB.Text = "" And txtSC.Text = "" Then
            ' Three angles alone are only reported by modWWW, never solved.
            sTYP = "WWW"
            modWWW()
            Exit Sub
        End If

        cbSA.Focus()

' Target of On Error; the handler simply ends here.
Err1:

    End Sub
    Private Sub btMinus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btMinus.Click

        ' The bound is checked before the step, so a zoom of exactly 0.5 still drops to 0.4, and
        ' only below 0.5 does it stop.
        If dZoom < 0.5 Then
        Else
            dZoom = dZoom - 0.1
            ' Redraws by clearing and rerunning btStart_Click, which recomputes the triangle from
            ' the text boxes with the new zoom.
            btClear_Click(sender, e)
            btStart_Click(sender, e)
        End If

    End Sub
    Private Sub btPlus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btPlus.Click

        ' Mirror of btMinus: a zoom of 1.1 or less still gets one more 0.1 step.
        If dZoom > 1.1 Then
        Else
            dZoom = dZoom + 0.1
            btClear_Click(sender, e)
            btStart_Click(sender, e)
        End If

    End Sub
    Private Sub btLinks_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btLinks.Click

        ' The box is read first, so a value typed by hand is the starting point. The step is 25
        ' and the −400 bound is tested before stepping, so −390 still moves to −415.
        ShiftX = txtShiftX.Text

        If ShiftX <= -400 Then
        Else
            ShiftX = ShiftX - 25
            txtShiftX.Text = ShiftX
            btClear_Click(sender, e)
            btStart_Click(sender, e)
        End If

    End Sub
    Private Sub btRechts_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btRechts.Click

        ' Same as btLinks toward +400; at 400 or more nothing changes.
        ShiftX = txtShiftX.Text

        If ShiftX >= 400 Then
        Else
            ShiftX = ShiftX + 25
            txtShiftX.Text = ShiftX
            btClear_Click(sender, e)
            btStart_Click(sender, e)
        End If

    End Sub
    Private Sub btOben_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btOben.Click

        ' btOben raises ShiftY and btUnten lowers it, in steps of 25 within ±400. btStart does not
        ' reassign ShiftY when its box is filled, so the value set here is the one the redraw
        ' uses.
        ShiftY = txtShiftY.Text

        If ShiftY >= 400 Then
        Else
            ShiftY = ShiftY + 25
            txtShiftY.Text = ShiftY
            btClear_Click(sender, e)
            btStart_Click(sender, e)
        End If

    End Sub
    Private Sub btUnten_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btUnten.Click

        ShiftY = txtShiftY.Text

        If ShiftY <= -400 Then
        Else
            ShiftY = ShiftY - 25
            txtShiftY.Text = ShiftY
            btClear_Click(sender, e)
            btStart_Click(sender, e)
        End If

    End Sub

    '*******************************************************
    '
    'Winkel-Winkel-Winkel
    '
    '*******************************************************
    Private Sub modWWW()
        Varianten_Zuruecksetzen()

        ' Exact Double comparison of the sum with 180: 60, 60, 60 gets the first message and 60,
        ' 60, 70 the second. Either way no triangle is drawn.
        If dWA + dWB + dWC = 180 Then
            MsgBox("Die Winkelsumme ist zwar 180°, aber" & vbNewLine & "mit 3 Winkel alleine ist kein Dreieck eindeutig bestimmt.", MsgBoxStyle.Exclamation, "Kein eindeutiges Dreieck konstruierbar")
        Else
            MsgBox("Die Winkelsumme ist ungleich 180°." & vbNewLine & "Diese Winkel ergeben niemals ein Dreieck!", MsgBoxStyle.Exclamation, "Kein Dreieck konstruierbar")
        End If

    End Sub

    '*******************************************************
    '
    'Seite-Seite-Seite
    '
    '*******************************************************
    Private Sub modSSS()
        ' Runtime errors during the solution land in the same Err1 block as the failed side check.
        On Error GoTo Err1

        Varianten_Zuruecksetzen()

        ' Double arithmetic raises no error for sides that form no triangle, so they go to Err1
        ' before anything is computed.
        If dSA + dSB <= dSC Or dSA + dSC <= dSB Or dSB + dSC <= dSA Then GoTo Err1

        Dim dc, dD As Double, dU, dV As Double

        ' The branch picks the longest side, with ties going to the first test that matches. The
        ' angles opposite the two other sides come from arccos, and the angle opposite the longest
        ' side is 180 minus those two.
        If dSA >= dSC And dSA >= dSB Then

            ' By the law of cosines, dU = (a² + c² − b²) / (2ac) = cos B and dV = (a² + b² − c²) /
            ' (2ab) = cos C.
            dU = -(dSB * dSB - dSC * dSC - dSA * dSA) / (2 * dSC * dSA)
            dV = -(dSC * dSC - dSA * dSA - dSB * dSB) / (2 * dSA * dSB)

            ' Atan(−x / √(1 − x²)) + 2·Atan(1) equals arccos x, because 2·Atan(1) is π/2.
            dWBb = Math.Atan(-dU / Math.Sqrt(-dU * dU + 1)) + 2 * Math.Atan(1)
            dWCb = Math.Atan(-dV / Math.Sqrt(-dV * dV + 1)) + 2 * Math.Atan(1)

            dWB = dWBb * 180 / dPI
            dWC = dWCb * 180 / dPI
            dWA = 180 - dWB - dWC
            dWAb = dWA * dPI / 180

            ' The boxes show four decimals, while the fields keep full precision for
            ' RestBerechnen.
            txtWA.Text = Format(dWA, "0.0000")
            txtWB.Text = Format(dWB, "0.0000")
            txtWC.Text = Format(dWC, "0.0000")

        ElseIf dSB >= dSC And dSB >= dSA Then

            dc = -(dSA * dSA - dSB * dSB - dSC * dSC) / (2 * dSB * dSC)
            dD = -(dSC * dSC - dSA * dSA - dSB * dSB) / (2 * dSA * dSB)
            dWAb = Math.Atan(-dc / Math.Sqrt(-dc * dc + 1)) + 2 * Math.Atan(1)
            dWCb = Math.Atan(-dD / Math.Sqrt(-dD * dD + 1)) + 2 * Math.Atan(1)
            dWA = dWAb * 180 / dPI
            dWC = dWCb * 180 / dPI
            dWB = 180 - dWA - dWC
            dWBb = dWB * dPI / 180

            txtWA.Text = Format(dWA, "0.0000")
            txtWB.Text = Format(dWB, "0.0000")
            txtWC.Text = Format(dWC, "0.0000")

        ElseIf dSC >= dSA And dSC >= dSB Then

            ' Example with a = 3, b = 4, c = 5. dc = (16 + 25 − 9) / 40 = 0.8 gives A ≈ 36.8699°.
            ' dU = (9 + 25 − 16) / 30 = 0.6 gives B ≈ 53.1301°. That leaves C = 90°.
            dc = -(dSA * dSA - dSB * dSB - dSC * dSC) / (2 * dSB * dSC)
            dU = -(dSB * dSB - dSC * dSC - dSA * dSA) / (2 * dSC * dSA)
            dWAb = Math.Atan(-dc / Math.Sqrt(-dc * dc + 1)) + 2 * Math.Atan(1)
            dWBb = Math.Atan(-dU / Math.Sqrt(-dU * dU + 1)) + 2 * Math.Atan(1)
            dWA = dWAb * 180 / dPI
            dWB = dWBb * 180 / dPI
            dWC = 180 - dWA - dWB
            dWCb = dWC * dPI / 180

            txtWA.Text = Format(dWA, "0.0000")
            txtWB.Text = Format(dWB, "0.0000")
            txtWC.Text = Format(dWC, "0.0000")

        Else
        End If
        ' Called once all three sides, all three angles and their radian copies are set.
        RestBerechnen()
        Exit Sub

' Re-checks the side sums to choose the message: the sum message for the triangle-inequality jump,
' and a general message for any other runtime error.
Err1:   'Zu erwartende Fehlermeldungen

        If dSA + dSB <= dSC Or dSA + dSC <= dSB Or dSB + dSC <= dSA Then
            MsgBox("Die Summe zweier Seiten ist kleiner oder gleich der dritten Seite." & vbNewLine & "Dieses Gebilde ergibt kein Dreieck!", MsgBoxStyle.Critical, "Fehler")
        Else
            MsgBox("Dieses Gebilde ergibt kein Dreieck.", MsgBoxStyle.Critical, "Fehler")
        End If

    End Sub

    '*******************************************************
    '
    'Seite-Winkel-Seite
    '
    '*******************************************************
    Private Sub modSWSC()
        On Error GoTo Err1
        Varianten_Zuruecksetzen()

        ' Repeats btStart's condition and re-reads the boxes. If the condition does not hold, the
        ' computation is skipped and RestBerechnen runs with the fields as they are.
        If txtSA.Text <> "" And txtSB.Text <> "" And txtWC.Text <> "" And txtSC.Text = "" And txtWA.Text = "" And txtWB.Text = "" Then
            dSA = txtSA.Text
            dSB = txtSB.Text
            dWC = txtWC.Text
            dWCb = dWC * dPI / 180

            Dim tanAB, AB As Double, B As Double
            ' Law of tangents: tan((A − B)/2) = (a − b)/(a + b) · cot(C/2). AB is therefore half
            ' the difference of A and B, in degrees.
            tanAB = (dSA - dSB) / (dSA + dSB) * 1 / Math.Tan(dWCb / 2)
            AB = Math.Atan(tanAB) * 180 / dPI
            ' Half the sum of A and B, since A + B = 180 − C.
            B = 90 - dWC / 2
            ' Sum plus half-difference gives A, and sum minus half-difference gives B. For a = 5,
            ' b = 3, C = 60°: tanAB ≈ 0.4330, AB ≈ 23.4132, the half-sum is 60, so A ≈ 83.4132°
            ' and B ≈ 36.5868°.
            dWA = B + AB
            dWB = -(AB - B)

            dWAb = dWA * dPI / 180
            dWBb = dWB * dPI / 180

            txtWA.Text = Format(dWA, "0.0000")
            txtWB.Text = Format(dWB, "0.0000")

            ' Law of sines, c = a · sin C / sin A. The example gives c ≈ 4.3589, matching √(25 + 9
            ' − 30 · cos 60°) = √19.
            dSC = dSA * Math.Sin(dWCb) / Math.Sin(dWAb)
            txtSC.Text = Format(dSC, "0.0000")

        End If
        RestBerechnen()
        Exit Sub

Err1:

        ' Any runtime error in the computation above shows this single message.
        MsgBox("Dieses Gebilde ergibt kein Dreieck.", MsgBoxStyle.Critical, "Fehler")

    End Sub
    Private Sub modSWSB()
        On Error GoTo Err1
        Varianten_Zuruecksetzen()

        ' Same steps as modSWSC with b as the unknown side, a and c given, and B the angle between
        ' them.
        If txtSA.Text <> "" And txtSC.Text <> "" And txtWB.Text <> "" And txtSB.Text = "" And txtWA.Text = "" And txtWC.Text = "" Then
            dSA = txtSA.Text
            dSC = txtSC.Text
            dWB = txtWB.Text
            dWBb = dWB * dPI / 180

            Dim tanAC, AC As Double, C As Double
            ' AC is (A − C)/2 and C is (A + C)/2 = 90 − B/2. When a = c, AC is 0, so A = C = 90 −
            ' B/2.
            tanAC = (dSA - dSC) / (dSA + dSC) * 1 / Math.Tan(dWBb / 2)
            AC = Math.Atan(tanAC) * 180 / dPI
            C = 90 - dWB / 2
            dWA = C + AC
            dWC = -(AC - C)

            dWAb = dWA * dPI / 180
            dWCb = dWC * dPI / 180

            txtWA.Text = Format(dWA, "0.0000")
            txtWC.Text = Format(dWC, "0.0000")

            ' Law of sines, b = a · sin B / sin A, using the just computed A.
            dSB = dSA * Math.Sin(dWBb) / Math.Sin(dWAb)
            txtSB.Text = Format(dSB, "0.0000")

        End If
        RestBerechnen()
        Exit Sub

Err1:

        MsgBox("Dieses Gebilde ergibt kein Dreieck.", MsgBoxStyle.Critical, "Fehler")

    End Sub

End Class
