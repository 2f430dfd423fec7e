' Renders a triangle and any extra lines and circles the user ticks into a fresh bitmap that lblBG
' shows, scaled to fit the label and moved by the two shift text boxes. Dreieck_zeichnen reads
' form-level values (dSA, dSB, dSC, the dW, dH and dWH values, dRI, dRU, dZoom, dPI) without
' checking them. It picks one of three layouts by testing dWA and dWB against 90. Each layout lays
' the dSC segment horizontally at screen height ssy and derives a pixel scale Zoom. It then draws
' three sides and one item per checked box, and finally moves lblA, lblB and lblC beside the
' corners, hiding any that would leave the picture. Any runtime error ends in Skip_Drawing, which
' frees the drawing objects, hides the three labels and tells the user.
Option Strict Off
Option Explicit On
Partial Public Class frmDreiecke
    Inherits System.Windows.Forms.Form
#Region "Dreieck_zeichnen"
	Private Sub Dreieck_zeichnen()
		
		Dim x1, x2, y2 As Double
		Dim i, j As Double
		Dim xxx, Zoom, ssy As Double
		Dim R As Double
		Dim d, aa As Double
		Dim xw As Double
		Dim lx, ly As Double
		' Screen coordinates are Integer; with Option Strict Off each Double assigned to them is
		' rounded, and a value outside Integer range raises an overflow that lands in
		' Skip_Drawing.
		Dim sx1, sx2, sy1, sy2 As Integer
		' Every local starts at 0 on each call and only one layout branch runs, so a value a
		' branch never assigns, such as y11 in the first layout and x11 in the third, stays 0
		' there.
		Dim x11, y11 As Integer
		Dim r11 As Integer
		Dim rw As Double
        Dim aa2, xw2, yw2 As Double
		
		' Empty shift fields become "0" so the CDbl calls below get a number; other non-numeric
		' text still fails there and is handled by Skip_Drawing.
		If txtShiftX.Text = "" Then txtShiftX.Text = "0"
		If txtShiftY.Text = "" Then txtShiftY.Text = "0"
		
		' From here on any runtime error jumps to Skip_Drawing instead of propagating, so one bad
		' value abandons the whole picture.
		On Error GoTo Skip_Drawing
		
		' Initialize the drawing area
        Dim g2 As System.Drawing.Graphics
                ' Draws into a new bitmap that lblBG shows, so the label's repaints keep the drawing.
                lblBG.Image = New Bitmap(lblBG.Width, lblBG.Height)
                g2 = Graphics.FromImage(lblBG.Image)
                ' This one pen is shared by every line and circle below; each drawing step sets
                ' its own width and color before use.
                Dim p As New Pen(lblBG.BackColor)
                Dim w As Integer = lblBG.Width
                Dim h As Integer = lblBG.Height
		
		' Setzt Verschiebung passend zum Vorzeichen
		ShiftX = CDbl(txtShiftX.Text)
		' GDI+ y grows downward, so the sign flip makes a positive entry move the picture up.
		ShiftY = -CDbl(txtShiftY.Text)
		' Cleared first. The three layout tests that follow are mutually exclusive, so at most one
		' draws. When dWA and dWB are both 90 or more, the label stays blank and the corner labels
		' stay where they were.
		g2.Clear(lblBG.BackColor)
		
		'**********************************************************************************************
		'    stumpfwinkliges Dreieck, Winkel A
		'**********************************************************************************************
		If dWA >= 90 And dWB < 90 Then
			
			i = dSB * Math.Cos((180 - dWA) * dPI / 180)
			j = Math.Sqrt(dSC * dSC - dHB * dHB)
			' x1 is the full width of the figure in triangle units: the overhang dSB * cos(180 -
			' dWA) left of the baseline plus dSC.
			x1 = dSB * Math.Cos(((180 - dWA)) * dPI / 180) + dSC
			' Width and height factors each fit the figure into 6/8 of the label. For example, w =
			' 800 and x1 = 12 give x2 = 50, and h = 600 with dHC + j = 15 give y2 = 30.
			x2 = w * 6 / (x1 * (8))
			y2 = h * 6 / (8 * (dHC + j))
			
			' The smaller factor wins so the figure fits both ways (30 in that example); dZoom
			' then scales it further.
			If (x2) < (y2) Then Zoom = x2 Else Zoom = y2
			
			Zoom = Zoom * dZoom
			ly = dHC * Zoom
			' x11 is the apex overhang in pixels; the apex sits x11 to the left of the start of
			' the baseline.
			x11 = (dSB * Math.Cos((180 - dWA) * dPI / 180)) * Zoom
			lx = dSC * Zoom
			' xxx centres the whole width lx + x11 and is the apex's x; the baseline runs from xxx
			' + x11 to xxx + x11 + lx.
			xxx = (w - lx - x11) / 2
			' y11 is still 0 here, so ssy = (h + ly) / 2 and the figure's height is centred. For
			' example, h = 600 and ly = 200 put the baseline at 400 and the apex at 200.
			ssy = ((h - ly - y11) / 2 + ly) - y11
			'    zeichnen Dreieck
			ly = dHC * Zoom
			
			p.Width = 4
			p.Color = txtSC.BackColor
			'Zeichnen Linie CB , Seite a
			sx1 = xxx + x11 + ShiftX
			sy1 = ssy + ShiftY
			sx2 = xxx + x11 + lx + ShiftX
			sy2 = ssy + ShiftY
			' Baseline between the two lower corners, length lx = dSC * Zoom.
			g2.DrawLine(p, sx1, sy1, sx2, sy2)
			p.Width = 4
			p.Color = txtSA.BackColor
			'Linie AC , Seite b
			sx1 = xxx + x11 + lx + ShiftX
			sx2 = xxx + ShiftX
			sy1 = ssy + ShiftY
			sy2 = ssy - ly + ShiftY
			' From the right end of the baseline up to the apex at (xxx, ssy - ly).
			g2.DrawLine(p, sx1, sy1, sx2, sy2)
			p.Width = 4
			p.Color = txtSB.BackColor
			'Linie BA , Seite c
			sx1 = xxx + x11 + ShiftX
			sx2 = xxx + ShiftX
			sy1 = ssy + ShiftY
			sy2 = ssy - ly + ShiftY
			' From the left end of the baseline up to the same apex.
			g2.DrawLine(p, sx1, sy1, sx2, sy2)
			'Zeichnen Strecke hc
			If cbHC.Checked Then
							'	C---------------------
				p.Width = 1
				p.Color = txtHC.BackColor
				' With the apex left of the baseline, the height needs a thin extension of the
				' baseline back to the point below the apex, then the thicker vertical drawn next.
				sx1 = xxx + ShiftX
				sx2 = xxx + x11 + ShiftX
				sy1 = ssy + ShiftY
				sy2 = ssy + ShiftY
				g2.DrawLine(p, sx1, sy1, sx2, sy2)

							'	|
				p.Width = 2
				p.Color = txtHC.BackColor
				sx1 = xxx + ShiftX
				sx2 = sx1
				sy1 = ssy + ShiftY
				sy2 = ssy - ly + ShiftY
				g2.DrawLine(p, sx1, sy1, sx2, sy2)
			End If
			If cbHA.Checked Then
				aa2 = dHA * w / x1
				' The segment leaves the left end of the baseline at 90 - dWB above the
				' horizontal, length dHA * Zoom, split into a horizontal part aa and a vertical
				' part xw.
				aa = dHA * Math.Cos(((90 - dWB)) * dPI / 180) * Zoom
				xw = dHA * Math.Sin(((90 - dWB)) * dPI / 180) * Zoom
				p.Width = 2
				p.Color = txtHA.BackColor
				sx1 = xxx + x11 + ShiftX
				sy1 = ssy + ShiftY
				sx2 = (xxx + x11) + aa + ShiftX
				sy2 = (ssy) - xw + ShiftY
				g2.DrawLine(p, sx1, sy1, sx2, sy2)
			End If
			If cbHB.Checked Then
                ' The end point lies j from the left end in the 180 - dWA direction. The y part is
                ' added, so the point falls below the baseline. A thin line reaches it and a
                ' thicker one joins it to the right end.
                j = Math.Sqrt(dSC * dSC - dHB * dHB)
                xw2 = j * Math.Cos(((180 - dWA)) * dPI / 180)
                yw2 = j * Math.Sin(((180 - dWA)) * dPI / 180)
                aa = xw2 * Zoom
                xw = yw2 * Zoom
                p.Width = 1
                p.Color = txtHB.BackColor

                sx1 = xxx + x11 + ShiftX
                sy1 = ssy + ShiftY
                sx2 = (xxx + x11) + aa + ShiftX
                sy2 = (ssy) + xw + ShiftY
                g2.DrawLine(p, sx1, sy1, sx2, sy2)
                p.Width = 2
                p.Color = txtHB.BackColor
                sx1 = (xxx + x11) + aa + ShiftX
                sy1 = ssy + xw + ShiftY
                sx2 = xxx + x11 + lx + ShiftX
                sy2 = ssy + ShiftY
                g2.DrawLine(p, sx1, sy1, sx2, sy2)

			End If
			If cbSHA.Checked Then
                ' The end point is half of dSA from the right end at angle dWB above the baseline,
                ' measured from the left end as dSC minus that half's horizontal part.
                xw2 = (dSC - 0.5 * dSA * Math.Cos(dWB * dPI / 180))
                yw2 = 0.5 * dSA * Math.Sin(dWB * dPI / 180)
                aa = xw2 * Zoom : xw = yw2 * Zoom
                p.Width = 2
                p.Color = txtSHA.BackColor
                sx1 = xxx + x11 + ShiftX
                sy1 = ssy + ShiftY
                sx2 = (xxx + x11) + aa + ShiftX
                sy2 = (ssy) - xw + ShiftY
                g2.DrawLine(p, sx1, sy1, sx2, sy2)
			End If
			If cbSHB.Checked Then
                ' The start point is halfway along the side from the left end to the apex: half of
                ' dSB in the 180 - dWA direction, so it lies left of and above the left end. The
                ' line runs to the right end.
                xw2 = 0.5 * dSB * Math.Cos(((180 - dWA)) * dPI / 180)
                yw2 = 0.5 * dSB * Math.Sin(((180 - dWA)) * dPI / 180)
                aa = xw2 * Zoom
                xw = yw2 * Zoom
                p.Width = 2
                p.Color = txtSHB.BackColor
                sx1 = xxx + x11 - aa + ShiftX
                sy1 = ssy - xw + ShiftY
                sx2 = (xxx + x11) + lx + ShiftX
                sy2 = ssy + ShiftY
                g2.DrawLine(p, sx1, sy1, sx2, sy2)
			End If
			If cbSHC.Checked Then
                ' Joins the apex to the baseline's midpoint, half of dSC from its left end.
                xw2 = 0.5 * dSC
                aa = xw2 * Zoom
                p.Width = 2
                p.Color = txtSHC.BackColor
                sx1 = xxx + ShiftX
                sy1 = ssy - ly + ShiftY
                sx2 = (xxx + x11) + aa + ShiftX
                sy2 = (ssy) + ShiftY
                g2.DrawLine(p, sx1, sy1, sx2, sy2)
			End If
			If cbWHA.Checked Then
                ' The length comes from the law of sines, dSC * sin(dWB) / sin(180 - dWB - dWA /
                ' 2). It is split into x and y parts at dWA / 2 above the baseline, starting at
                ' the left end.
                xw2 = dSC * Math.Sin(dWB * dPI / 180) / Math.Sin((180 - dWB - 0.5 * dWA) * dPI / 180) * Math.Cos(0.5 * dWA * dPI / 180)
                yw2 = dSC * Math.Sin(dWB * dPI / 180) / Math.Sin((180 - dWB - 0.5 * dWA) * dPI / 180) * Math.Sin(0.5 * dWA * dPI / 180)
                aa = xw2 * Zoom : xw = yw2 * Zoom
                p.Width = 2
                p.Color = txtWHC.BackColor
                sx1 = xxx + x11 + ShiftX
                sy1 = ssy + ShiftY
                sx2 = (xxx + x11) + aa + ShiftX
                sy2 = (ssy) - xw + ShiftY
                g2.DrawLine(p, sx1, sy1, sx2, sy2)
			End If
			If cbWHB.Checked Then
                ' The start point lies sin(dWB / 2) * dSC / sin(180 - dWA - dWB / 2) from the left
                ' end, in the 180 - dWA direction toward the apex; the line ends at the right end.
                xw2 = Math.Sin(0.5 * dWB * dPI / 180) * dSC / Math.Sin((180 - dWA - 0.5 * dWB) * dPI / 180) * Math.Cos((180 - dWA) * dPI / 180)
                yw2 = Math.Sin(0.5 * dWB * dPI / 180) * dSC / Math.Sin((180 - dWA - 0.5 * dWB) * dPI / 180) * Math.Sin((180 - dWA) * dPI / 180)
                aa = xw2 * Zoom : xw = yw2 * Zoom
                p.Width = 2
                p.Color = txtWHC.BackColor
                sx1 = xxx + x11 - aa + ShiftX
                sy1 = ssy - xw + ShiftY
                sx2 = (xxx + x11) + lx + ShiftX
                sy2 = ssy + ShiftY
                g2.DrawLine(p, sx1, sy1, sx2, sy2)
            End If
			If cbWHC.Checked Then
                ' Horizontal distance from the left end to where this line meets the baseline,
                ' built from dHC, dWC and dWA; the line runs from the apex down to that point.
                xw2 = Math.Sin(0.5 * dWC * dPI / 180) * (dHC / Math.Cos((dWA - 90 + 0.5 * dWC) * dPI / 180)) / Math.Sin((dWA) * dPI / 180)
                aa = xw2 * Zoom
                p.Width = 2
                p.Color = txtWHC.BackColor
                sx1 = xxx + ShiftX
                sy1 = ssy - ly + ShiftY
                sx2 = (xxx + x11) + aa + ShiftX
                sy2 = (ssy) + ShiftY
                g2.DrawLine(p, sx1, sy1, sx2, sy2)
			End If
			If cbMSA.Checked Then

                p.Width = 2
                p.Color = cbMSA.BackColor
                ' The anchor is half of dSA from the right end at angle dWB. The two loops trace
                ' one straight line through it, slope tan(dWB - 90) on screen, out to each edge of
                ' the label.
                xw2 = 0.5 * dSA * Math.Cos(dWB * dPI / 180)
                aa = xw2 * Zoom
                yw2 = 0.5 * dSA * Math.Sin(dWB * dPI / 180)
                xw = yw2 * Zoom
                ' Steps one pixel right per pass until the label's right edge. A slope near
                ' vertical can push sy past Integer range and end in Skip_Drawing.
                For d = 0 To lblBG.Width - (xxx + x11 + lx - aa) - 1
                    sx1 = xxx + x11 + lx - aa + ShiftX + d
                    sy1 = ssy - xw + d * Math.Tan((dWB - 90) * dPI / 180) + ShiftY
                    sx2 = xxx + x11 + lx - aa + ShiftX + d + 1
                    sy2 = ssy - xw + (d + 1) * Math.Tan((dWB - 90) * dPI / 180) + ShiftY
                    g2.DrawLine(p, sx1, sy1, sx2, sy2)
                Next d
                ' Steps one pixel left per pass back to x = 0. The opposite tangent while moving
                ' left gives the same slope as the loop above, so both halves line up.
                For d = 0 To xxx + x11 + lx - aa - 1
                    sx1 = xxx + x11 + lx - aa + ShiftX - d
                    sy1 = ssy - xw + d * Math.Tan((90 - dWB) * dPI / 180) + ShiftY
                    sx2 = (xxx + x11 + lx - aa) + ShiftX - d - 1
                    sy2 = ssy - xw + (d + 1) * Math.Tan((90 - dWB) * dPI / 180) + ShiftY
                    g2.DrawLine(p, sx1, sy1, sx2, sy2)
                Next d
			End If
			If cbMSB.Checked Then

                p.Width = 2
                p.Color = cbMSB.BackColor
                ' Same construction with the anchor halfway along the side from the left end to
                ' the apex, and slope tan(90 - dWA).
                xw2 = 0.5 * dSB * Math.Cos(((180 - dWA)) * dPI / 180)
                aa = xw2 * Zoom
                yw2 = 0.5 * dSB * Math.Sin(((180 - dWA)) * dPI / 180)
                xw = yw2 * Zoom
                For d = 0 To lblBG.Width - (xxx + x11 - aa) - 1
                    sx1 = xxx + x11 - aa + ShiftX + d
                    sy1 = ssy - xw + d * Math.Tan((-dWA + 90) * dPI / 180) + ShiftY
                    sx2 = xxx + x11 - aa + ShiftX + d + 1
                    sy2 = ssy - xw + (d + 1) * Math.Tan((-dWA + 90) * dPI / 180) + ShiftY
                    g2.DrawLine(p, sx1, sy1, sx2, sy2)
                Next d
                For d = 0 To xxx + x11 - aa - 1
                    sx1 = xxx + x11 - aa + ShiftX - d
                    sy1 = ssy - xw + d * Math.Tan((dWA - 90) * dPI / 180) + ShiftY
                    sx2 = xxx + x11 - aa + ShiftX - d - 1
                    sy2 = ssy - xw + (d + 1) * Math.Tan((dWA - 90) * dPI / 180) + ShiftY
                    g2.DrawLine(p, sx1, sy1, sx2, sy2)
                Next d
			End If

			
			If cbMSC.Checked Then

                p.Width = 2
                p.Color = cbMSC.BackColor
                ' A full-height vertical through the baseline midpoint; its y ends are the label's
                ' edges, so ShiftY does not move it.
                xw2 = 0.5 * dSC
                aa = xw2 * Zoom
                sx1 = xxx + x11 + aa + ShiftX : sy1 = 0
                sx2 = xxx + x11 + aa + ShiftX : sy2 = lblBG.Height
                g2.DrawLine(p, sx1, sy1, sx2, sy2)
			End If
			
			If cbRI.Checked Then
                R = dSC * Math.Sin(0.5 * dWB * dPI / 180) / Math.Sin(180 - 0.5 * (dWA + dWB) * dPI / 180)
                ' Circle of diameter 2 * dRI * Zoom. Its box top is ssy minus that diameter, so
                ' its bottom rests on the baseline.
                yw2 = 2 * dRI
                xw = yw2 * Zoom
                sx2 = xw
                sy2 = sx2
                sy1 = ssy - xw + ShiftY
                ' The centre lies dRI / tan(dWA / 2) right of the left end; sx1 subtracts half the
                ' diameter to get the box's left edge.
                xw2 = dRI / Math.Tan(0.5 * dWA * dPI / 180)
                aa = xw2 * Zoom
                sx1 = xxx + x11 + aa - 0.5 * xw + ShiftX
                p.Width = 2
                p.Color = txtRI.BackColor
                g2.DrawEllipse(p, sx1, sy1, sx2, sy2)
			End If


			If cbRU.Checked Then
                ' Circle of diameter 2 * dRU * Zoom centred over the baseline midpoint. The centre
                ' height follows Pythagoras from the radius and half of dSC; for example, dRU = 5
                ' and dSC = 8 give 3.
                rw = 2 * dRU
                r11 = rw * Zoom
                sx2 = r11
                sy2 = r11
                p.Width = 2
                p.Color = txtRU.BackColor
                ' cbShift negates that height, putting the centre below the baseline instead.
                If cbShift.Checked = False Then
                    yw2 = Math.Sqrt(dRU * dRU - 0.25 * dSC * dSC)
                Else
                    yw2 = -Math.Sqrt(dRU * dRU - 0.25 * dSC * dSC)
                End If
                xw = yw2 * Zoom
                sy1 = ssy - xw - 0.5 * r11 + ShiftY
                xw2 = dSC / 2
                aa = xw2 * Zoom
                ' DrawEllipse takes a bounding box, so half the diameter is taken off the centre
                ' in both x and y.
                sx1 = xxx + x11 + aa - 0.5 * r11 + ShiftX
                g2.DrawEllipse(p, sx1, sy1, sx2, sy2)
			End If
			
			' The labels sit beside the corners at fixed pixel offsets. Each one is hidden when
			' its Left or Top is under 9 or above the label size minus 19, so a corner outside the
			' picture loses its label.
			lblA.Left = xxx + x11 + ShiftX - 20
			lblA.Top = ssy + ShiftY + 23
			If lblA.Top < 9 Or (lblA.Top > h - 19) Or lblA.Left < 9 Or (lblA.Left > w - 19) Then
                lblA.Visible = False
            Else
                lblA.Visible = True
            End If
			lblC.Left = xxx + ShiftX - 25
			lblC.Top = ssy + ShiftY - ly - 8
			If lblC.Top < 9 Or (lblC.Top > h - 19) Or lblC.Left < 9 Or (lblC.Left > w - 19) Then
                lblC.Visible = False
            Else
                lblC.Visible = True
            End If
			lblB.Left = xxx + ShiftX + x11 + lx - 8
			lblB.Top = ssy + ShiftY + 23
			If lblB.Top < 9 Or (lblB.Top > h - 19) Or lblB.Left < 9 Or (lblB.Left > w - 19) Then
                lblB.Visible = False
            Else
                lblB.Visible = True
            End If
			' Freed at the end of the branch; an error before this point leaves the cleanup to
			' Skip_Drawing.
			p.Dispose()
			g2.Dispose()
			
		End If
		
		'**********************************************************************************************
		'    stumpfwinkliges Dreieck, Winkel B
		'**********************************************************************************************
		If dWA < 90 And dWB >= 90 Then
			
			' Mirror of the first layout: the apex now overhangs to the right by dSA * cos(180 -
			' dWB), and the height factor adds sqrt(dSC² - dHA²).
			x1 = dSA * Math.Cos(((180 - dWB)) * dPI / 180) + dSC
			x2 = w * 6 / (x1 * (8))
			y2 = h * 6 / (8 * (dHC + Math.Sqrt(dSC * dSC - dHA * dHA)))
			
			If (x2) < (y2) Then Zoom = x2 Else Zoom = y2
			Zoom = Zoom * dZoom
			ly = dHC * Zoom
			x11 = (dSA * Math.Cos(((180 - dWB)) * dPI / 180)) * Zoom
			' Here y11 is set, already in pixels, and feeds both ssy and the cbHA drawing.
			y11 = Math.Sqrt(dSC * dSC - dHA * dHA) * Zoom
			lx = dSC * Zoom
			' The baseline runs from xxx to xxx + lx; the apex is at (xxx + lx + x11, ssy - ly).
			xxx = (w - lx - x11) / 2
			' For example, h = 600, ly = 200 and y11 = 100 give ssy = 600 - 150 - 150 = 300.
			ssy = h - ((h - ly - y11) / 2) - (0.25 * h)
			'    zeichnen Dreieck
			'Zeichnen Linie CB , Seite a
			p.Width = 4
			p.Color = txtSC.BackColor
			sx1 = xxx + ShiftX
			sy1 = ssy + ShiftY
			sx2 = xxx + lx + ShiftX
			sy2 = ssy + ShiftY
			g2.DrawLine(p, sx1, sy1, sx2, sy2)
			'Linie AC , Seite b
			p.Width = 4
			p.Color = txtSA.BackColor
			sx1 = xxx + lx + ShiftX
			sy1 = ssy + ShiftY
			sx2 = xxx + lx + x11 + ShiftX
			sy2 = ssy - ly + ShiftY
			g2.DrawLine(p, sx1, sy1, sx2, sy2)
			'Linie BA , Seite c
			p.Width = 4
			p.Color = txtSB.BackColor
			sx1 = xxx + ShiftX
			sy1 = ssy + ShiftY
			sx2 = xxx + lx + x11 + ShiftX
			sy2 = ssy - ly + ShiftY
			g2.DrawLine(p, sx1, sy1, sx2, sy2)
			'Zeichnen Strecke hc
			If cbHC.Checked Then

							'	C---------------------
				p.Width = 1
				p.Color = txtHC.BackColor
				' Thin extension from the right end to below the apex, then the thicker vertical
				' up to it.
				sx1 = xxx + lx + ShiftX
				sx2 = xxx + lx + x11 + ShiftX
				sy1 = ssy + ShiftY
				sy2 = sy1
				g2.DrawLine(p, sx1, sy1, sx2, sy2)

				p.Width = 2
				p.Color = txtHC.BackColor
				sx1 = xxx + lx + x11 + ShiftX
                sx2 = sx1
				sy1 = ssy + ShiftY
				sy2 = ssy - ly + ShiftY
				g2.DrawLine(p, sx1, sy1, sx2, sy2)
			End If
			If cbHA.Checked Then
                ' y11 is already in pixels, so no Zoom here. The foot lies below the baseline in
                ' the 180 - dWB direction from the right end. A thin line reaches it, and a
                ' thicker line joins it to the left end.
                xw = y11 * Math.Sin(((180 - dWB)) * dPI / 180)
                aa = y11 * Math.Cos(((180 - dWB)) * dPI / 180)
                sx1 = xxx + lx + ShiftX
                sy1 = ssy + ShiftY
                sx2 = (xxx + lx) - aa + ShiftX
                sy2 = (ssy) + xw + ShiftY
                p.Width = 1
                p.Color = txtHA.BackColor
                g2.DrawLine(p, sx1, sy1, sx2, sy2)
                sx1 = xxx + ShiftX
                sy1 = ssy + ShiftY
                sx2 = (xxx + lx) - aa + ShiftX
                sy2 = (ssy) + xw + ShiftY
                p.Width = 2
                p.Color = txtHA.BackColor
                g2.DrawLine(p, sx1, sy1, sx2, sy2)
            End If
			If cbHB.Checked Then
                ' A segment of length dHB * Zoom from the right end, leaning left at 90 - dWA
                ' above the baseline.
                xw = dHB * Math.Sin(((90 - dWA)) * dPI / 180)
                aa = dHB * Math.Cos(((90 - dWA)) * dPI / 180)
                aa = aa * Zoom
                xw = xw * Zoom
                sx1 = (xxx + lx) - aa + ShiftX
                sy1 = (ssy) - xw + ShiftY
                sx2 = xxx + lx + ShiftX
                sy2 = ssy + ShiftY
                p.Width = 2
                p.Color = txtHB.BackColor
                g2.DrawLine(p, sx1, sy1, sx2, sy2)
            End If
			If cbSHA.Checked Then
                ' The end point is half of dSA from the right end toward the apex (direction 180 -
                ' dWB); the line starts at the left end.
                xw2 = 0.5 * dSA * Math.Cos(((180 - dWB)) * dPI / 180)
                yw2 = 0.5 * dSA * Math.Sin(((180 - dWB)) * dPI / 180)
                aa = xw2 * Zoom : xw = yw2 * Zoom
                p.Width = 2
                p.Color = txtSHA.BackColor
                sx1 = xxx + ShiftX
                sy1 = ssy + ShiftY
                sx2 = (xxx + lx) + aa + ShiftX
                sy2 = (ssy) - xw + ShiftY
                g2.DrawLine(p, sx1, sy1, sx2, sy2)
			End If
			If cbSHB.Checked Then
                ' The start point is half of dSB from the left end at angle dWA; the line ends at
                ' the right end.
                xw2 = 0.5 * dSB * Math.Cos(dWA * dPI / 180)
                yw2 = 0.5 * dSB * Math.Sin(dWA * dPI / 180)
                aa = xw2 * Zoom : xw = yw2 * Zoom : p.Width = 2
                p.Color = txtSHB.BackColor : sx1 = (xxx) + aa + ShiftX
                sy1 = ssy - xw + ShiftY
                sx2 = (xxx + lx) + ShiftX
                sy2 = ssy + ShiftY
                g2.DrawLine(p, sx1, sy1, sx2, sy2)
			End If
			If cbSHC.Checked Then
                ' From the baseline midpoint to the apex.
                xw2 = 0.5 * dSC
                aa = xw2 * Zoom
                p.Width = 2
                p.Color = txtSHC.BackColor
                sx1 = (xxx) + aa + ShiftX : sy1 = ssy + ShiftY
                sx2 = xxx + lx + x11 + ShiftX
                sy2 = ssy - ly + ShiftY
                g2.DrawLine(p, sx1, sy1, sx2, sy2)
			End If
			If cbWHA.Checked Then
                ' dWHA laid off from the left end at dWA / 2 above the baseline.
                xw2 = dWHA * Math.Cos(0.5 * dWA * dPI / 180)
                yw2 = dWHA * Math.Sin(0.5 * dWA * dPI / 180)
                aa = xw2 * Zoom : xw = yw2 * Zoom
                p.Width = 2
                p.Color = txtWHC.BackColor
                sx1 = xxx + ShiftX
                sy1 = ssy + ShiftY
                sx2 = xxx + aa + ShiftX
                sy2 = (ssy) - xw + ShiftY
                g2.DrawLine(p, sx1, sy1, sx2, sy2)
			End If
			If cbWHB.Checked Then
                ' dWHB laid off from the right end, leftward at dWB / 2.
                xw2 = dWHB * Math.Cos(0.5 * dWB * dPI / 180)
                yw2 = dWHB * Math.Sin(0.5 * dWB * dPI / 180)
                aa = xw2 * Zoom : xw = yw2 * Zoom
                p.Width = 2
                p.Color = txtWHC.BackColor
                sx1 = xxx + lx - aa + ShiftX
                sy1 = ssy - xw + ShiftY
                sx2 = xxx + lx + ShiftX
                sy2 = ssy + ShiftY
                g2.DrawLine(p, sx1, sy1, sx2, sy2)
			End If
			If cbWHC.Checked Then
                ' The line of length dWHC drops dHC, so its horizontal reach is sqrt(dWHC² -
                ' dHC²); for example, 13 and 12 give 5. It runs from the apex to the baseline
                ' point that far left of the point below the apex.
                xw2 = System.Math.Sqrt(dWHC * dWHC - dHC * dHC)
                aa = xw2 * Zoom
                p.Width = 2
                p.Color = txtWHC.BackColor : sx1 = xxx + lx + x11 - aa + ShiftX
                sy1 = ssy + ShiftY
                sx2 = (xxx + lx + x11) + ShiftX
                sy2 = ssy - ly + ShiftY
                g2.DrawLine(p, sx1, sy1, sx2, sy2)
			End If
			
			If cbMSB.Checked Then
                p.Width = 2
                p.Color = cbMSB.BackColor
                ' The anchor is half of dSB from the left end at angle dWA; the loops extend a
                ' line of slope tan(90 - dWA) from it to both edges.
                xw2 = 0.5 * dSB * Math.Cos(((dWA)) * dPI / 180)
                aa = xw2 * Zoom
                yw2 = 0.5 * dSB * Math.Sin(((dWA)) * dPI / 180)
                xw = yw2 * Zoom
                For d = 0 To w - (xxx + lx - aa) - 1
                    sx1 = xxx + aa + ShiftX + d
                    sy1 = ssy - xw + d * Math.Tan((90 - dWA) * dPI / 180) + ShiftY
                    sx2 = (xxx + aa + ShiftX + d + 1)
                    sy2 = (ssy - xw + ((d + 1) * Math.Tan((90 - dWA) * dPI / 180)) + ShiftY)
                    g2.DrawLine(p, sx1, sy1, sx2, sy2)
                Next d
                For d = 0 To xxx + lx - aa - 1
                    sx1 = xxx + aa + ShiftX - d
                    sy1 = ssy - xw + d * Math.Tan((dWA - 90) * dPI / 180) + ShiftY
                    sx2 = xxx + aa + ShiftX - d - 1
                    sy2 = ssy - xw + (d + 1) * Math.Tan((dWA - 90) * dPI / 180) + ShiftY
                    g2.DrawLine(p, sx1, sy1, sx2, sy2)
                Next d

			End If
			If cbMSA.Checked Then
                p.Width = 2
                p.Color = cbMSA.BackColor
                ' The anchor is half of dSA from the right end toward the apex; the line slope is
                ' tan(dWB - 90).
                xw2 = 0.5 * dSA * Math.Cos(((180 - dWB)) * dPI / 180)
                aa = xw2 * Zoom
                yw2 = 0.5 * dSA * Math.Sin(((180 - dWB)) * dPI / 180)
                xw = yw2 * Zoom
                For d = 0 To w - (xxx + lx - aa) - 1
                    sx1 = xxx + lx + aa + ShiftX + d
                    sy1 = ssy - xw + d * Math.Tan((dWB - 90) * dPI / 180) + ShiftY
                    sx2 = (xxx + lx + aa + ShiftX + d + 1)
                    sy2 = (ssy - xw + ((d + 1) * Math.Tan((dWB - 90) * dPI / 180)) + ShiftY)
                    g2.DrawLine(p, sx1, sy1, sx2, sy2)
                Next d
                For d = 0 To xxx + lx + aa - 1
                    sx1 = xxx + lx + aa + ShiftX - d
                    sy1 = ssy - xw + d * Math.Tan((90 - dWB) * dPI / 180) + ShiftY
                    sx2 = xxx + lx + aa + ShiftX - d - 1
                    sy2 = ssy - xw + (d + 1) * Math.Tan((90 - dWB) * dPI / 180) + ShiftY
                    g2.DrawLine(p, sx1, sy1, sx2, sy2)
                Next d

			End If
			
			If cbMSC.Checked Then

                p.Width = 2
                p.Color = cbMSC.BackColor
                ' Full-height vertical through the baseline midpoint.
                xw2 = 0.5 * dSC
                aa = xw2 * Zoom
                sx1 = xxx + aa + ShiftX : sy1 = 0
                sx2 = xxx + aa + ShiftX : sy2 = h
                g2.DrawLine(p, sx1, sy1, sx2, sy2)
			End If
			
			If cbRI.Checked Then
                yw2 = 2 * dRI
                xw = yw2 * Zoom
                sx2 = xw
                sy2 = sx2
                sy1 = ssy - xw + ShiftY
                ' The centre lies dRI / tan(dWB / 2) left of the right end; the circle rests on
                ' the baseline.
                xw2 = dRI / Math.Tan(0.5 * dWB * dPI / 180)
                aa = xw2 * Zoom
                sx1 = xxx + lx - aa - 0.5 * xw + ShiftX
                p.Width = 2
                p.Color = txtRI.BackColor
                g2.DrawEllipse(p, sx1, sy1, sx2, sy2)

			End If


            If cbRU.Checked Then
                rw = 2 * dRU
                r11 = rw * Zoom
                sx2 = r11
                sy2 = r11
                p.Width = 2
                p.Color = txtRU.BackColor
                If cbShift.Checked = False Then
                    yw2 = Math.Sqrt(dRU * dRU - 0.25 * dSC * dSC)
                Else
                    yw2 = -Math.Sqrt(dRU * dRU - 0.25 * dSC * dSC)
                End If
                xw = yw2 * Zoom
                sy1 = ssy - xw - 0.5 * r11 + ShiftY
                xw2 = dSC / 2
                aa = xw2 * Zoom
                ' aa is lx / 2 here, so the centre x is the baseline midpoint xxx + lx / 2.
                sx1 = xxx + lx - aa - 0.5 * r11 + ShiftX
                g2.DrawEllipse(p, sx1, sy1, sx2, sy2)

            End If


            ' lblA goes to the left end, lblB to the right end and lblC above the apex, with the
            ' same visibility margins as before.
            lblA.Left = xxx + ShiftX - 11
            lblA.Top = ssy + ShiftY + 23
            If ((lblA.Top < 9) Or (lblA.Top > h - 19)) Or ((lblA.Left < 9) Or (lblA.Left > w - 19)) Then
                lblA.Visible = False
            Else
                lblA.Visible = True
            End If
            lblB.Left = xxx + lx + ShiftX - 8
            lblB.Top = ssy + ShiftY + 23
            If ((lblB.Top < 9) Or (lblB.Top > h - 19)) Or ((lblB.Left < 9) Or (lblB.Left > w - 19)) Then
                lblB.Visible = False
            Else
                lblB.Visible = True
            End If
            lblC.Left = xxx + lx + x11 + ShiftX - 10
            lblC.Top = ssy - ly + ShiftY - 16
            If ((lblC.Top < 9) Or (lblC.Top > h - 19)) Or ((lblC.Left < 9) Or (lblC.Left > w - 19)) Then
                lblC.Visible = False
            Else
                lblC.Visible = True
            End If

            p.Dispose()
            g2.Dispose()

        End If
		
		'**********************************************************************************************
		'  spitzwinkliges Dreieck
		'**********************************************************************************************
		If dWA < 90 And dWB < 90 Then
			
			x1 = dSC
			x2 = w * (3.5) / (8 * dSC)
			y2 = h * (3.5) / (8 * (dHC))
			' In this layout the smaller of the two factors is kept, over 3.5/8 of each dimension, so
			' both fit. Example: w = 800 and dSC = 10 give x2 = 35; h = 600 and dHC = 5 give y2 =
			' 52.5, so Zoom = 35.
			If x2 <= y2 Then Zoom = x2 Else Zoom = y2
			Zoom = Zoom * dZoom
			ly = dHC * Zoom
			lx = dSC * Zoom
			' The apex lies above the baseline's span here, so only lx needs centring. ssy = (h +
			' ly) / 2 centres the height; h = 600 and ly = 175 give 387.5, rounded once it reaches
			' Integer coordinates.
			xxx = (w - lx) / 2
			ssy = (h - ((h - ly) / 2))
			'    zeichnen Dreieck
			
			'Zeichnen Linie CB , Seite a
			p.Width = 4
			p.Color = txtSC.BackColor
			sx1 = xxx + ShiftX
			sy1 = ssy + ShiftY
			sx2 = (xxx + lx) + ShiftX
			sy2 = ssy + ShiftY
			g2.DrawLine(p, sx1, sy1, sx2, sy2)
			'Linie AC , Seite b
			p.Width = 4
            p.Color = txtSA.BackColor
            ' aa = dSB * cos(dWA) * Zoom is the apex's distance from the left end. cbHC below
            ' reuses it, so that block must stay before any block that overwrites aa.
            xw2 = dSB * Math.Cos(dWA * dPI / 180)
            aa = xw2 * Zoom
            sx1 = xxx + lx + ShiftX
            sy1 = ssy + ShiftY
            sx2 = xxx + aa + ShiftX
            sy2 = ssy - ly + ShiftY
            g2.DrawLine(p, sx1, sy1, sx2, sy2)
			'Linie BA , Seite c
			p.Width = 4
            p.Color = txtSB.BackColor
            sx1 = xxx + ShiftX
            sy1 = ssy + ShiftY
            sx2 = xxx + aa + ShiftX
            sy2 = ssy - ly + ShiftY
            g2.DrawLine(p, sx1, sy1, sx2, sy2)
			'Zeichnen Strecke hc
			If cbHC.Checked Then
                p.Width = 2
                ' Vertical from the apex to the baseline, using the apex offset still held in aa.
                p.Color = txtHC.BackColor : sx1 = xxx + aa + ShiftX
                sy1 = ssy + ShiftY
                sx2 = xxx + aa + ShiftX
                sy2 = ssy - ly + ShiftY
                g2.DrawLine(p, sx1, sy1, sx2, sy2)
			End If
			If cbHA.Checked Then
                ' dHA laid off from the left end at 90 - dWB above the baseline.
                xw = dHA * Math.Sin(((90 - dWB)) * dPI / 180)
                aa = dHA * Math.Cos(((90 - dWB)) * dPI / 180)
                aa = aa * Zoom
                xw = xw * Zoom
                sx1 = xxx + ShiftX
                sy1 = ssy + ShiftY
                sx2 = xxx + aa + ShiftX
                sy2 = ssy - xw + ShiftY
                p.Width = 2
                p.Color = txtHA.BackColor
                g2.DrawLine(p, sx1, sy1, sx2, sy2)
			End If
			If cbHB.Checked Then
                ' dHB laid off from the right end, leftward at 90 - dWA.
                xw = dHB * Math.Sin(((90 - dWA)) * dPI / 180)
                aa = dHB * Math.Cos(((90 - dWA)) * dPI / 180)
                aa = aa * Zoom
                xw = xw * Zoom
                sx1 = xxx + lx - aa + ShiftX
                sy1 = ssy - xw + ShiftY
                sx2 = xxx + lx + ShiftX
                sy2 = ssy + ShiftY
                p.Width = 2
                p.Color = txtHB.BackColor
                g2.DrawLine(p, sx1, sy1, sx2, sy2)
			End If
			If cbSHA.Checked Then
                ' A point half of dSA from the right end at angle dWB, joined to the left end.
                xw2 = 0.5 * dSA * Math.Cos(dWB * dPI / 180)
                yw2 = 0.5 * dSA * Math.Sin(dWB * dPI / 180) : aa = xw2 * Zoom : xw = yw2 * Zoom
                p.Width = 2
                p.Color = txtSHA.BackColor : sx1 = xxx + ShiftX
                sy1 = ssy + ShiftY
                sx2 = (xxx + lx) - aa + ShiftX
                sy2 = ssy - xw + ShiftY
                g2.DrawLine(p, sx1, sy1, sx2, sy2)
			End If
			If cbSHB.Checked Then
                ' A point half of dSB from the left end at angle dWA, joined to the right end.
                xw2 = 0.5 * dSB * Math.Cos(dWA * dPI / 180)
                yw2 = 0.5 * dSB * Math.Sin(dWA * dPI / 180) : aa = xw2 * Zoom : xw = yw2 * Zoom
                p.Width = 2
                p.Color = txtSHB.BackColor : sx1 = (xxx + aa + ShiftX)
                sy1 = ssy - xw + ShiftY
                sx2 = xxx + lx + ShiftX
                sy2 = ssy + ShiftY
                g2.DrawLine(p, sx1, sy1, sx2, sy2)
			End If
			If cbSHC.Checked Then
                xw2 = 0.5 * dSC
                aa = xw2 * Zoom
                sx1 = xxx + aa + ShiftX
                sy1 = ssy + ShiftY
                ' The apex x is found again by Pythagoras as sqrt(dSB² - dHC²), because aa was
                ' just reused for the midpoint.
                xw2 = Math.Sqrt(dSB * dSB - dHC * dHC)
                aa = xw2 * Zoom
                sx2 = xxx + aa + ShiftX
                sy2 = ssy - ly + ShiftY
                p.Width = 2
                p.Color = txtSHC.BackColor
                g2.DrawLine(p, sx1, sy1, sx2, sy2)
			End If
			If cbWHA.Checked Then
                xw2 = dWHA * Math.Cos(0.5 * dWA * dPI / 180)
                yw2 = dWHA * Math.Sin(0.5 * dWA * dPI / 180)
                aa = xw2 * Zoom
                xw = yw2 * Zoom
                p.Width = 2
                p.Color = txtWHC.BackColor : sx1 = xxx + ShiftX
                sy1 = ssy + ShiftY
                sx2 = (xxx) + aa + ShiftX
                sy2 = ssy - xw + ShiftY
                g2.DrawLine(p, sx1, sy1, sx2, sy2)
			End If
			If cbWHB.Checked Then
                xw2 = dWHB * Math.Cos(0.5 * dWB * dPI / 180)
                yw2 = dWHB * Math.Sin(0.5 * dWB * dPI / 180)
                aa = xw2 * Zoom : xw = yw2 * Zoom
                p.Width = 2
                p.Color = txtWHC.BackColor : sx1 = xxx + lx - aa + ShiftX
                sy1 = ssy - xw + ShiftY
                sx2 = xxx + lx + ShiftX
                sy2 = ssy + ShiftY
                g2.DrawLine(p, sx1, sy1, sx2, sy2)
			End If
			If cbWHC.Checked Then
                ' A baseline point sin(dWC / 2) * dWHC / sin(dWA) from the left end, by the law of
                ' sines, joined to the apex found as in the cbSHC block.
                xw2 = Math.Sin(0.5 * dWC * dPI / 180) * dWHC / Math.Sin(dWA * dPI / 180)
                aa = xw2 * Zoom
                p.Width = 2
                p.Color = txtWHC.BackColor
                sx1 = xxx + aa + ShiftX
                sy1 = ssy + ShiftY
                xw2 = Math.Sqrt(dSB * dSB - dHC * dHC)
                aa = xw2 * Zoom
                sx2 = xxx + aa + ShiftX
                sy2 = ssy - ly + ShiftY
                g2.DrawLine(p, sx1, sy1, sx2, sy2)
			End If
			If cbMSA.Checked Then
                p.Width = 2
                p.Color = cbMSA.BackColor
                xw2 = 0.5 * dSA * Math.Cos(dWB * dPI / 180)
                aa = xw2 * Zoom
                yw2 = 0.5 * dSA * Math.Sin(dWB * dPI / 180)
                xw = yw2 * Zoom
                ' x11 is 0 in this layout, so the anchor is half of dSA from the right end at
                ' angle dWB.
                For d = 0 To lblBG.Width - (xxx + x11 + lx - aa) - 1
                    sx1 = xxx + x11 + lx - aa + ShiftX + d
                    sy1 = ssy - xw + d * Math.Tan((dWB - 90) * dPI / 180) + ShiftY
                    sx2 = xxx + x11 + lx - aa + ShiftX + d + 1
                    sy2 = ssy - xw + (d + 1) * Math.Tan((dWB - 90) * dPI / 180) + ShiftY
                    g2.DrawLine(p, sx1, sy1, sx2, sy2)
                Next d
                For d = 0 To xxx + x11 + lx - aa - 1
                    sx1 = xxx + x11 + lx - aa + ShiftX - d
                    sy1 = ssy - xw + d * Math.Tan((90 - dWB) * dPI / 180) + ShiftY
                    sx2 = xxx + x11 + lx - aa + ShiftX - d - 1
                    sy2 = ssy - xw + (d + 1) * Math.Tan((90 - dWB) * dPI / 180) + ShiftY
                    g2.DrawLine(p, sx1, sy1, sx2, sy2)
                Next d

			End If
			If cbMSB.Checked Then
                p.Width = 2
                p.Color = cbMSB.BackColor
                ' cos(180 - dWA) equals -cos(dWA), so subtracting aa moves right. The anchor is
                ' half of dSB from the left end toward the apex.
                xw2 = 0.5 * dSB * Math.Cos(((180 - dWA)) * dPI / 180)
                aa = xw2 * Zoom
                yw2 = 0.5 * dSB * Math.Sin(((180 - dWA)) * dPI / 180)
                xw = yw2 * Zoom
                For d = 0 To lblBG.Width - (xxx + x11 - aa) - 1
                    sx1 = xxx + x11 - aa + d + ShiftX
                    sy1 = ssy - xw + d * Math.Tan((-dWA + 90) * dPI / 180) + ShiftY
                    sx2 = xxx + x11 - aa + d + 1 + ShiftX
                    sy2 = ssy - xw + (d + 1) * Math.Tan((-dWA + 90) * dPI / 180) + ShiftY
                    g2.DrawLine(p, sx1, sy1, sx2, sy2)
                Next d
                For d = 0 To xxx + x11 - aa - 1
                    sx1 = xxx + x11 - aa - d + ShiftX
                    sy1 = ssy - xw + d * Math.Tan((dWA - 90) * dPI / 180) + ShiftY
                    sx2 = xxx + x11 - aa - d - 1 + ShiftX
                    sy2 = ssy - xw + (d + 1) * Math.Tan((dWA - 90) * dPI / 180) + ShiftY
                    g2.DrawLine(p, sx1, sy1, sx2, sy2)
                Next d
			End If
			
			If cbMSC.Checked Then

                p.Width = 2
                p.Color = cbMSC.BackColor
                xw2 = 0.5 * dSC
                aa = xw2 * Zoom
                ' Full-height vertical through the baseline midpoint.
                sx1 = xxx + aa + ShiftX : sy1 = 0
                sx2 = xxx + aa + ShiftX : sy2 = h
                g2.DrawLine(p, sx1, sy1, sx2, sy2)
			End If
			
			
			If cbRI.Checked Then
                yw2 = 2 * dRI
                xw = yw2 * Zoom
                sx2 = xw
                sy2 = sx2
                sy1 = ssy - xw + ShiftY
                ' The centre lies dRI / tan(dWB / 2) left of the right end; the circle rests on
                ' the baseline.
                xw2 = dRI / Math.Tan(0.5 * dWB * dPI / 180)
                aa = xw2 * Zoom
                sx1 = xxx + lx - aa - 0.5 * xw + ShiftX
                p.Width = 2
                p.Color = txtRI.BackColor
                g2.DrawEllipse(p, sx1, sy1, sx2, sy2)

			End If


			If cbRU.Checked Then
                ' The centre sits above the baseline midpoint, or below it when cbShift is
                ' checked, as in the other layouts.
                rw = 2 * dRU
                r11 = rw * Zoom
                sx2 = r11
                sy2 = r11
                p.Width = 2
                p.Color = txtRU.BackColor
                If cbShift.Checked = False Then
                    yw2 = Math.Sqrt(dRU * dRU - 0.25 * dSC * dSC)
                Else
                    yw2 = -Math.Sqrt(dRU * dRU - 0.25 * dSC * dSC)
                End If
                xw = yw2 * Zoom
                sy1 = ssy - xw - 0.5 * r11 + ShiftY
                xw2 = dSC / 2
                aa = xw2 * Zoom
                sx1 = xxx + lx - aa - 0.5 * r11 + ShiftX
                g2.DrawEllipse(p, sx1, sy1, sx2, sy2)

			End If
			
			lblA.Left = xxx + ShiftX - 11
			lblA.Top = ssy + ShiftY + 23
			If ((lblA.Top < 9) Or (lblA.Top > h - 19)) Or ((lblA.Left < 9) Or (lblA.Left > w - 19)) Then
                lblA.Visible = False
            Else
                lblA.Visible = True
            End If
            lblB.Left = xxx + lx + ShiftX - 8
            lblB.Top = ssy + ShiftY + 23
            If ((lblB.Top < 9) Or (lblB.Top > h - 19)) Or ((lblB.Left < 9) Or (lblB.Left > w - 19)) Then
                lblB.Visible = False
            Else
                lblB.Visible = True
            End If
            ' The optional drawings overwrote aa, so the apex offset is recomputed before lblC is
            ' placed over the apex.
            xw2 = dSB * Math.Cos(dWA * dPI / 180)
            aa = xw2 * Zoom
            lblC.Left = xxx + aa + ShiftX - 10
            lblC.Top = ssy - ly + ShiftY - 16
            If ((lblC.Top < 9) Or (lblC.Top > h - 19)) Or ((lblC.Left < 9) Or (lblC.Left > w - 19)) Then
                lblC.Visible = False
            Else
                lblC.Visible = True
            End If


            p.Dispose()
            g2.Dispose()
        End If
		' Normal exit; without it the handler below would also run after every successful drawing.
		Exit Sub
		
' Reached only through On Error. Either drawing object may still be Nothing if the error came
' before it was created, hence the checks.
Skip_Drawing: 

        If p IsNot Nothing Then p.Dispose()
        If g2 IsNot Nothing Then g2.Dispose()
        ' Hides all three corner labels so none is left beside a picture that was not finished.
        lblA.Visible = False
        lblB.Visible = False
        lblC.Visible = False
        MsgBox("Es ist ein Fehler beim Zeichnen aufgetreten.", MsgBoxStyle.Critical, "Dreieck zeichnen")

    End Sub
#End Region
End Class
