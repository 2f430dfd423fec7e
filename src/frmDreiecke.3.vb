' Handles keyboard input, checks and button actions for a triangle form. The angle boxes and the
' two shift boxes pass each keystroke and the current text to Tastatureingabe, then act on where a
' '|' sits in the returned string. The result boxes reject all typing. An angle box accepts input
' only while its checkbox is ticked, and on losing focus it checks that the angle lies strictly
' between 0 and 180 degrees. The clear button empties every unticked input and every result box,
' along with the module-level numbers behind them, then re-enables the inputs. Choosing a unit
' writes it to every length label and the squared unit to lblFA.
Partial Public Class frmDreiecke
	Inherits System.Windows.Forms.Form

	'GLOBALE VARIABLEN DEKLARIEREN
	'******************************************************************
	'******************************************************************

	Private Sub txtWA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtWA.KeyPress
		' Any runtime error in this handler lands at Jump and discards the key. One example is
		' CInt failing on a returned prefix that is not a number.
		On Error GoTo Jump
		Dim Taste, Limit As Integer
		Dim Text, eIn As String
		'------------------------------------
		If cbWA.Checked = False Then
			' With the angle checkbox cleared, the box takes no typing at all, because every key
			' is replaced by Chr(0).
			e.KeyChar = Chr(0)
			Exit Sub
		End If
		'------------------------------------
		Taste = Asc(e.KeyChar)
		Text = txtWA.Text
		' Tastatureingabe receives the key code and the current text, and its answer is read by
		' the position of the '|' marker.
		eIn = Tastatureingabe(Taste, Text)
		' Limit is the 1-based position of the first '|', or 0 if there is none. With 0, none of
		' the branches below applies and the key passes through unchanged.
		Limit = InStr(1, eIn, "|", CompareMethod.Binary)

		' A lone '|' means the keystroke is rejected.
		If eIn = "|" Then
			e.KeyChar = Chr(0)
		ElseIf (Limit > 1) And Len(eIn) = Limit Then
			' Digits before a trailing '|' give the character code to insert instead. For '44|',
			' Limit is 3 and equals the length, so the key becomes Chr(44), a comma.
			e.KeyChar = Chr(CInt(Mid(eIn, 1, Limit - 1)))
			' A comma typed into an empty box is written straight into the text as '0,'. The key
			' itself is then dropped so the comma does not appear twice.
			If e.KeyChar = "," And Text = "" Then
				txtWA.Text = "0,"
				' Starts the selection at the end of the new text, so further typing follows the
				' '0,'.
				txtWA.Select(Len(txtWA.Text), 1)
				e.KeyChar = Chr(0)
				Exit Sub
			End If
			e.KeyChar = e.KeyChar
		ElseIf (Limit = 1) And Len(eIn) > 1 Then
			' A leading '|' followed by text replaces the whole box content, and the key is
			' dropped. For '|12,5', Limit is 1 and the box becomes '12,5'.
			e.KeyChar = Chr(0)
			txtWA.Text = Mid(eIn, Limit + 1, Len(eIn) - Limit)
		End If
		Exit Sub

Jump:
		e.KeyChar = Chr(0)

	End Sub

	'##BK190306
	Private Sub txtWA_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWA.LostFocus
        On Error GoTo Jump
        Dim dWinkel As Double

		' Empty or non-numeric text makes CDbl raise, which jumps to the end with no message. Values
		' of 180 or more, or of 0 or less, warn, and the field gets focus back so the entry can be
		' corrected.
		dWinkel = CDbl(txtWA.Text)
		If dWinkel >= 180 Or dWinkel <= 0 Then
            MsgBox("Der Winkel A muß kleiner 180° und größer als 0°  sein, " & vbCrLf & "damit ein Dreieck konstruierbar wird.", MsgBoxStyle.Critical, "Fehler")
			' MsgBox is modal, so focus returns to the box only after the user closes the warning.
			txtWA.Focus()
		End If
