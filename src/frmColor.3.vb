Partial Public Class frmColor
    Inherits System.Windows.Forms.Form

#Region "Farbe Labels"
    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl1.Click
        ' Color is a structure, so colNew gets a copy: changing lbl1.BackColor later does not
        ' change a pick already made. The colour is read from lbl1 by name, not from sender. If
        ' more labels are added to this Handles clause, they would still report lbl1's colour.
        ' colNew outlives the handler and holds only the most recent click, since every swatch
        ' overwrites it.
        colNew = lbl1.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        ' Made visible last, so the label appears already holding the new name. A second click
        ' leaves it visible and just replaces text and colour. Color.Name gives a name such as
        ' "Red" for a named colour. For an unnamed one it gives lowercase ARGB hex, e.g.
        ' FromArgb(255, 128, 64, 192) shows "ff8040c0".
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl2.Click
        ' Reads lbl2 directly; sender is not used, so this handler serves only lbl2.
        colNew = lbl2.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        ' Visible comes after the text is set, as in every swatch handler.
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl3.Click
        ' Copies lbl3's colour; the preview and name below take it from colNew, so all three stay
        ' in step.
        colNew = lbl3.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        ' Shows the name label once it holds this swatch's name.
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl4.Click
        ' Each swatch has its own handler; lbl4's colour replaces any earlier pick.
        colNew = lbl4.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl5.Click
        ' The preview, name and colNew all come from lbl5's BackColor, read once here.
        colNew = lbl5.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl6.Click
        ' Overwrites the pick with lbl6's colour; clicking it again yields the same state.
        colNew = lbl6.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub
    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl7.Click
        ' The colour is read from lbl7 itself, not sender, so the Handles clause and this line must
        ' name the same label.
        colNew = lbl7.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        ' The name label is shown only after its text is set; repeated clicks keep it visible.
        Me.lblNewName.Visible = True
    End Sub
    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl8.Click
        ' lbl8's colour becomes the current pick; nothing accumulates between clicks.
        colNew = lbl8.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub
    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl9.Click
        ' Reads lbl9 by name, so this handler is bound to that label alone.
        colNew = lbl9.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl10.Click
        ' lbl10's colour replaces the previous pick in colNew.
        colNew = lbl10.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl11.Click
        ' The name text for lbl11 depends on whether its colour is a named one or only ARGB
        ' values.
        colNew = lbl11.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl12.Click
        ' lbl12's colour is copied into colNew before the preview reads it.
        colNew = lbl12.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl13.Click
        ' lbl13 replaces whatever colour was picked before.
        colNew = lbl13.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl14.Click
        ' The colour comes from lbl14, not sender.
        colNew = lbl14.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl15.Click
        ' lbl15's colour becomes the current pick.
        colNew = lbl15.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl16.Click
        ' Copies lbl16's colour; the swatch keeps its own value unchanged.
        colNew = lbl16.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl17.Click
        ' lbl17 overwrites the earlier pick.
        colNew = lbl17.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl18.Click
        ' The pick now holds lbl18's colour.
        colNew = lbl18.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl19.Click
        ' lbl19's colour is read once and reused for the preview and name.
        colNew = lbl19.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl20.Click
        ' lbl20 replaces the current pick.
        colNew = lbl20.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl21.Click
        ' lbl21's colour goes into colNew first, because the next two lines read from colNew.
        colNew = lbl21.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl22.Click
        ' lbl22 sets the pick; sender is ignored.
        colNew = lbl22.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl23.Click
        ' lbl23's colour becomes the current pick.
        colNew = lbl23.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl24.Click
        ' lbl24 replaces any earlier choice.
        colNew = lbl24.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl25.Click
        ' Reads lbl25 by name.
        colNew = lbl25.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl26_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl26.Click
        ' lbl26's colour is copied into colNew.
        colNew = lbl26.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl27_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl27.Click
        ' lbl27 overwrites the pick.
        colNew = lbl27.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl28_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl28.Click
        ' lbl28 sets the pick.
        colNew = lbl28.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl29_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl29.Click
        ' lbl29's colour becomes the current pick.
        colNew = lbl29.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl30_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl30.Click
        ' lbl30 replaces the previous pick.
        colNew = lbl30.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub
    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl31_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl31.Click
        ' Reads lbl31 directly, not through sender.
        colNew = lbl31.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl32.Click
        ' lbl32's colour goes into colNew.
        colNew = lbl32.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl33_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl33.Click
        ' lbl33 overwrites the pick.
        colNew = lbl33.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl34_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl34.Click
        ' lbl34 sets the pick.
        colNew = lbl34.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl35_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl35.Click
        ' lbl35's colour becomes current.
        colNew = lbl35.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl36_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl36.Click
        ' lbl36 replaces the earlier choice.
        colNew = lbl36.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl37_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl37.Click
        ' Reads lbl37 by name.
        colNew = lbl37.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl38_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl38.Click
        ' lbl38's colour is copied into colNew.
        colNew = lbl38.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl39_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl39.Click
        ' lbl39 overwrites the pick.
        colNew = lbl39.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub
    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl40_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl40.Click
        ' lbl40 sets the pick.
        colNew = lbl40.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl41_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl41.Click
        ' lbl41's colour becomes current.
        colNew = lbl41.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl42_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl42.Click
        ' lbl42 replaces the earlier choice.
        colNew = lbl42.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl43_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl43.Click
        ' Reads lbl43 by name.
        colNew = lbl43.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl44_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl44.Click
        ' lbl44's colour is copied into colNew.
        colNew = lbl44.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl45_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl45.Click
        ' lbl45 overwrites the pick.
        colNew = lbl45.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl46_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl46.Click
        ' lbl46 sets the pick.
        colNew = lbl46.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl47_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl47.Click
        ' lbl47's colour becomes current.
        colNew = lbl47.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub
    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl48_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl48.Click
        ' lbl48 replaces the earlier choice.
        colNew = lbl48.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl49_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl49.Click
        ' Reads lbl49 by name.
        colNew = lbl49.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl50_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl50.Click
        ' lbl50's colour is copied into colNew.
        colNew = lbl50.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl51_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl51.Click
        ' lbl51 overwrites the pick.
        colNew = lbl51.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl52_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl52.Click
        ' lbl52 sets the pick.
        colNew = lbl52.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl53_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl53.Click
        ' lbl53's colour becomes current.
        colNew = lbl53.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl54_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl54.Click
        ' lbl54 replaces the earlier choice.
        colNew = lbl54.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub
    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl55_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl55.Click
        ' Reads lbl55 by name.
        colNew = lbl55.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub
    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl56_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl56.Click
        ' lbl56's colour is copied into colNew.
        colNew = lbl56.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

    ''' <summary>
    ''' Klick auf Farbfeld
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lbl57_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl57.Click
        ' lbl57 overwrites the pick. The preview and name below follow from colNew.
        colNew = lbl57.BackColor
        '' in Label darstellen
        Me.lblNew.BackColor = colNew
        '' in Label Namen darstellen
        Me.lblNewName.Text = colNew.Name
        '' Textlabel ändern
        Me.lblNewText.Text = "Folgende Farbe wurde gewählt:"
        Me.lblNewName.Visible = True
    End Sub

#End Region


End Class
