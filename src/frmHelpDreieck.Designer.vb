<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHelpDreieck
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtHilfe As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtHilfe = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'txtHilfe
        '
        Me.txtHilfe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtHilfe.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHilfe.Multiline = True
        Me.txtHilfe.Name = "txtHilfe"
        Me.txtHilfe.ReadOnly = True
        Me.txtHilfe.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtHilfe.TabIndex = 0
        Me.txtHilfe.Text = "Berechnungen am Dreieck" & vbCrLf & vbCrLf &
            "Eingabe: Setzen Sie bei genau drei der Felder a, b, c, α, β, γ ein Häkchen und tragen Sie dort die Werte ein " &
            "(Ziffern und ein Dezimalkomma, der Punkt wird zum Komma). Winkel in Grad, kleiner als 180°." & vbCrLf &
            "Start berechnet die übrigen Seiten und Winkel, die Höhen, Umfang, Fläche, Umkreis- und Inkreisradius, " &
            "Winkel- und Seitenhalbierende, und zeichnet das Dreieck." & vbCrLf &
            "Gibt es zwei Lösungen, wählen Sie unter Variante wählen eines der beiden Optionsfelder." & vbCrLf &
            "C leert die Felder ohne Häkchen und alle Ergebnisse." & vbCrLf & vbCrLf &
            "Zeichnung: Die Häkchen neben den Ergebnissen zeichnen Höhen, Winkelhalbierende, Seitenhalbierende, " &
            "Umkreis und Inkreis ein, MSa, MSb, MSc die Mittelsenkrechten. + und − vergrößern und verkleinern, " &
            "die Pfeile und die beiden Shift-Felder verschieben die Zeichnung. Das Kästchen neben der Maßeinheit legt den " &
            "Umkreismittelpunkt auf die andere Seite." & vbCrLf &
            "Maßeinheit: Die gewählte Einheit steht neben allen Längen und der Fläche." & vbCrLf & vbCrLf &
            "Farben: Ein Doppelklick auf ein Feld einer Seite, einer Höhe, eines Radius oder einer Halbierenden oder auf " &
            "den Text der Mittelsenkrechten öffnet die Farbauswahl, ebenso Schriftfarbe und Hintergrundfarbe. " &
            "Color reset stellt die Grundfarben wieder her. Die Farben werden beim Schließen in Dreiecke.ini gespeichert " &
            "und beim nächsten Start geladen." & vbCrLf & vbCrLf &
            "gut / schlecht schreibt die Eingaben und Ergebnisse mit Ihrer Bewertung als Zeile in Ergebnisse.txt." & vbCrLf &
            "Normalgröße stellt die ursprüngliche Fenstergröße wieder her."
        '
        'frmHelpDreieck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 420)
        Me.Controls.Add(Me.txtHilfe)
        Me.Name = "frmHelpDreieck"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Hilfe - Berechnungen am Dreieck"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
