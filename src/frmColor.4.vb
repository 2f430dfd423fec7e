' A colour-picking dialog for frmDreiecke. On load the preview label lblNew takes frmDreiecke's
' own background colour. Each swatch click copies that swatch's BackColor into colNew and the
' preview labels. OK then writes the preview colour into the frmDreiecke controls selected by the
' shared code iColor, resets iColor, re-enables frmDreiecke.Timer and closes the dialog. Cancel
' clears frmDreiecke.lblNewColor and iColor and closes without recolouring anything, so iColor
' must be set by the caller before the dialog is shown.
Option Strict Off
Option Explicit On
Partial Public Class frmColor
	Inherits System.Windows.Forms.Form
#Region "Deutsche Grundfarben"
	
	''' <summary>
	''' frmColor holds one chosen colour and writes it into the main window's controls picked by
	''' iColor. Every swatch handler from lbl58 to lbl140 repeats the same steps with its own
	''' label's BackColor. The colour set on each swatch label is therefore exactly the choice
	''' offered, and a new swatch needs its own handler of this shape.
	''' </summary>
	Private Sub lbl58_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl58.Click
		' colNew is form-level state shared across the partial class. It keeps the colour of the
		' last swatch clicked, so a second click simply overwrites the first; nothing accumulates
		' between clicks.
		colNew = lbl58.BackColor
		' The preview label is what btOK_Click reads when applying, so this assignment, not
		' colNew, decides which colour reaches frmDreiecke. Skipping it would leave OK applying
		' the colour seeded on load or the previous pick.
		lblNew.BackColor = colNew
		' Color.Name gives the known-colour name when the swatch colour was created as a named
		' colour, and otherwise the ARGB value as lowercase hex. For example, a swatch built from
		' ARGB 255, 0, 128, 0 would show "ff008000" rather than a word.
		lblNewName.Text = colNew.Name
		' The caption is set again on every click although it never changes. Before the first
		' click the label keeps whatever text it had, and from the first click on it reads "The
		' following colour was chosen:".
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		' The load handler empties lblNewName but does not hide it. This line makes sure the name
		' is shown once a swatch has been picked, and nothing shown here hides it again
		' afterwards.
		lblNewName.Visible = True
		
	End Sub
	
	''' <summary>
	''' The Handles clause is what connects this method to its swatch. The label named there and the
	''' label whose BackColor is read must be the same control, or a click would preview a different
	''' swatch's colour.
	''' </summary>
	Private Sub lbl59_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl59.Click
		colNew = lbl59.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl60_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl60.Click
		colNew = lbl60.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl61_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl61.Click
		colNew = lbl61.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl62_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl62.Click
		colNew = lbl62.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl63_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl63.Click
		colNew = lbl63.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl64_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl64.Click
		colNew = lbl64.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl65_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl65.Click
		colNew = lbl65.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl66_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl66.Click
		colNew = lbl66.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl67_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl67.Click
		colNew = lbl67.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl68_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl68.Click
		colNew = lbl68.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl69_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl69.Click
		colNew = lbl69.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl70_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl70.Click
		colNew = lbl70.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl71_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl71.Click
		colNew = lbl71.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl72_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl72.Click
		colNew = lbl72.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl73_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl73.Click
		colNew = lbl73.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl74_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl74.Click
		colNew = lbl74.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl75_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl75.Click
		colNew = lbl75.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl76_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl76.Click
		colNew = lbl76.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl77_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl77.Click
		colNew = lbl77.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl78_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl78.Click
		colNew = lbl78.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl79_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl79.Click
		colNew = lbl79.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl80_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl80.Click
		colNew = lbl80.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl81_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl81.Click
		colNew = lbl81.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl82_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl82.Click
		colNew = lbl82.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl83_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl83.Click
		colNew = lbl83.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl84_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl84.Click
		colNew = lbl84.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl85_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl85.Click
		colNew = lbl85.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl86_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl86.Click
		colNew = lbl86.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl87_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl87.Click
		colNew = lbl87.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl88_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl88.Click
		colNew = lbl88.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl89_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl89.Click
		colNew = lbl89.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl90_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl90.Click
		colNew = lbl90.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl91_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl91.Click
		colNew = lbl91.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl92_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl92.Click
		colNew = lbl92.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl93_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl93.Click
		colNew = lbl93.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl94_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl94.Click
		colNew = lbl94.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl95_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl95.Click
		colNew = lbl95.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	
	''' <summary>
	''' Same shape as every other swatch handler. If a swatch is removed from the form, its handler
	''' has to go as well, because Handles refers to the control by name and will not compile
	''' without it.
	''' </summary>
	Private Sub lbl96_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl96.Click
		colNew = lbl96.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl97_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl97.Click
		colNew = lbl97.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl98_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl98.Click
		colNew = lbl98.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl99_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl99.Click
		colNew = lbl99.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl100_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl100.Click
		colNew = lbl100.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl101_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl101.Click
		colNew = lbl101.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl102_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl102.Click
		colNew = lbl102.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl103_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl103.Click
		colNew = lbl103.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl104_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl104.Click
		colNew = lbl104.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl105_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl105.Click
		colNew = lbl105.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl106_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl106.Click
		colNew = lbl106.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl107_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl107.Click
		colNew = lbl107.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl108_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl108.Click
		colNew = lbl108.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl109_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl109.Click
		colNew = lbl109.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl110_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl110.Click
		colNew = lbl110.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl111_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl111.Click
		colNew = lbl111.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl112_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl112.Click
		colNew = lbl112.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl113_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl113.Click
		colNew = lbl113.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl114_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl114.Click
		colNew = lbl114.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl115_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl115.Click
		colNew = lbl115.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl116_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl116.Click
		colNew = lbl116.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl117_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl117.Click
		colNew = lbl117.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl118_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl118.Click
		colNew = lbl118.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl119_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl119.Click
		colNew = lbl119.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl120_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl120.Click
		colNew = lbl120.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl121_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl121.Click
		colNew = lbl121.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl122_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl122.Click
		colNew = lbl122.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl123_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl123.Click
		colNew = lbl123.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl124_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl124.Click
		colNew = lbl124.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl125_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl125.Click
		colNew = lbl125.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl126_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl126.Click
		colNew = lbl126.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl127_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl127.Click
		colNew = lbl127.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl128_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl128.Click
		colNew = lbl128.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl129_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl129.Click
		colNew = lbl129.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl130_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl130.Click
		colNew = lbl130.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl131_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl131.Click
		colNew = lbl131.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl132_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl132.Click
		colNew = lbl132.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl133_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl133.Click
		colNew = lbl133.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl134_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl134.Click
		colNew = lbl134.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl135_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl135.Click
		colNew = lbl135.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl136_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl136.Click
		colNew = lbl136.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl137_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl137.Click
		colNew = lbl137.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl138_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl138.Click
		colNew = lbl138.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	Private Sub lbl139_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl139.Click
		colNew = lbl139.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
	''' <summary>
	''' Last handler of the swatch group. Any new swatch needs a handler with the same five steps,
	''' in the same order, so that the preview, the name and the caption stay consistent with what
	''' OK will apply.
	''' </summary>
	Private Sub lbl140_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles lbl140.Click
		colNew = lbl140.BackColor
		lblNew.BackColor = colNew
		lblNewName.Text = colNew.Name
		lblNewText.Text = "Folgende Farbe wurde gewählt:"
		lblNewName.Visible = True
		
	End Sub
	
#End Region 
	''' <summary>
	''' Leaves the dialog without applying anything. Unlike OK, it does not touch frmDreiecke.Timer,
	''' so the timer keeps whatever state it had when the dialog was opened.
	''' </summary>
	Private Sub btCancel_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles btCancel.Click
        ' Nothing for a Color is Color.Empty. A WinForms control given an empty BackColor takes
        ' its parent's background, so lblNewColor stops showing its own colour and blends into its
        ' container.
        frmDreiecke.lblNewColor.BackColor = Nothing
		' Cancel clears iColor too, so both ways out of the dialog leave it at 0.
		iColor = 0
		' Closing goes through the normal form close, so any closing handlers on this form still
		' run on the cancel path.
		Me.Close()
		
	End Sub
	
	''' <summary>
	''' Applies the previewed colour to the main window according to iColor. The colour is read
	''' from lblNew.BackColor, not from colNew, so whatever the preview label shows is what gets
	''' applied. That includes the colour it was seeded with on load if no swatch was clicked.
	''' </summary>
	Private Sub btOK_Click( eventSender As System.Object,  eventArgs As System.EventArgs) Handles btOK.Click
		' Cleared before the Select, so it also happens when iColor matches no case.
		frmDreiecke.lblNewColor.BackColor = Nothing
		' Receives the MsgBox result in cases 16 and 17. Option Strict Off is what lets the
		' MsgBoxResult go into an Integer without a conversion. Nothing later in the method reads
		' it.
		Dim a As Integer
		
		' Codes 1 to 17 each name a target, and there is no Case Else. For 0 or any other value
		' nothing is recoloured, yet the method still resets iColor, enables the timer and
		' closes. The caller has to set iColor before this dialog is confirmed.
		Select Case iColor
			Case 1
				' iColor 1, 2 and 3 each recolour a single text box, txtSA, txtSB and txtSC
				' respectively.
				frmDreiecke.txtSA.BackColor = lblNew.BackColor
			Case 2
				frmDreiecke.txtSB.BackColor = lblNew.BackColor
			Case 3
				frmDreiecke.txtSC.BackColor = lblNew.BackColor
			Case 4
				frmDreiecke.txtHA.BackColor = lblNew.BackColor
				frmDreiecke.txtHB.BackColor = lblNew.BackColor
				frmDreiecke.txtHC.BackColor = lblNew.BackColor
			' Codes 4, 5 and 6 run the same three assignments as one another. For example, iColor
			' = 5 and iColor = 4 both give txtHA, txtHB and txtHC the previewed colour, and
			' nothing distinguishes them here.
			Case 5
				frmDreiecke.txtHA.BackColor = lblNew.BackColor
				frmDreiecke.txtHB.BackColor = lblNew.BackColor
				frmDreiecke.txtHC.BackColor = lblNew.BackColor
			Case 6
				frmDreiecke.txtHA.BackColor = lblNew.BackColor
				frmDreiecke.txtHB.BackColor = lblNew.BackColor
				frmDreiecke.txtHC.BackColor = lblNew.BackColor
			Case 7
				' Codes 7 and 8 are the other single-control targets, txtRU and txtRI.
				frmDreiecke.txtRU.BackColor = lblNew.BackColor
			Case 8
				frmDreiecke.txtRI.BackColor = lblNew.BackColor
			Case 9
				' Codes 9, 10 and 11 are again interchangeable: each sets all three of txtWHA,
				' txtWHB and txtWHC. The same holds for 12, 13 and 14 with the txtSH boxes below.
				frmDreiecke.txtWHA.BackColor = lblNew.BackColor
				frmDreiecke.txtWHB.BackColor = lblNew.BackColor
				frmDreiecke.txtWHC.BackColor = lblNew.BackColor
			Case 10
				frmDreiecke.txtWHA.BackColor = lblNew.BackColor
				frmDreiecke.txtWHB.BackColor = lblNew.BackColor
				frmDreiecke.txtWHC.BackColor = lblNew.BackColor
			Case 11
				frmDreiecke.txtWHA.BackColor = lblNew.BackColor
				frmDreiecke.txtWHB.BackColor = lblNew.BackColor
				frmDreiecke.txtWHC.BackColor = lblNew.BackColor
			Case 12
				frmDreiecke.txtSHA.BackColor = lblNew.BackColor
				frmDreiecke.txtSHB.BackColor = lblNew.BackColor
				frmDreiecke.txtSHC.BackColor = lblNew.BackColor
			Case 13
				frmDreiecke.txtSHA.BackColor = lblNew.BackColor
				frmDreiecke.txtSHB.BackColor = lblNew.BackColor
				frmDreiecke.txtSHC.BackColor = lblNew.BackColor
			Case 14
				frmDreiecke.txtSHA.BackColor = lblNew.BackColor
				frmDreiecke.txtSHB.BackColor = lblNew.BackColor
				frmDreiecke.txtSHC.BackColor = lblNew.BackColor
			Case 15
				' Code 15 colours the three cbMS controls. It is the only case whose targets are
				' named with the cb prefix rather than txt or lbl.
				frmDreiecke.cbMSA.BackColor = lblNew.BackColor
				frmDreiecke.cbMSB.BackColor = lblNew.BackColor
				frmDreiecke.cbMSC.BackColor = lblNew.BackColor
			Case 16
				' Color equality compares more than the ARGB value: a named colour and an unnamed
				' colour with the same ARGB are not equal. So the warning appears only when both
				' colours match in kind as well as in value. It is a warning only; the assignments
				' below run anyway.
				If lblNew.BackColor = frmDreiecke.lblA.ForeColor Then a = MsgBox("Die neue Hintergrundfarbe der Zeichenfläche ist" & vbNewLine & "gleich der Schriftfarbe der Eckpunkte!",MsgBoxStyle.Critical, "Fehler")
				' lblA, lblB and lblC take the same background as lblBG, so the vertex labels keep
				' matching the drawing area. That is why their ForeColor, not their background, is
				' the colour checked against in case 16.
				frmDreiecke.lblBG.BackColor = lblNew.BackColor
				frmDreiecke.lblA.BackColor = lblNew.BackColor
				frmDreiecke.lblB.BackColor = lblNew.BackColor
				frmDreiecke.lblC.BackColor = lblNew.BackColor
			Case 17
				' Mirror of the check in case 16, comparing the new text colour against the
				' current drawing-area background. Example: lblBG is White and White is picked
				' here, so the message box appears. The vertex text then becomes White anyway,
				' which makes it invisible against the background.
				If lblNew.BackColor = frmDreiecke.lblBG.BackColor Then a = MsgBox("Die neue Schriftfarbe der Eckpunkte ist" & vbNewLine & "gleich der Hintergrundfarbe der Zeichenfläche!",MsgBoxStyle.Critical, "Fehler")
				' Only the ForeColor of the three vertex labels changes here. Their BackColor
				' stays whatever case 16 last set, which keeps them aligned with lblBG.
				frmDreiecke.lblA.ForeColor = lblNew.BackColor
				frmDreiecke.lblB.ForeColor = lblNew.BackColor
				frmDreiecke.lblC.ForeColor = lblNew.BackColor
		End Select
		
		' Reset so the next opening starts with no target. If a caller did not set iColor again,
		' a leftover code would otherwise recolour the previous target.
		iColor = 0
		' OK re-enables frmDreiecke.Timer on every path through the Select, including when iColor
		' matched no case. Cancel does not do this, so the two exits leave the timer in different
		' states.
		frmDreiecke.Timer.Enabled = True
		' Closing after the reset means a later opening of this dialog sees iColor at 0 unless the
		' caller assigns it again first.
		Me.Close()
		
	End Sub
	
	''' <summary>
	''' Seeds the preview before any swatch is clicked. This is what makes OK without a click apply
	''' frmDreiecke's own background colour.
	''' </summary>
	Private Sub frmColor_Load( eventSender As Object,  eventArgs As EventArgs) Handles MyBase.Load
        ' Because btOK_Click reads lblNew, this seed is the colour applied when nothing else is
        ' chosen. For example, if frmDreiecke's background is Control and iColor is 1, confirming
        ' straight away paints txtSA in Control.
        lblNew.BackColor = frmDreiecke.BackColor
		lblNewName.Text = ""
	End Sub
End Class
