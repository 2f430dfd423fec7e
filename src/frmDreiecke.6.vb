' Solves a triangle from two sides and an angle opposite one of them, for the pairings a, c, C; b,
' c, B; and b, c, C. RestBerechnen then derives the perimeter, heights, area, circumradius,
' inradius, angle bisectors, medians and centre coordinates, and ends by calling Dreieck_zeichnen.
' All methods share the form's fields, where each angle is kept in degrees (dWA) and radians
' (dWAb), and each result is also written to its text box with four decimals. In the ambiguous
' case the first run only shows the option buttons ob1 and ob2, so the solver must run again after
' one is chosen to take the acute or the obtuse solution. The CheckedChanged handlers cap the
' ticked inputs at three through the counter in lblZaehler and the re-entry flag bolCheckbox,
' while cbShift and cbHA redo the work by calling btClear_Click before btStart_Click.
Partial Public Class frmDreiecke
    Inherits System.Windows.Forms.Form

    '___________________________________________________________________

    Private Sub modsAsCwC()

        ' Exceptions raised below, for example when a formatted string cannot be converted back
        ' for a comparison, go to ErrorHandler. Double results such as NaN from Math.Sqrt of a
        ' negative number raise nothing and pass through unreported.
        On Error GoTo ErrorHandler

        ' When c, the side opposite the given angle C, is at least as long as a, the law of sines
        ' gives at most one triangle; otherwise zero, one or two are possible.
        Select Case dSC

            Case Is >= dSA
                ' With a = c the triangle is isosceles, so A would equal C, and two angles of 90°
                ' or more cannot fit into 180°.
                If (dWC >= 90) And (dSA = dSC) Then    '###  kein Dreieck möglich
                    Dim oErg As Integer = MsgBox("Diese Werte ergeben kein Dreieck.", MsgBoxStyle.Exclamation, "Fehler")
                    Exit Sub
                Else
                    ' Varianten_Zuruecksetzen runs on each path that yields at most one solution
                    ' and is skipped in the two-solution branch, where ob1 and ob2 are read.
                    Varianten_Zuruecksetzen()
                    ' Law of sines, sin A = a·sin C / c; for example a = 5, c = 10, C = 30° gives
                    ' 0.25.
                    Dim dHelp1 As Double = dSA * System.Math.Sin(dWC * dPI / 180) / dSC
                    ' Atan(x / Sqrt(1 - x²)) is arcsin x for |x| < 1, in radians. Here a ≤ c makes
                    ' A ≤ C, so the acute root is the right one. At x = 1 the Double division
                    ' yields infinity, whose arctangent is π/2.
                    dWAb = System.Math.Atan(dHelp1 / System.Math.Sqrt(-dHelp1 * dHelp1 + 1))
                    dWA = dWAb * 180 / dPI
                    txtWA.Text = Format(dWA, "0.0000")
                    ' The third angle follows from the angle sum, in degrees, and is then
                    ' converted to radians for the sine below.
                    dWB = 180 - dWA - dWC
                    dWBb = dWB * dPI / 180
                    txtWB.Text = Format(dWB, "0.0000")
                    ' Law of sines again, b = c·sin B / sin C, taking the radian field dWCb for C.
                    dSB = dSC * System.Math.Sin(dWBb) / System.Math.Sin(dWCb)
                    txtSB.Text = Format(dSB, "0.0000")
                    ' RestBerechnen needs all three sides and both forms of every angle, so it is
                    ' called only after they are set.
                    RestBerechnen()
                End If

            Case Is < dSA
                ' Format returns a string that is converted back to Double for the comparison, so
                ' a·sin C is compared with c rounded to five decimals. For example a = 10, C =
                ' 30°, c = 5 gives 5.00000, which counts as equal, so A is a right angle.
                If (Format(dSA * System.Math.Sin(dWC * dPI / 180), "0.00000") = dSC) Then     '###  90°-Dreieck
                    Varianten_Zuruecksetzen()
                    dWCb = dWC * dPI / 180
                    dWA = 90
                    dWAb = 90 * dPI / 180
                    ' The text is written as a fixed literal with a comma separator rather than
                    ' through Format.
                    txtWA.Text = "90,0000"
                    dWB = 180 - dWA - dWC
                    dWBb = dWB * dPI / 180
                    txtWB.Text = Format(dWB, "0.0000")
                    dSB = dSC * System.Math.Sin(dWBb) / System.Math.Sin(dWCb)
                    txtSB.Text = Format(dSB, "0.0000")
                    RestBerechnen()

                ElseIf (Format(dSA * System.Math.Sin(dWC * dPI / 180), "0.00000") > dSC) Then   '###  kein Dreieck

                    ' In this branch a·sin C exceeds c, so side c is too short to reach the
                    ' opposite side.
                    Varianten_Zuruecksetzen()
                    ' The limit angle is arcsin(c / a) in degrees; a = 10 and c = 5 give 30°. It
                    ' uses the same Atan form of arcsin as above.
                    Dim dGw As Double = System.Math.Atan((dSC / dSA) / Math.Sqrt(-(dSC / dSA) * (dSC / dSA) + 1)) * 180 / dPI
                    ' The message appears only when C is not below the limit, and nothing is shown
                    ' otherwise. Since a·sin C > c already implies C above the limit, apart from
                    ' fifth-decimal rounding, the message is what normally results.
                    If dWC < dGw Then
                    Else
                        Dim oErg = MsgBox(" Der Winkel C ist größer als der Grenzwinkel für C (=" & dGw & "°)." & eol &
                                          "Eine Dreieckskonstruktion ist für diese Werte unmöglich!",
                                                  MsgBoxStyle.Information, "Hinweis")
                    End If

                ElseIf (Format(dSA * System.Math.Sin(dWC * dPI / 180), "0.00000") < dSC) Then      '###   2 Möglichkeiten

                    ' First pass through the ambiguous case: no variant is chosen yet, so the user
                    ' is asked to pick one and nothing is solved.
                    If ob1.Checked = False And ob2.Checked = False Then    '###  Optionsfelder anzeigen
                        ' With a·sin C < c, an acute C is always below arcsin(c / a), so this
                        ' check rejects only C of 90° or more, which cannot lie opposite the
                        ' shorter side c.
                        Dim dGw As Double = System.Math.Atan((dSC / dSA) / Math.Sqrt(-(dSC / dSA) * (dSC / dSA) + 1)) * 180 / dPI
                        If dWC < dGw Then
                        Else
                            Dim oHinweis = MsgBox(" Der Winkel C ist größer als der Grenzwinkel für C (=" & dGw & "°)." & eol &
                                              "Eine Dreieckskonstruktion ist für diese Werte unmöglich!",
                                                      MsgBoxStyle.Information, "Hinweis")
                            Exit Sub
                        End If
                        Dim oErg As Integer = MsgBox("Für diese Werte gibt es 2 Möglichkeiten für den Winkel C" & eol &
                                                     "Bitte wählen Sie Ihre Variante!", MsgBoxStyle.Exclamation, "Variante wählen")
                        ' Revealing lblVariante, ob1 and ob2 lets the user pick a variant; the
                        ' solution comes only on the next call of this method.
                        lblVariante.Visible = True
                        ob1.Visible = True
                        ob2.Visible = True

                    Else
                        '###  Löse System
                        Dim dHelp4 As Double = dSA * System.Math.Sin(dWC * dPI / 180) / dSC
                        ' The acute candidate for A from sin A = a·sin C / c. For example a = 10,
                        ' c = 8, C = 30° gives sin A = 0.625 and A ≈ 38.68°.
                        dWAb = System.Math.Atan(dHelp4 / System.Math.Sqrt(-dHelp4 * dHelp4 + 1))
                        dWCb = dWC * dPI / 180

                        ' Only the degree value of this candidate is used below.
                        Dim dWASpez1 As Double = dWAb * 180 / dPI
                        Dim dWASpez1b As Double = dWAb

                        ' ob1 takes the acute A; with the numbers above, B = 180 − 30 − 38.68 =
                        ' 111.32°.
                        If ob1.Checked = True Then
                            txtWA.Text = Format(dWASpez1, "0.0000")
                            dWA = dWASpez1
                            dWB = 180 - dWC - dWASpez1
                            ' A non-positive B means the chosen A leaves no room for a third
                            ' angle. The A already written to txtWA is cleared again before the
                            ' method gives up.
                            If dWB <= 0 Then
                                txtWA.Text = ""
                                Dim oErg = MsgBox("Eine Dreieckskonstruktion ist für diese Werte unmöglich!", MsgBoxStyle.Information, "Hinweis")
                                Exit Sub
                            End If
                            dWBb = dWB * dPI / 180
                            txtWB.Text = Format(dWB, "0.0000")
                            dSB = dSC * System.Math.Sin(dWBb) / System.Math.Sin(dWCb)
                            txtSB.Text = Format(dSB, "0.0000")
                            RestBerechnen()
                        ElseIf ob2.Checked = True Then
                            ' ob2 takes the supplement of the acute A, which has the same sine.
                            ' With the numbers above, A = 141.32° and B = 8.68°.
                            Dim dWASpez2 As Double = 180 - dWASpez1
                            Dim dWASpez2b As Double = dWASpez2 * dPI / 180
                            txtWA.Text = Format(dWASpez2, "0.0000")
                            dWA = dWASpez2
                            dWB = 180 - dWC - dWASpez2
                            ' If C is obtuse, the supplementary A pushes the angle sum past 180°,
                            ' and this guard catches it.
                            If dWB <= 0 Then
                                txtWA.Text = ""
                                Dim oErg = MsgBox("Eine Dreieckskonstruktion ist für diese Werte unmöglich!", MsgBoxStyle.Information, "Hinweis")
                                Exit Sub
                            End If

                            dWBb = dWB * dPI / 180
                            txtWB.Text = Format(dWB, "0.0000")
                            dSB = dSC * System.Math.Sin(dWBb) / System.Math.Sin(dWCb)
                            txtSB.Text = Format(dSB, "0.0000")
                            RestBerechnen()
                        End If
                    End If
                End If
        End Select

        ' Keeps the normal path from running on into the error message.
        Exit Sub