Jump:
	End Sub
	'##EK190306

	Private Sub txtWB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtWB.KeyPress
		' Follows the same checkbox gate and '|' protocol as the angle A handler, applied to txtWB
		' and cbWB.
		On Error GoTo Jump
		Dim Taste, Limit As Integer
		Dim Text, eIn As String
		'------------------------------------
		If cbWB.Checked = False Then
			e.KeyChar = Chr(0)
			Exit Sub
		End If
		'------------------------------------
		Taste = Asc(e.KeyChar)
		Text = txtWB.Text
		eIn = Tastatureingabe(Taste, Text)
		Limit = InStr(1, eIn, "|", CompareMethod.Binary)

		If eIn = "|" Then
			e.KeyChar = Chr(0)
		ElseIf (Limit > 1) And Len(eIn) = Limit Then
			e.KeyChar = Chr(CInt(Mid(eIn, 1, Limit - 1)))
			If e.KeyChar = "," And Text = "" Then
				txtWB.Text = "0,"
				txtWB.Select(Len(txtWB.Text), 1)
				e.KeyChar = Chr(0)
				Exit Sub
			End If
			e.KeyChar = e.KeyChar
		ElseIf (Limit = 1) And Len(eIn) > 1 Then
			e.KeyChar = Chr(0)
			txtWB.Text = Mid(eIn, Limit + 1, Len(eIn) - Limit)
		End If
		Exit Sub

Jump:
		e.KeyChar = Chr(0)

	End Sub


	'##BK190306
	Private Sub txtWB_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWB.LostFocus
        On Error GoTo Jump
        Dim dWinkel As Double

		' An empty or non-numeric entry skips the check. At 180 or more, or at 0 or less, the
		' warning shows and focus returns to angle B.
		dWinkel = CDbl(txtWB.Text)
		If dWinkel >= 180 Or dWinkel <= 0 Then
            MsgBox("Der Winkel B muß kleiner 180° und größer als 0°  sein, " & vbCrLf & "damit ein Dreieck konstruierbar wird.", MsgBoxStyle.Critical, "Fehler")
			txtWB.Focus()
		End If
Jump:
	End Sub
	'##EK190306

	Private Sub txtWC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtWC.KeyPress
		' Follows the same checkbox gate and '|' protocol as the angle A handler, applied to txtWC
		' and cbWC.
		On Error GoTo Jump
		Dim Taste, Limit As Integer
		Dim Text, eIn As String
		'------------------------------------
		If cbWC.Checked = False Then
			e.KeyChar = Chr(0)
			Exit Sub
		End If
		'------------------------------------
		Taste = Asc(e.KeyChar)
		Text = txtWC.Text
		eIn = Tastatureingabe(Taste, Text)
		Limit = InStr(1, eIn, "|", CompareMethod.Binary)

		If eIn = "|" Then
			e.KeyChar = Chr(0)
		ElseIf (Limit > 1) And Len(eIn) = Limit Then
			e.KeyChar = Chr(CInt(Mid(eIn, 1, Limit - 1)))
			If e.KeyChar = "," And Text = "" Then
				txtWC.Text = "0,"
				txtWC.Select(Len(txtWC.Text), 1)
				e.KeyChar = Chr(0)
				Exit Sub
			End If
			e.KeyChar = e.KeyChar
		ElseIf (Limit = 1) And Len(eIn) > 1 Then
			e.KeyChar = Chr(0)
			txtWC.Text = Mid(eIn, Limit + 1, Len(eIn) - Limit)
		End If
		Exit Sub

Jump:
		e.KeyChar = Chr(0)

	End Sub

	'##BK190306
	Private Sub txtWC_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWC.LostFocus
        On Error GoTo Jump
        Dim dWinkel As Double

		' An empty or non-numeric entry skips the check. At 180 or more, or at 0 or less, the
		' warning shows and focus returns to angle C.
		dWinkel = CDbl(txtWC.Text)
		If dWinkel >= 180 Or dWinkel <= 0 Then
            MsgBox("Der Winkel C muß kleiner 180° und größer als 0°  sein, " & vbCrLf & "damit ein Dreieck konstruierbar wird.", MsgBoxStyle.Critical, "Fehler")
			txtWC.Focus()
		End If
