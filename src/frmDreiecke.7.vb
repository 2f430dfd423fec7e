Imports System.Math
Imports System.Drawing.Drawing2D

Partial Public Class frmDreiecke
    Inherits System.Windows.Forms.Form

#Region "Checkboxen"
    ''' <summary>
    ''' Handles CheckedChanged rather than Click, so unlike most handlers in this region it also
    ''' runs when Checked is changed from code, not only when the user clicks.
    ''' </summary>
    Private Sub cbHB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbHB.CheckedChanged
        ' First guard: if all six input boxes are empty there is nothing to compute, so no re-run
        ' happens. VB's And evaluates every operand, which here only costs a few extra Text
        ' comparisons.
        If txtSA.Text = "" And txtSB.Text = "" And txtSC.Text = "" _
          And txtWA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then Exit Sub
        ' Second guard: each checked box needs a non-empty text in its paired input box. For
        ' example, cbSB checked with txtSB blank exits here even if every other box is filled. An
        ' unchecked box with an empty text does not block the run.
        If cbSA.Checked = True And txtSA.Text = "" Then Exit Sub
        If cbSB.Checked = True And txtSB.Text = "" Then Exit Sub
        If cbSC.Checked = True And txtSC.Text = "" Then Exit Sub
        If cbWA.Checked = True And txtWA.Text = "" Then Exit Sub
        If cbWB.Checked = True And txtWB.Text = "" Then Exit Sub
        If cbWC.Checked = True And txtWC.Text = "" Then Exit Sub
        ' Reached only when both guards pass; every handler in this file calls the pair in this
        ' same order.
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Same guards and sequence as cbHB_CheckedChanged, and also wired to CheckedChanged, so it
    ''' fires on programmatic changes too.
    ''' </summary>
    Private Sub cbHC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbHC.CheckedChanged
        If txtSA.Text = "" And txtSB.Text = "" And txtSC.Text = "" _
          And txtWA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then Exit Sub
        If cbSA.Checked = True And txtSA.Text = "" Then Exit Sub
        If cbSB.Checked = True And txtSB.Text = "" Then Exit Sub
        If cbSC.Checked = True And txtSC.Text = "" Then Exit Sub
        If cbWA.Checked = True And txtWA.Text = "" Then Exit Sub
        If cbWB.Checked = True And txtWB.Text = "" Then Exit Sub
        If cbWC.Checked = True And txtWC.Text = "" Then Exit Sub
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub
    ''' <summary>
    ''' From here on the handlers use Click. Each repeats the identical two guards word for word, so
    ''' a change to the guard rules must be made in all of them and in the two CheckedChanged
    ''' handlers above.
    ''' </summary>
    Private Sub cbWHA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbWHA.Click
        If txtSA.Text = "" And txtSB.Text = "" And txtSC.Text = "" _
          And txtWA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then Exit Sub
        If cbSA.Checked = True And txtSA.Text = "" Then Exit Sub
        If cbSB.Checked = True And txtSB.Text = "" Then Exit Sub
        If cbSC.Checked = True And txtSC.Text = "" Then Exit Sub
        If cbWA.Checked = True And txtWA.Text = "" Then Exit Sub
        If cbWB.Checked = True And txtWB.Text = "" Then Exit Sub
        If cbWC.Checked = True And txtWC.Text = "" Then Exit Sub
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Same guard-then-re-run pattern, for cbWHB.
    ''' </summary>
    Private Sub cbWHB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbWHB.Click
        If txtSA.Text = "" And txtSB.Text = "" And txtSC.Text = "" _
          And txtWA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then Exit Sub
        If cbSA.Checked = True And txtSA.Text = "" Then Exit Sub
        If cbSB.Checked = True And txtSB.Text = "" Then Exit Sub
        If cbSC.Checked = True And txtSC.Text = "" Then Exit Sub
        If cbWA.Checked = True And txtWA.Text = "" Then Exit Sub
        If cbWB.Checked = True And txtWB.Text = "" Then Exit Sub
        If cbWC.Checked = True And txtWC.Text = "" Then Exit Sub
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Same guard-then-re-run pattern, for cbWHC.
    ''' </summary>
    Private Sub cbWHC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbWHC.Click
        If txtSA.Text = "" And txtSB.Text = "" And txtSC.Text = "" _
          And txtWA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then Exit Sub
        If cbSA.Checked = True And txtSA.Text = "" Then Exit Sub
        If cbSB.Checked = True And txtSB.Text = "" Then Exit Sub
        If cbSC.Checked = True And txtSC.Text = "" Then Exit Sub
        If cbWA.Checked = True And txtWA.Text = "" Then Exit Sub
        If cbWB.Checked = True And txtWB.Text = "" Then Exit Sub
        If cbWC.Checked = True And txtWC.Text = "" Then Exit Sub
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Same guards and re-run as the handlers above, for cbSHA; cbSHB and cbSHC follow the same
    ''' pattern.
    ''' </summary>
    Private Sub cbSHA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSHA.Click
        If txtSA.Text = "" And txtSB.Text = "" And txtSC.Text = "" _
          And txtWA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then Exit Sub
        If cbSA.Checked = True And txtSA.Text = "" Then Exit Sub
        If cbSB.Checked = True And txtSB.Text = "" Then Exit Sub
        If cbSC.Checked = True And txtSC.Text = "" Then Exit Sub
        If cbWA.Checked = True And txtWA.Text = "" Then Exit Sub
        If cbWB.Checked = True And txtWB.Text = "" Then Exit Sub
        If cbWC.Checked = True And txtWC.Text = "" Then Exit Sub
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub
    Private Sub cbSHB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSHB.Click
        If txtSA.Text = "" And txtSB.Text = "" And txtSC.Text = "" _
          And txtWA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then Exit Sub
        If cbSA.Checked = True And txtSA.Text = "" Then Exit Sub
        If cbSB.Checked = True And txtSB.Text = "" Then Exit Sub
        If cbSC.Checked = True And txtSC.Text = "" Then Exit Sub
        If cbWA.Checked = True And txtWA.Text = "" Then Exit Sub
        If cbWB.Checked = True And txtWB.Text = "" Then Exit Sub
        If cbWC.Checked = True And txtWC.Text = "" Then Exit Sub
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub
    Private Sub cbSHC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSHC.Click
        If txtSA.Text = "" And txtSB.Text = "" And txtSC.Text = "" _
          And txtWA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then Exit Sub
        If cbSA.Checked = True And txtSA.Text = "" Then Exit Sub
        If cbSB.Checked = True And txtSB.Text = "" Then Exit Sub
        If cbSC.Checked = True And txtSC.Text = "" Then Exit Sub
        If cbWA.Checked = True And txtWA.Text = "" Then Exit Sub
        If cbWB.Checked = True And txtWB.Text = "" Then Exit Sub
        If cbWC.Checked = True And txtWC.Text = "" Then Exit Sub
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Same guard-then-re-run pattern, for cbRI; cbRU below is identical.
    ''' </summary>
    Private Sub cbRI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbRI.Click
        If txtSA.Text = "" And txtSB.Text = "" And txtSC.Text = "" _
          And txtWA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then Exit Sub
        If cbSA.Checked = True And txtSA.Text = "" Then Exit Sub
        If cbSB.Checked = True And txtSB.Text = "" Then Exit Sub
        If cbSC.Checked = True And txtSC.Text = "" Then Exit Sub
        If cbWA.Checked = True And txtWA.Text = "" Then Exit Sub
        If cbWB.Checked = True And txtWB.Text = "" Then Exit Sub
        If cbWC.Checked = True And txtWC.Text = "" Then Exit Sub
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub
    Private Sub cbRU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbRU.Click
        If txtSA.Text = "" And txtSB.Text = "" And txtSC.Text = "" _
          And txtWA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then Exit Sub
        If cbSA.Checked = True And txtSA.Text = "" Then Exit Sub
        If cbSB.Checked = True And txtSB.Text = "" Then Exit Sub
        If cbSC.Checked = True And txtSC.Text = "" Then Exit Sub
        If cbWA.Checked = True And txtWA.Text = "" Then Exit Sub
        If cbWB.Checked = True And txtWB.Text = "" Then Exit Sub
        If cbWC.Checked = True And txtWC.Text = "" Then Exit Sub
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub
    ''' <summary>
    ''' cbMSA, cbMSB and cbMSC repeat the same checks and calls word for word.
    ''' </summary>
    Private Sub cbMSA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMSA.Click
        If txtSA.Text = "" And txtSB.Text = "" And txtSC.Text = "" _
          And txtWA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then Exit Sub
        If cbSA.Checked = True And txtSA.Text = "" Then Exit Sub
        If cbSB.Checked = True And txtSB.Text = "" Then Exit Sub
        If cbSC.Checked = True And txtSC.Text = "" Then Exit Sub
        If cbWA.Checked = True And txtWA.Text = "" Then Exit Sub
        If cbWB.Checked = True And txtWB.Text = "" Then Exit Sub
        If cbWC.Checked = True And txtWC.Text = "" Then Exit Sub
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub
    Private Sub cbMSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMSB.Click
        If txtSA.Text = "" And txtSB.Text = "" And txtSC.Text = "" _
          And txtWA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then Exit Sub
        If cbSA.Checked = True And txtSA.Text = "" Then Exit Sub
        If cbSB.Checked = True And txtSB.Text = "" Then Exit Sub
        If cbSC.Checked = True And txtSC.Text = "" Then Exit Sub
        If cbWA.Checked = True And txtWA.Text = "" Then Exit Sub
        If cbWB.Checked = True And txtWB.Text = "" Then Exit Sub
        If cbWC.Checked = True And txtWC.Text = "" Then Exit Sub
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub
    Private Sub cbMSC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMSC.Click
        If txtSA.Text = "" And txtSB.Text = "" And txtSC.Text = "" _
          And txtWA.Text = "" And txtWB.Text = "" And txtWC.Text = "" Then Exit Sub
        If cbSA.Checked = True And txtSA.Text = "" Then Exit Sub
        If cbSB.Checked = True And txtSB.Text = "" Then Exit Sub
        If cbSC.Checked = True And txtSC.Text = "" Then Exit Sub
        If cbWA.Checked = True And txtWA.Text = "" Then Exit Sub
        If cbWB.Checked = True And txtWB.Text = "" Then Exit Sub
        If cbWC.Checked = True And txtWC.Text = "" Then Exit Sub
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub
#End Region
#Region "Sonstiges"
    ''' <summary>
    ''' Copies the combo box's current text into every unit label; it does not call btClear_Click or
    ''' btStart_Click, so values already shown are not recalculated.
    ''' </summary>
    Private Sub cbEinheit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbEinheit.SelectedIndexChanged
        ' Read once, so every label gets the same text from this one change.
        Dim s As String = cbEinheit.Text
        lblSa.Text = s
        lblSb.Text = s
        lblSc.Text = s
        lblHA.Text = s
        lblHB.Text = s
        lblHC.Text = s
        lblUU.Text = s
        ' lblFA gets the unit with a superscript two appended by string concatenation. Picking
        ' "cm" therefore shows "cm²" there, while the other fifteen labels show plain "cm".
        lblFA.Text = s + "²"
        lblRU.Text = s
        lblRI.Text = s
        lblWHA.Text = s
        lblWHB.Text = s
        lblWHC.Text = s
        lblSHA.Text = s
        lblSHB.Text = s
        lblSHC.Text = s
    End Sub
#End Region
#Region "Option Buttons"
    ''' <summary>
    ''' Unlike the checkboxes, there are no input guards here. Selecting either option button always
    ''' triggers the re-run, even when every input box is empty.
    ''' </summary>
    Private Sub ob1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ob1.Click
        'Anzeige neu zeichnen
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Same as ob1_Click, for the second option button.
    ''' </summary>
    Private Sub ob2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ob2.Click
        'Anzeige neu zeichnen
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub
#End Region
#Region "Textboxen"
    ''' <summary>
    ''' Re-runs on every keystroke in the shift box, except for a few texts listed in the guard
    ''' below.
    ''' </summary>
    Private Sub txtShiftX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtShiftX.TextChanged
        ' Skipping "-" and "-0" keeps a half-typed negative value from triggering a run. Typing
        ' "-12" fires this handler for "-", "-1" and "-12", and only "-1" and "-12" go on to the
        ' re-run. Clearing the box or entering "0" also returns without re-running. Or evaluates
        ' all four comparisons on each call.
        If txtShiftX.Text = "" Or txtShiftX.Text = "0" Or txtShiftX.Text = "-" Or txtShiftX.Text = "-0" Then Exit Sub
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Mirror of txtShiftX_TextChanged for txtShiftY, with the same skipped texts and the same
    ''' re-run sequence.
    ''' </summary>
    Private Sub txtShiftY_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtShiftY.TextChanged
        ' With the same four texts skipped, typing "-5" here re-runs only once "-5" is complete,
        ' and a box left at "-" is never passed on to btStart_Click from this handler.
        If txtShiftY.Text = "" Or txtShiftY.Text = "0" Or txtShiftY.Text = "-" Or txtShiftY.Text = "-0" Then Exit Sub
        btClear_Click(sender, e)
        btStart_Click(sender, e)
    End Sub
#End Region
End Class