ErrorHandler:
        ' Any runtime error ends in this single generic message, leaving any fields already
        ' written as they are.
        Dim oErr As Integer = MsgBox("Es ist ein Fehler aufgetreten.", MsgBoxStyle.Critical, "Fehler")
    End Sub

    '___________________________________________________________________

    Private Sub modsBsCwB()

        On Error GoTo ErrorHandler

        ' Same scheme as modsAsCwC with sides b, c and angle B: B lies opposite b, so b ≥ c allows
        ' only one triangle.
        Select Case dSB

            Case Is >= dSC
                ' If b = c then C = B, and two angles of at least 90° cannot form a triangle.
                If (dWB >= 90) And (dSB = dSC) Then    '###  kein Dreieck möglich
                    Dim oErg As Integer = MsgBox("Diese Werte ergeben kein Dreieck.", MsgBoxStyle.Exclamation, "Fehler")
                    Exit Sub
                Else
                    Varianten_Zuruecksetzen()
                    ' sin C = c·sin B / b, and the arcsin form below yields the acute C, which c ≤
                    ' b requires.
                    Dim dHelp1 As Double = dSC * System.Math.Sin(dWB * dPI / 180) / dSB
                    dWCb = System.Math.Atan(dHelp1 / System.Math.Sqrt(-dHelp1 * dHelp1 + 1))
                    dWC = dWCb * 180 / dPI
                    txtWC.Text = Format(dWC, "0.0000")
                    dWA = 180 - dWB - dWC
                    dWAb = dWA * dPI / 180
                    txtWA.Text = Format(dWA, "0.0000")
                    ' a = b·sin A / sin B, taking B in radians from dWBb.
                    dSA = dSB * System.Math.Sin(dWAb) / System.Math.Sin(dWBb)
                    txtSA.Text = Format(dSA, "0.0000")
                    RestBerechnen()
                End If

            Case Is < dSC
                ' The height c·sin B, rounded to five decimals, equals b, so C is the right angle.
                If (Format(dSC * System.Math.Sin(dWB * dPI / 180), "0.00000") = dSB) Then     '###  90°-Dreieck
                    Varianten_Zuruecksetzen()
                    dWBb = dWB * dPI / 180
                    dWC = 90
                    dWCb = 90 * dPI / 180
                    txtWC.Text = "90,0000"
                    dWA = 180 - dWB - dWC
                    dWAb = dWA * dPI / 180
                    txtWA.Text = Format(dWA, "0.0000")
                    dSA = dSB * System.Math.Sin(dWAb) / System.Math.Sin(dWBb)
                    txtSA.Text = Format(dSA, "0.0000")
                    RestBerechnen()

                ElseIf (Format(dSC * System.Math.Sin(dWB * dPI / 180), "0.00000") > dSB) Then   '###  kein Dreieck

                    Varianten_Zuruecksetzen()
                    ' The limit angle for B is arcsin(b / c); for b = 4 and c = 8 it is 30°.
                    Dim dGw As Double = System.Math.Atan((dSB / dSC) / Math.Sqrt(-(dSB / dSC) * (dSB / dSC) + 1)) * 180 / dPI
                    If dWB < dGw Then
                    Else
                        Dim oErg = MsgBox(" Der Winkel B ist größer als der Grenzwinkel für B (=" & dGw & "°)." & eol &
                                          "Eine Dreieckskonstruktion ist für diese Werte unmöglich!",
                                                  MsgBoxStyle.Information, "Hinweis")
                    End If

                ElseIf (Format(dSC * System.Math.Sin(dWB * dPI / 180), "0.00000") < dSB) Then      '###   2 Möglichkeiten

                    ' First call in the ambiguous case: check the limit, ask for a variant and
                    ' show the option buttons, without solving.
                    If ob1.Checked = False And ob2.Checked = False Then    '###  Optionsfelder anzeigen
                        Dim dGw As Double = System.Math.Atan((dSB / dSC) / Math.Sqrt(-(dSB / dSC) * (dSB / dSC) + 1)) * 180 / dPI
                        If dWB < dGw Then
                        Else
                            Dim oHinweis = MsgBox(" Der Winkel B ist größer als der Grenzwinkel für B (=" & dGw & "°)." & eol &
                                              "Eine Dreieckskonstruktion ist für diese Werte unmöglich!",
                                                      MsgBoxStyle.Information, "Hinweis")
                            Exit Sub
                        End If
                        Dim oErg As Integer = MsgBox("Für diese Werte gibt es 2 Möglichkeiten für den Winkel C" & eol &
                                                     "Bitte wählen Sie Ihre Variante!", MsgBoxStyle.Exclamation, "Variante wählen")
                        lblVariante.Visible = True
                        ob1.Visible = True
                        ob2.Visible = True

                    Else
                        '###  Löse System
                        Dim dHelp4 As Double = dSC * System.Math.Sin(dWB * dPI / 180) / dSB
                        ' Acute candidate for C; the ob2 branch takes its supplement 180° − C.
                        dWCb = System.Math.Atan(dHelp4 / System.Math.Sqrt(-dHelp4 * dHelp4 + 1))
                        dWBb = dWB * dPI / 180

                        Dim dWCSpez1 As Double = dWCb * 180 / dPI
                        Dim dWCSpez1b As Double = dWCb

                        ' The acute C is written to txtWC first and cleared again if A comes out
                        ' non-positive.
                        If ob1.Checked = True Then
                            txtWC.Text = Format(dWCSpez1, "0.0000")
                            dWC = dWCSpez1
                            dWA = 180 - dWB - dWCSpez1
                            If dWA <= 0 Then
                                txtWC.Text = ""
                                Dim oErg = MsgBox("Eine Dreieckskonstruktion ist für diese Werte unmöglich!", MsgBoxStyle.Information, "Hinweis")
                                Exit Sub
                            End If
                            dWAb = dWA * dPI / 180
                            txtWA.Text = Format(dWA, "0.0000")
                            dSA = dSB * System.Math.Sin(dWAb) / System.Math.Sin(dWBb)
                            txtSA.Text = Format(dSA, "0.0000")
                            RestBerechnen()
                        ElseIf ob2.Checked = True Then
                            ' The obtuse alternative; for example B = 30° and an acute C of 40°
                            ' give C = 140° and A = 10°.
                            Dim dWCSpez2 As Double = 180 - dWCSpez1
                            Dim dWCSpez2b As Double = dWCSpez2 * dPI / 180
                            txtWC.Text = Format(dWCSpez2, "0.0000")
                            dWC = dWCSpez2
                            dWA = 180 - dWB - dWCSpez2
                            ' Rejects an obtuse C that leaves no room for A.
                            If dWA <= 0 Then
                                txtWC.Text = ""
                                Dim oErg = MsgBox("Eine Dreieckskonstruktion ist für diese Werte unmöglich!", MsgBoxStyle.Information, "Hinweis")
                                Exit Sub
                            End If
                            dWAb = dWA * dPI / 180
                            txtWA.Text = Format(dWA, "0.0000")
                            dSA = dSB * System.Math.Sin(dWAb) / System.Math.Sin(dWBb)
                            txtSA.Text = Format(dSA, "0.0000")
                            RestBerechnen()
                        End If
                    End If
                End If
        End Select

        Exit Sub

