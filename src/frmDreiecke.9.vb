' Lets the user recolour seventeen screen elements through a shared colour form, and releases the
' form's component container on disposal. Each double-click or button handler reads that element's
' current colour into lblNewColor and leaves a code from 1 to 17 in iColor naming the element that
' asked. Because iColor is a single field, only the most recent request's code is kept. Each
' handler then shows frmColor and puts the same starting colour into its lblNew label.
Partial Public Class frmDreiecke
    Inherits System.Windows.Forms.Form

    'Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if releasing the components
        ' throws.
        Try
            ' Components are released only on an explicit Dispose, not during finalisation, and
            ' only if the designer created the container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call runs last so the form's own resources are freed after its components.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.

#Region "Eigene Farbe"
    ''' <summary>
    ''' Every handler below keeps the same order: copy the element's current colour into
    ''' lblNewColor, set iColor to that element's code, show frmColor, then pass it the starting
    ''' colour.
    ''' </summary>
    Private Sub txtSA_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSA.DoubleClick
        ' Codes 1 to 14 go to the fourteen text boxes in the order SA, SB, SC, HA, HB, HC, RU, RI,
        ' WHA, WHB, WHC, SHA, SHB, SHC. For example, txtRU gets code 7.
        lblNewColor.BackColor = txtSA.BackColor
        iColor = 1
        frmColor.Show()
        ' The starting colour is handed over after Show. Any value that frmColor's own load code
        ' writes to lblNew is therefore replaced by the element's current colour.
        frmColor.lblNew.BackColor = lblNewColor.BackColor
    End Sub
    Private Sub txtSB_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSB.DoubleClick
        lblNewColor.BackColor = txtSB.BackColor
        iColor = 2
        frmColor.Show()
        frmColor.lblNew.BackColor = lblNewColor.BackColor
    End Sub
    Private Sub txtSC_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSC.DoubleClick
        lblNewColor.BackColor = txtSC.BackColor
        iColor = 3
        frmColor.Show()
        frmColor.lblNew.BackColor = lblNewColor.BackColor
    End Sub
    Private Sub txtHA_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHA.DoubleClick
        lblNewColor.BackColor = txtHA.BackColor
        iColor = 4
        frmColor.Show()
        frmColor.lblNew.BackColor = lblNewColor.BackColor
    End Sub
    Private Sub txtHB_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHB.DoubleClick
        lblNewColor.BackColor = txtHB.BackColor
        iColor = 5
        frmColor.Show()
        frmColor.lblNew.BackColor = lblNewColor.BackColor
    End Sub
    Private Sub txtHC_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHC.DoubleClick
        lblNewColor.BackColor = txtHC.BackColor
        iColor = 6
        frmColor.Show()
        frmColor.lblNew.BackColor = lblNewColor.BackColor
    End Sub
    Private Sub txtRU_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRU.DoubleClick
        lblNewColor.BackColor = txtRU.BackColor
        iColor = 7
        frmColor.Show()
        frmColor.lblNew.BackColor = lblNewColor.BackColor
    End Sub
    Private Sub txtRI_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRI.DoubleClick
        lblNewColor.BackColor = txtRI.BackColor
        iColor = 8
        frmColor.Show()
        frmColor.lblNew.BackColor = lblNewColor.BackColor
    End Sub
    Private Sub txtWHA_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWHA.DoubleClick
        lblNewColor.BackColor = txtWHA.BackColor
        iColor = 9
        frmColor.Show()
        frmColor.lblNew.BackColor = lblNewColor.BackColor
    End Sub
    Private Sub txtWHB_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWHB.DoubleClick
        lblNewColor.BackColor = txtWHB.BackColor
        iColor = 10
        frmColor.Show()
        frmColor.lblNew.BackColor = lblNewColor.BackColor
    End Sub
    Private Sub txtWHC_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWHC.DoubleClick
        lblNewColor.BackColor = txtWHC.BackColor
        iColor = 11
        frmColor.Show()
        frmColor.lblNew.BackColor = lblNewColor.BackColor
    End Sub
    Private Sub txtSHA_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSHA.DoubleClick
        lblNewColor.BackColor = txtSHA.BackColor
        iColor = 12
        frmColor.Show()
        frmColor.lblNew.BackColor = lblNewColor.BackColor
    End Sub
    Private Sub txtSHB_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSHB.DoubleClick
        lblNewColor.BackColor = txtSHB.BackColor
        iColor = 13
        frmColor.Show()
        frmColor.lblNew.BackColor = lblNewColor.BackColor
    End Sub
    Private Sub txtSHC_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSHC.DoubleClick
        lblNewColor.BackColor = txtSHC.BackColor
        iColor = 14
        frmColor.Show()
        frmColor.lblNew.BackColor = lblNewColor.BackColor
    End Sub
    Private Sub lblColMS_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblColMS.DoubleClick
        ' Code 15 is started from the lblColMS label, but the starting colour is taken from
        ' cbMSA's background, not from the label itself.
        lblNewColor.BackColor = cbMSA.BackColor
        iColor = 15
        frmColor.Show()
        frmColor.lblNew.BackColor = lblNewColor.BackColor
    End Sub
    Private Sub btBackground_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btBackground.Click
        ' Code 16 takes the background colour from the lblBG label and is started by a button
        ' click rather than a double-click.
        lblNewColor.BackColor = lblBG.BackColor
        iColor = 16
        frmColor.Show()
        frmColor.lblNew.BackColor = lblNewColor.BackColor
    End Sub
    Private Sub btSchriftfarbe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSchriftfarbe.Click
        ' Code 17 starts from lblA's text colour. It is still passed through BackColor, because
        ' lblNewColor and lblNew show colours only as backgrounds.
        lblNewColor.BackColor = lblA.ForeColor
        iColor = 17
        frmColor.Show()
        frmColor.lblNew.BackColor = lblNewColor.BackColor
    End Sub
#End Region
End Class