Jump:
	End Sub
	'##EK190306

	Private Sub txtHA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHA.KeyPress
		' In this result box and the ones that follow, every keystroke becomes Chr(0), so their
		' text is set only by code.
		e.KeyChar = Chr(0)
	End Sub

	Private Sub txtHB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHB.KeyPress
		e.KeyChar = Chr(0)
	End Sub

	Private Sub txtHC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHC.KeyPress
		e.KeyChar = Chr(0)
	End Sub

	Private Sub txtUU_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUU.KeyPress
		e.KeyChar = Chr(0)
	End Sub

	Private Sub txtFA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFA.KeyPress
		e.KeyChar = Chr(0)
	End Sub

	Private Sub txtRU_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRU.KeyPress
		e.KeyChar = Chr(0)
	End Sub

	Private Sub txtRI_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRI.KeyPress
		e.KeyChar = Chr(0)
	End Sub

	Private Sub txtWHA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtWHA.KeyPress
		e.KeyChar = Chr(0)
	End Sub

	Private Sub txtWHB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtWHB.KeyPress
		e.KeyChar = Chr(0)
	End Sub

	Private Sub txtWHC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtWHC.KeyPress
		e.KeyChar = Chr(0)
	End Sub

	Private Sub txtSHA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSHA.KeyPress
		e.KeyChar = Chr(0)
	End Sub

	Private Sub txtSHB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSHB.KeyPress
		e.KeyChar = Chr(0)
	End Sub

	Private Sub txtSHC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSHC.KeyPress
		e.KeyChar = Chr(0)
	End Sub

	Private Sub txtShiftX_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtShiftX.KeyPress
        On Error GoTo Jump
        Dim Taste, Limit As Integer
		Dim Text, eIn As String
		'------------------------------------
        If e.KeyChar = "," Or e.KeyChar = "." Then          ' BK200306
            e.KeyChar = Chr(0)
            Exit Sub
        End If
        ' A minus sign bypasses Tastatureingabe and is accepted only while the text holds none
        ' yet. A second minus is dropped.
        If e.KeyChar = "-" And InStr(txtShiftX.Text, "-") = 0 Then
            Exit Sub
        ElseIf e.KeyChar = "-" And InStr(txtShiftX.Text, "-") > 0 Then
            e.KeyChar = Chr(0)
            Exit Sub
        End If
		' From here, the same '|' handling as the angle boxes applies, but without a checkbox
		' gate.
		Taste = Asc(e.KeyChar)
		Text = txtShiftX.Text
		eIn = Tastatureingabe(Taste, Text)
		Limit = InStr(1, eIn, "|", CompareMethod.Binary)
		If eIn = "|" Then
			e.KeyChar = Chr(0)
		ElseIf (Limit > 1) And Len(eIn) = Limit Then
			e.KeyChar = Chr(CInt(Mid(eIn, 1, Limit - 1)))
			If e.KeyChar = "," And Text = "" Then
				txtShiftX.Text = "0,"
				txtShiftX.Select(Len(txtShiftX.Text), 1)
				e.KeyChar = Chr(0)
				Exit Sub
			End If
			e.KeyChar = e.KeyChar
		ElseIf (Limit = 1) And Len(eIn) > 1 Then
			e.KeyChar = Chr(0)
			txtShiftX.Text = Mid(eIn, Limit + 1, Len(eIn) - Limit)
		End If
		Exit Sub
Jump:
		e.KeyChar = Chr(0)
	End Sub

	
    Private Sub txtShiftY_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtShiftY.KeyPress
        ' Mirrors txtShiftX_KeyPress for the vertical shift box, with the same rules for
        ' separators and the minus sign.
        On Error GoTo Jump                                                  ' BK200306
        Dim Taste, Limit As Integer
        Dim Text, eIn As String

        If e.KeyChar = "," Or e.KeyChar = "." Then          ' BK200306
            e.KeyChar = Chr(0)
            Exit Sub
        End If
        If e.KeyChar = "-" And InStr(txtShiftY.Text, "-") = 0 Then
            Exit Sub
        ElseIf e.KeyChar = "-" And InStr(txtShiftY.Text, "-") > 0 Then
            e.KeyChar = Chr(0)
            Exit Sub
        End If
        ' ..................................................................
        Taste = Asc(e.KeyChar)
        Text = txtShiftY.Text
        eIn = Tastatureingabe(Taste, Text)
        Limit = InStr(1, eIn, "|", CompareMethod.Binary)
        If eIn = "|" Then
            e.KeyChar = Chr(0)
        ElseIf (Limit > 1) And Len(eIn) = Limit Then
            e.KeyChar = Chr(CInt(Mid(eIn, 1, Limit - 1)))
            If e.KeyChar = "," And Text = "" Then
                txtShiftY.Text = "0,"
                txtShiftY.Select(Len(txtShiftY.Text), 1)
                e.KeyChar = Chr(0)
                Exit Sub
            End If
            e.KeyChar = e.KeyChar
        ElseIf (Limit = 1) And Len(eIn) > 1 Then
            e.KeyChar = Chr(0)
            txtShiftY.Text = Mid(eIn, Limit + 1, Len(eIn) - Limit)
        End If
        Exit Sub