ErrorHandler:
        Dim oErr As Integer = MsgBox("Es ist ein Fehler aufgetreten.", MsgBoxStyle.Critical, "Fehler")
    End Sub

    '___________________________________________________________________

    Private Sub modsBsCwC()

        On Error GoTo ErrorHandler

        ' Sides b, c and angle C: when c ≥ b, B ≤ C, so the acute arcsin is the only solution.
        Select Case dSC

            Case Is >= dSB
                ' If b = c then B = C, and a right or obtuse pair cannot form a triangle.
                If (dWC >= 90) And (dSB = dSC) Then    '###  kein Dreieck möglich
                    Dim oErg As Integer = MsgBox("Diese Werte ergeben kein Dreieck.", MsgBoxStyle.Exclamation, "Fehler")
                    Exit Sub
                Else
                    Varianten_Zuruecksetzen()
                    ' sin B = b·sin C / c, turned into B by the same arcsin form.
                    Dim dHelp1 As Double = dSB * System.Math.Sin(dWC * dPI / 180) / dSC
                    dWBb = System.Math.Atan(dHelp1 / System.Math.Sqrt(-dHelp1 * dHelp1 + 1))
                    dWB = dWBb * 180 / dPI
                    txtWB.Text = Format(dWB, "0.0000")
                    dWA = 180 - dWB - dWC
                    dWAb = dWA * dPI / 180
                    txtWA.Text = Format(dWA, "0.0000")
                    ' a = c·sin A / sin C by the law of sines.
                    dSA = dSC * System.Math.Sin(dWAb) / System.Math.Sin(dWCb)
                    txtSA.Text = Format(dSA, "0.0000")
                    RestBerechnen()
                End If

            Case Is < dSB
                ' The height b·sin C equals c at five decimals, so B is the right angle.
                If (Format(dSB * System.Math.Sin(dWC * dPI / 180), "0.00000") = dSC) Then     '###  90°-Dreieck
                    Varianten_Zuruecksetzen()
                    dWCb = dWC * dPI / 180
                    dWB = 90
                    dWBb = 90 * dPI / 180
                    txtWB.Text = "90,0000"
                    dWA = 180 - dWB - dWC
                    dWAb = dWA * dPI / 180
                    txtWA.Text = Format(dWA, "0.0000")
                    dSA = dSC * System.Math.Sin(dWAb) / System.Math.Sin(dWCb)
                    txtSA.Text = Format(dSA, "0.0000")
                    RestBerechnen()

                ElseIf (dSC < dSB) And (Format(dSB * System.Math.Sin(dWC * dPI / 180), "0.00000") > dSC) Then

                    ' The extra test dSC < dSB repeats the Case condition and is always true here.
                    Varianten_Zuruecksetzen()
                    Dim dGw As Double = System.Math.Atan((dSC / dSB) / Math.Sqrt(-(dSC / dSB) * (dSC / dSB) + 1)) * 180 / dPI
                    ' Unlike the other two solvers, the message here needs C strictly above the
                    ' limit arcsin(c / b).
                    If dWC > dGw Then
                        Dim oErg = MsgBox(" Der Winkel C ist größer als der Grenzwinkel für C (=" & dGw & "°)." & eol &
                                          "Eine Dreieckskonstruktion ist für diese Werte unmöglich!",
                                                  MsgBoxStyle.Information, "Hinweis")
                    End If

                ElseIf (dSC < dSB) And (Format(dSB * System.Math.Sin(dWC * dPI / 180), "0.00000") < dSC) Then      '###   2 Möglichkeiten

                    ' Here the limit is checked before the option test, so an obtuse C is also
                    ' refused after a variant has been chosen.
                    Dim dGw As Double = System.Math.Atan((dSC / dSB) / Math.Sqrt(-(dSC / dSB) * (dSC / dSB) + 1)) * 180 / dPI
                    If dWC > dGw Then
                        Dim oErg = MsgBox(" Der Winkel C ist größer als der Grenzwinkel für C (=" & dGw & "°)." & eol &
                                          "Eine Dreieckskonstruktion ist für diese Werte unmöglich!",
                                                  MsgBoxStyle.Information, "Hinweis")
                        Exit Sub
                    End If

                    ' No variant chosen yet: only prompt and reveal the option buttons.
                    If ob1.Checked = False And ob2.Checked = False Then    '###  Optionsfelder anzeigen
                        Dim oErg As Integer = MsgBox("Für diese Werte gibt es 2 Möglichkeiten für den Winkel B" & eol &
                                                     "Bitte wählen Sie Ihre Variante!", MsgBoxStyle.Exclamation, "Variante wählen")
                        lblVariante.Visible = True
                        ob1.Visible = True
                        ob2.Visible = True

                    Else
                        '###  Löse System
                        Dim dHelp4 As Double = dSB * System.Math.Sin(dWC * dPI / 180) / dSC
                        ' Acute candidate for B; for b = 10, c = 8 and C = 30° it is about 38.68°.
                        dWBb = System.Math.Atan(dHelp4 / System.Math.Sqrt(-dHelp4 * dHelp4 + 1))
                        dWCb = dWC * dPI / 180

                        Dim dWBSpez1 As Double = dWBb * 180 / dPI
                        Dim dWBSpez1b As Double = dWBb

                        ' ob1 takes the acute B, leaving A = 180 − C − B.
                        If ob1.Checked = True Then
                            txtWB.Text = Format(dWBSpez1, "0.0000")
                            dWB = dWBSpez1
                            dWA = 180 - dWC - dWBSpez1
                            If dWA <= 0 Then
                                txtWB.Text = ""
                                Dim oErg = MsgBox("Eine Dreieckskonstruktion ist für diese Werte unmöglich!", MsgBoxStyle.Information, "Hinweis")
                                Exit Sub
                            End If
                            dWAb = dWA * dPI / 180
                            txtWA.Text = Format(dWA, "0.0000")
                            dSA = dSC * System.Math.Sin(dWAb) / System.Math.Sin(dWCb)
                            txtSA.Text = Format(dSA, "0.0000")
                            RestBerechnen()
                        ElseIf ob2.Checked = True Then
                            ' ob2 takes the supplement, about 141.32° in the example, which leaves
                            ' A ≈ 8.68°.
                            Dim dWBSpez2 As Double = 180 - dWBSpez1
                            Dim dWBSpez2b As Double = dWBSpez2 * dPI / 180
                            txtWB.Text = Format(dWBSpez2, "0.0000")
                            dWB = dWBSpez2
                            dWA = 180 - dWC - dWBSpez2
                            ' A non-positive A means the obtuse B is too large, so the written B
                            ' is cleared and solving stops.
                            If dWA <= 0 Then
                                txtWB.Text = ""
                                Dim oErg = MsgBox("Eine Dreieckskonstruktion ist für diese Werte unmöglich!", MsgBoxStyle.Information, "Hinweis")
                                Exit Sub
                            End If
                            dWAb = dWA * dPI / 180
                            txtWA.Text = Format(dWA, "0.0000")
                            dSA = dSC * System.Math.Sin(dWAb) / System.Math.Sin(dWCb)
                            txtSA.Text = Format(dSA, "0.0000")
                            RestBerechnen()
                        End If
                    End If
                End If
        End Select

        Exit Sub

ErrorHandler:
        Dim oErr As Integer = MsgBox("Es ist ein Fehler aufgetreten.", MsgBoxStyle.Critical, "Fehler")
    End Sub

    '___________________________________________________________________

    Private Sub RestBerechnen()

        '###  Dreiecksumfang berechnen
        dUU = dSA + dSB + dSC
        ' RestBerechnen expects all sides and angles in both degrees and radians, and it ends by
        ' calling Dreieck_zeichnen once every value below is set.
        txtUU.Text = Format(dUU, "0.0000")

        '###  Dreieckshöhen berechnen
        dHA = dSC * Math.Sin(dWBb)
        ' The height onto side a is c·sin B; for the 3-4-5 triangle with C = 90° it is 4.
        txtHA.Text = Format(dHA, "0.0000")
        ' The height onto side b is c·sin A, and the height onto side c is a·sin B; the 3-4-5
        ' triangle gives 3 and 2.4.
        dHB = dSC * Math.Sin(dWAb)
        txtHB.Text = Format(dHB, "0.0000")
        dHC = dSA * Math.Sin(dWBb)
        txtHC.Text = Format(dHC, "0.0000")

        '###  Dreiecksfläche berechnen
        dFA = dSC * dHC / 2
        ' The area is half of side c times its height; the 3-4-5 triangle gives 5·2.4/2 = 6.
        txtFA.Text = Format(dFA, "0.0000")

        '###  Radius des Umkreises berechnen
        dRU = dSC / (2 * Math.Sin(dWCb))
        ' Circumradius R = c / (2·sin C); the 3-4-5 triangle gives 2.5.
        txtRU.Text = Format(dRU, "0.0000")

        '###  Radius des Inkreises berechnen
        dRI = 4 * dRU * Math.Sin(dWA * dPI / 360) * Math.Sin(dWB * dPI / 360) * Math.Sin(dWC * dPI / 360)
        ' The inradius is 4R·sin(A/2)·sin(B/2)·sin(C/2), where dPI/360 converts half of each
        ' degree angle to radians; the 3-4-5 triangle gives 1.
        txtRI.Text = Format(dRI, "0.0000")

        '###  Koordinaten berechnen !!
        Xi = dRI / Math.Tan(dWA * dPI / 2 / 180)
        ' Xi = r / tan(A/2) is the distance from A to the incircle's touching point on c; with A ≈
        ' 36.87° and r = 1 it is 3. Yi is the radius itself.
        Yi = dRI
        ' The circumcentre lies on the perpendicular bisector of c, so its x is c/2.
        Xu = dSC / 2
        ' Its distance from c is √(R² − (c/2)²). If A or B is 90° or more the positive root is
        ' always taken; otherwise cbShift chooses the sign.
        If (dWA >= 90) Or (dWB >= 90) Then
            Yu = Math.Sqrt(dRU * dRU - (dSC / 2) * (dSC / 2))
        Else
            If Not cbShift.Checked Then
                ' (dSC / 2) * dSC / 2 equals c²/4, the same value as above; the 3-4-5 triangle
                ' gives √(6.25 − 6.25) = 0.
                Yu = Math.Sqrt(dRU * dRU - (dSC / 2) * dSC / 2)
            Else
                Yu = -Math.Sqrt(dRU * dRU - (dSC / 2) * dSC / 2)
            End If
        End If


        '###  Berechnen der Halbierenden
        dWHA = 2 * dSB * dSC * Math.Cos(dWA * dPI / 360) / (dSB + dSC)
        ' The bisector from A is 2bc·cos(A/2) / (b + c).
        txtWHA.Text = Format(dWHA, "0.0000")
        ' In the triangle formed by A, B and the foot of the bisector from B, the angle at the
        ' foot is 180 − A − B/2, so the law of sines gives c·sin A over its sine.
        dWHB = dSC * Math.Sin(dWA * dPI / 180) / Math.Sin((180 - dWA - dWB / 2) * dPI / 180)
        txtWHB.Text = Format(dWHB, "0.0000")
        ' The bisector from C works the same way, with side b and the foot angle 180 − A − C/2.
        dWHC = dSB * Math.Sin(dWA * dPI / 180) / Math.Sin((180 - dWA - dWC / 2) * dPI / 180)
        txtWHC.Text = Format(dWHC, "0.0000")

        '###  Berechnen der Seitenhalbierenden
        dSHA = 0.5 * Math.Sqrt(dSB * dSB + dSC * dSC + 2 * dSB * dSC * Math.Cos(dWAb))
        ' Median to a: ½·√(b² + c² + 2bc·cos A); the medians to b and c below follow the same
        ' pattern.
        txtSHA.Text = Format(dSHA, "0.0000")
        dSHB = 0.5 * Math.Sqrt(dSA * dSA + dSC * dSC + 2 * dSA * dSC * Math.Cos(dWBb))
        txtSHB.Text = Format(dSHB, "0.0000")
        dSHC = 0.5 * Math.Sqrt(dSA * dSA + dSB * dSB + 2 * dSA * dSB * Math.Cos(dWCb))
        txtSHC.Text = Format(dSHC, "0.0000")

        '###  Dreieck zeichnen
        Dreieck_zeichnen()

    End Sub

    '___________________________________________________________________

    Private Sub cbSA_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbSA.CheckedChanged

        ' Set when this handler unchecks its own box below; the nested CheckedChanged event that
        ' causes returns here, clearing the flag without touching the counter.
        If bolCheckbox = True Then
            bolCheckbox = False
            Exit Sub
        End If

        ' The count of ticked inputs is kept as text in lblZaehler and converted to a number here.
        iZ = lblZaehler.Text
        ' Unticking always frees one of the three slots.
        If (cbSA.Checked = False) Then
            iZ = iZ - 1
            lblZaehler.Text = iZ
            bolCheckbox = False
        Else
            ' At most three inputs may be ticked; a fourth tick is undone. For example, with the
            ' counter at 3, the flag is set, the box is unticked, the nested event only clears the
            ' flag, and the counter stays 3.
            If (cbSA.Checked = True) And (iZ < 3) Then
                iZ = iZ + 1
                lblZaehler.Text = iZ
                txtSA.Focus()
            Else
                ' The flag must be set before Checked changes, because that change raises this
                ' handler again at once.
                bolCheckbox = True
                cbSA.Checked = False
            End If
        End If

    End Sub

    '___________________________________________________________________

    Private Sub cbSB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbSB.CheckedChanged

        ' Same counting and re-entry rule as cbSA, for side b.
        If bolCheckbox = True Then
            bolCheckbox = False
            Exit Sub
        End If

        iZ = lblZaehler.Text
        If (cbSB.Checked = False) Then
            iZ = iZ - 1
            lblZaehler.Text = iZ
            bolCheckbox = False
        Else
            If (cbSB.Checked = True) And (iZ < 3) Then
                iZ = iZ + 1
                lblZaehler.Text = iZ
                txtSB.Focus()
            Else
                bolCheckbox = True
                cbSB.Checked = False
            End If
        End If

    End Sub

    '___________________________________________________________________

    Private Sub cbSC_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbSC.CheckedChanged

        ' Same counting and re-entry rule as cbSA, for side c.
        If bolCheckbox = True Then
            bolCheckbox = False
            Exit Sub
        End If

        iZ = lblZaehler.Text
        If (cbSC.Checked = False) Then
            iZ = iZ - 1
            lblZaehler.Text = iZ
            bolCheckbox = False
        Else
            If (cbSC.Checked = True) And (iZ < 3) Then
                iZ = iZ + 1
                lblZaehler.Text = iZ
                txtSC.Focus()
            Else
                bolCheckbox = True
                cbSC.Checked = False
            End If
        End If

    End Sub

    '___________________________________________________________________

    Private Sub cbShift_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbShift.CheckedChanged
        ' Changing the sign choice for the circumcentre height redoes everything: clear first,
        ' then start again.
        Call btClear_Click(sender, e)
        Call btStart_Click(sender, e)
    End Sub

    '___________________________________________________________________

    Private Sub cbWA_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbWA.CheckedChanged

        ' Same counting and re-entry rule as cbSA, for angle A.
        If bolCheckbox = True Then
            bolCheckbox = False
            Exit Sub
        End If

        iZ = lblZaehler.Text
        If (cbWA.Checked = False) Then
            iZ = iZ - 1
            lblZaehler.Text = iZ
            bolCheckbox = False
        Else
            If (cbWA.Checked = True) And (iZ < 3) Then
                iZ = iZ + 1
                lblZaehler.Text = iZ
                txtWA.Focus()
            Else
                bolCheckbox = True
                cbWA.Checked = False
            End If
        End If

    End Sub

    '___________________________________________________________________

    Private Sub cbWB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbWB.CheckedChanged

        ' Same counting and re-entry rule as cbSA, for angle B.
        If bolCheckbox = True Then
            bolCheckbox = False
            Exit Sub
        End If

        iZ = lblZaehler.Text
        If (cbWB.Checked = False) Then
            iZ = iZ - 1
            lblZaehler.Text = iZ
            bolCheckbox = False
        Else
            If (cbWB.Checked = True) And (iZ < 3) Then
                iZ = iZ + 1
                lblZaehler.Text = iZ
                txtWB.Focus()
            Else
                bolCheckbox = True
                cbWB.Checked = False
            End If
        End If

    End Sub

    '___________________________________________________________________

    Private Sub cbWC_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbWC.CheckedChanged

        ' Same counting and re-entry rule as cbSA, for angle C.
        If bolCheckbox = True Then
            bolCheckbox = False
            Exit Sub
        End If

        iZ = lblZaehler.Text
        If (cbWC.Checked = False) Then
            iZ = iZ - 1
            lblZaehler.Text = iZ
            bolCheckbox = False
        Else
            If (cbWC.Checked = True) And (iZ < 3) Then
                iZ = iZ + 1
                lblZaehler.Text = iZ
                txtWC.Focus()
            Else
                bolCheckbox = True
                cbWC.Checked = False
            End If
        End If

    End Sub

    '___________________________________________________________________

    Private Sub cbHA_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbHA.CheckedChanged

        ' With all six input boxes empty there is nothing to recompute.
        If (txtSA.Text = "") And (txtSB.Text = "") And (txtSC.Text = "") And (txtWA.Text = "") And (txtWB.Text = "") And (txtWC.Text = "") Then
        Else

            ' Any ticked input whose box is still empty stops the recomputation, so btStart_Click
            ' only runs once every ticked value has been entered.
            If cbSA.Checked = True And txtSA.Text = "" Then Exit Sub
            If cbSB.Checked = True And txtSB.Text = "" Then Exit Sub
            If cbSC.Checked = True And txtSC.Text = "" Then Exit Sub

            If cbWA.Checked = True And txtWA.Text = "" Then Exit Sub
            If cbWB.Checked = True And txtWB.Text = "" Then Exit Sub
            If cbWC.Checked = True And txtWC.Text = "" Then Exit Sub

            ' Clear before start, the same order as for cbShift.
            Call btClear_Click(sender, e)
            Call btStart_Click(sender, e)
        End If

    End Sub

End Class