Jump:
        e.KeyChar = Chr(0)
    End Sub

	Private Sub btGut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btGut.Click
		' The shared flag is set before modGutSchlecht runs, so the call sees the new value.
		varGutSchlecht = "good"
		modGutSchlecht()
	End Sub

	Private Sub btSchlecht_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btSchlecht.Click
		' Uses the same order as btGut_Click: set the flag first, then call modGutSchlecht.
		varGutSchlecht = "bad"
		modGutSchlecht()
	End Sub

	'*********************************************************************************
	' DIE EINGABEFELDER LEEREN														 	*
	'*********************************************************************************
	Private Sub btClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btClear.Click
		' A ticked checkbox leaves its input untouched. Only unticked inputs lose both their text
		' and their stored number.
		If cbSA.Checked Then
		Else
			txtSA.Text = ""
			dSA = 0
		End If
        ' ..................................................................
		If cbSB.Checked Then
		Else
			txtSB.Text = ""
			dSB = 0
		End If
        ' ..................................................................
		If cbSC.Checked Then
		Else
			txtSC.Text = ""
			dSC = 0
		End If
        ' ..................................................................
		If cbWA.Checked Then
		Else
			txtWA.Text = ""
			' The angle and its companion dWAb are both zeroed, so neither keeps a value from the
			' previous triangle.
			dWA = 0
            dWAb = 0                    ' BK180306
		End If
        ' ..................................................................
		If cbWB.Checked Then
		Else
			txtWB.Text = ""
            dWB = 0
            dWBb = 0                    ' BK180306
		End If
        ' ..................................................................
		If cbWC.Checked Then
		Else
			txtWC.Text = ""
            dWC = 0
            dWCb = 0                    ' BK180306
		End If
        ' ..................................................................
		txtHA.Text = ""
		' Result values are cleared without any checkbox guard, both the text and the stored
		' number.
		dHA = 0
        ' ..................................................................
		txtHB.Text = ""
		dHB = 0
        ' ..................................................................
		txtHC.Text = ""
		dHC = 0
        ' ..................................................................
		txtUU.Text = ""
		dUU = 0
        ' ..................................................................
		txtFA.Text = ""
		dFA = 0
        ' ..................................................................
		txtRU.Text = ""
		dRU = 0
        ' ..................................................................
		txtRI.Text = ""
		dRI = 0
        ' ..................................................................
		txtWHA.Text = ""
		dWHA = 0
        ' ..................................................................
		txtWHB.Text = ""
		dWHB = 0
        ' ..................................................................
		txtWHC.Text = ""
		dWHC = 0
        ' ..................................................................
		txtSHA.Text = ""
		dSHA = 0
        ' ..................................................................
		txtSHB.Text = ""
		dSHB = 0
        ' ..................................................................
		txtSHC.Text = ""
		dSHC = 0
        ' ..................................................................
		txtSA.Enabled = True
		txtSB.Enabled = True
		txtSC.Enabled = True
		txtWA.Enabled = True
		txtWB.Enabled = True
		txtWC.Enabled = True
		btStart.Enabled = True
        ' ..................................................................
		lblA.Visible = False
		lblB.Visible = False
		lblC.Visible = False
		lblBG.Image = Nothing
		Refresh()
	End Sub

	Private Sub cbEinheit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbEinheit.Click
		Dim sEinheit As String
		'------------------------------------------------
		Select Case cbEinheit.Text
			Case " m"
				sEinheit = "m"
			Case " dm"
				sEinheit = "dm"
			Case " cm"
				sEinheit = "cm"
			Case " mm"
				sEinheit = "mm"
			Case " km"
				sEinheit = "km"
		End Select

		'Einheit eintragen
		lblSa.Text = sEinheit
		lblSb.Text = sEinheit
		lblSc.Text = sEinheit
		lblHA.Text = sEinheit
		lblHB.Text = sEinheit
		lblHC.Text = sEinheit
		lblUU.Text = sEinheit
		' lblFA shows the squared unit, for example 'cm²' when ' cm' is chosen.
		lblFA.Text = sEinheit & "²"
		lblRU.Text = sEinheit
		lblRI.Text = sEinheit
		lblWHA.Text = sEinheit
		lblWHB.Text = sEinheit
		lblWHC.Text = sEinheit
		lblSHA.Text = sEinheit
		lblSHB.Text = sEinheit
		lblSHC.Text = sEinheit
	End Sub

	Private Sub btHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btHelp.Click
		' My.Forms gives the default instance, so repeated clicks show the same help form rather
		' than creating new ones.
		My.Forms.frmHelpDreieck.Show()
	End Sub

End Class
