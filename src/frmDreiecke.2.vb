' Runs the form's layout, color persistence, result logging and numeric input for the side fields.
' The layout handlers place the right-hand column of labels, checkboxes and textboxes and the
' bottom button row. They start from fixed base positions for a 1002 by 618 window, shift them by
' the size difference, and then call btClear_Click followed by btStart_Click. Colors are read from
' Dreiecke.ini in the application directory on Load and written back on Closed, so both handlers
' must keep the same line order. The flag bolNormal lets btNormal_Click resize the window without
' the Resize handler repositioning controls a second time. Key presses in txtSA, txtSB and txtSC
' pass through Tastatureingabe, which lets through only digits, one decimal comma and a few
' control codes.
Partial Public Class frmDreiecke
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Dim dZoom As Double = 1
    Dim dPI As Double = Math.PI

    ''' <summary>
    ''' Puts every control back at its base position and sets the window to 1002 by 618, so that the
    ''' Resize handler's dx and dy become 0 afterwards. The column uses fixed x values: captions at
    ''' 754, checkboxes at 840, textboxes at 840 + 17 = 857 and unit labels at 840 + 104 = 944.
    ''' These are the same values the Resize handler adds dx to.
    ''' </summary>
    Private Sub btNormal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btNormal.Click

        ' Raised before any size change, because changing WindowState, Width and Height raises
        ' Resize, and that handler must return at once instead of applying its own offsets.
        bolNormal = True

        lblBG.Width = 750
        lblBG.Height = 520
        lbl1.Left = 754
        lblZaehler.Left = 754 + 66
        lbl2.Left = 754
        cbSA.Left = 840
        txtSA.Left = 840 + 17
        lblSa.Left = 840 + 104
        lbl3.Left = 754
        cbSB.Left = 840
        txtSB.Left = 840 + 17
        lblSb.Left = 840 + 104
        lbl4.Left = 754
        cbSC.Left = 840
        txtSC.Left = 840 + 17
        lblSc.Left = 840 + 104
        lbl5.Left = 754
        lbl5a.Left = 754 + 48
        cbWA.Left = 840
        txtWA.Left = 840 + 17
        lblWA.Left = 840 + 104
        lbl6.Left = 754
        lbl6a.Left = 754 + 48
        cbWB.Left = 840
        txtWB.Left = 840 + 17
        lblWB.Left = 840 + 104
        lbl7.Left = 754
        lbl7a.Left = 754 + 48
        cbWC.Left = 840
        txtWC.Left = 840 + 17
        lblWC.Left = 840 + 104
        lbl8.Left = 754
        cbHA.Left = 840
        txtHA.Left = 840 + 17
        lblHA.Left = 840 + 104
        lbl8a.Left = 754
        lbl9.Left = 754
        cbHB.Left = 840
        txtHB.Left = 840 + 17
        lblHB.Left = 840 + 104
        lbl10.Left = 754
        cbHC.Left = 840
        txtHC.Left = 840 + 17
        lblHC.Left = 840 + 104
        lbl11.Left = 754
        txtUU.Left = 840 + 17
        lblUU.Left = 840 + 104
        lbl12.Left = 754
        txtFA.Left = 840 + 17
        lblFA.Left = 840 + 104
        lbl13.Left = 754
        cbRU.Left = 840
        txtRU.Left = 840 + 17
        lblRU.Left = 840 + 104
        lbl14.Left = 754
        cbRI.Left = 840
        txtRI.Left = 840 + 17
        lblRI.Left = 840 + 104
        lbl15.Left = 754
        cbWHA.Left = 840
        txtWHA.Left = 840 + 17
        lblWHA.Left = 840 + 104
        lbl16.Left = 754
        cbWHB.Left = 840
        txtWHB.Left = 840 + 17
        lblWHB.Left = 840 + 104
        lbl17.Left = 754
        cbWHC.Left = 840
        txtWHC.Left = 840 + 17
        lblWHC.Left = 840 + 104
        lbl18.Left = 754
        cbSHA.Left = 840
        txtSHA.Left = 840 + 17
        lblSHA.Left = 840 + 104
        lbl19.Left = 754
        cbSHB.Left = 840
        txtSHB.Left = 840 + 17
        lblSHB.Left = 840 + 104
        lbl20.Left = 754
        cbSHC.Left = 840
        txtSHC.Left = 840 + 17
        lblSHC.Left = 840 + 104
        lbl21.Left = 754
        cbEinheit.Left = 858
        cbShift.Left = 858 + 74
        lbl22.Left = 754
        txtShiftX.Left = 858
        lblVariante.Left = 858 + 58
        lbl23.Left = 754
        txtShiftY.Left = 858
        ' 868 + 58 = 926 and 868 + 80 = 948, the same bases frmDreiecke_Resize uses for ob1 and
        ' ob2.
        ob1.Left = 868 + 58
        ob2.Left = 868 + 80
        btMinus.Left = 760
        btPlus.Left = 790
        btLinks.Left = 889
        btUnten.Left = 889
        btRechts.Left = 904
        btOben.Left = 904
        ' The bottom row sits below the 520-pixel-high drawing area: the buttons at 532, lblColMS
        ' at 528, the cbMS checkboxes at 558 and lblReg at 561.
        btStart.Top = 532
        btClear.Top = 532
        btBackground.Top = 532
        btColorReset.Top = 532
        btSchriftfarbe.Top = 532
        btHelp.Top = 532
        btSchlecht.Top = 532
        btGut.Top = 532
        lblColMS.Top = 528
        cbMSA.Top = 558
        cbMSB.Top = 558
        cbMSC.Top = 558
        btNormal.Top = 532
        lblReg.Top = 561
        Me.WindowState = FormWindowState.Normal
        ' 1002 by 618 is the reference size that frmDreiecke_Resize subtracts, so this size means
        ' no shift.
        Me.Width = 1002
        Me.Height = 618
        Me.Visible = True
        ' Cleared only after all size changes have been made, so later user resizes are laid out
        ' again by frmDreiecke_Resize.
        bolNormal = False

        ' The construction is cleared and started again so it is drawn for the restored drawing
        ' area.
        btClear_Click(sender, e)
        btStart_Click(sender, e)

    End Sub


    ''' <summary>
    ''' Shifts the right-hand column by the width change dx and the bottom row by the height change
    ''' dy, and grows lblBG by both. For example, a window 1202 wide and 718 high gives dx = 200 and
    ''' dy = 100, so lbl1.Left = 954, lblBG becomes 950 by 620 and btStart.Top = 632. A window
    ''' smaller than the base gives negative offsets.
    ''' </summary>
    Private Sub frmDreiecke_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize

        If bolNormal Then Exit Sub 'Konstruktion wurde schon zentriert

        ' Both offsets are measured against the base size set in btNormal_Click, not against the
        ' previous size, so repeated resizes do not add up.
        Dim dx As Integer = Me.Width - 1002
        Dim dy As Integer = Me.Height - 618

        lblBG.Width = 750
        lblBG.Height = 520
        lblBG.Width = 750 + dx
        lblBG.Height = 520 + dy
        lbl1.Left = 754 + dx
        lblZaehler.Left = 820 + dx
        lbl2.Left = 754 + dx
        cbSA.Left = 840 + dx
        txtSA.Left = 857 + dx
        lblSa.Left = 944 + dx
        lbl3.Left = 754 + dx
        cbSB.Left = 840 + dx
        txtSB.Left = 857 + dx
        lblSb.Left = 944 + dx
        lbl4.Left = 754 + dx
        cbSC.Left = 840 + dx
        txtSC.Left = 857 + dx
        lblSc.Left = 944 + dx
        lbl5.Left = 754 + dx
        lbl5a.Left = 802 + dx
        cbWA.Left = 840 + dx
        txtWA.Left = 857 + dx
        lblWA.Left = 944 + dx
        lbl6.Left = 754 + dx
        lbl6a.Left = 802 + dx
        cbWB.Left = 840 + dx
        txtWB.Left = 857 + dx
        lblWB.Left = 944 + dx
        lbl7.Left = 754 + dx
        lbl7a.Left = 802 + dx
        cbWC.Left = 840 + dx
        txtWC.Left = 857 + dx
        lblWC.Left = 944 + dx
        lbl8.Left = 754 + dx
        cbHA.Left = 840 + dx
        txtHA.Left = 857 + dx
        lblHA.Left = 944 + dx
        lbl8a.Left = 754 + dx
        lbl9.Left = 754 + dx
        cbHB.Left = 840 + dx
        txtHB.Left = 857 + dx
        lblHB.Left = 944 + dx
        lbl10.Left = 754 + dx
        cbHC.Left = 840 + dx
        txtHC.Left = 857 + dx
        lblHC.Left = 944 + dx
        lbl11.Left = 754 + dx
        txtUU.Left = 857 + dx
        lblUU.Left = 944 + dx
        lbl12.Left = 754 + dx
        txtFA.Left = 857 + dx
        lblFA.Left = 944 + dx
        lbl13.Left = 754 + dx
        cbRU.Left = 840 + dx
        txtRU.Left = 857 + dx
        lblRU.Left = 944 + dx
        lbl14.Left = 754 + dx
        cbRI.Left = 840 + dx
        txtRI.Left = 857 + dx
        lblRI.Left = 944 + dx
        lbl15.Left = 754 + dx
        cbWHA.Left = 840 + dx
        txtWHA.Left = 857 + dx
        lblWHA.Left = 944 + dx
        lbl16.Left = 754 + dx
        cbWHB.Left = 840 + dx
        txtWHB.Left = 857 + dx
        lblWHB.Left = 944 + dx
        lbl17.Left = 754 + dx
        cbWHC.Left = 840 + dx
        txtWHC.Left = 857 + dx
        lblWHC.Left = 944 + dx
        lbl18.Left = 754 + dx
        cbSHA.Left = 840 + dx
        txtSHA.Left = 857 + dx
        lblSHA.Left = 944 + dx
        lbl19.Left = 754 + dx
        cbSHB.Left = 840 + dx
        txtSHB.Left = 857 + dx
        lblSHB.Left = 944 + dx
        lbl20.Left = 754 + dx
        cbSHC.Left = 840 + dx
        txtSHC.Left = 857 + dx
        lblSHC.Left = 944 + dx
        lbl21.Left = 754 + dx
        cbEinheit.Left = 858 + dx
        cbShift.Left = 932 + dx
        lbl22.Left = 754 + dx
        txtShiftX.Left = 858 + dx
        lblVariante.Left = 916 + dx
        lbl23.Left = 754 + dx
        txtShiftY.Left = 858 + dx
        ob1.Left = 926 + dx
        ob2.Left = 948 + dx
        btMinus.Left = 760 + dx
        btPlus.Left = 790 + dx
        btMinus.Left = 760 + dx
        btPlus.Left = 790 + dx
        btLinks.Left = 889 + dx
        btUnten.Left = 889 + dx
        btRechts.Left = 904 + dx
        btOben.Left = 904 + dx
        btStart.Top = 532 + dy
        btClear.Top = 532 + dy
        btBackground.Top = 532 + dy
        btColorReset.Top = 532 + dy
        btSchriftfarbe.Top = 532 + dy
        btHelp.Top = 532 + dy
        btSchlecht.Top = 532 + dy
        btGut.Top = 532 + dy
        lblColMS.Top = 528 + dy
        cbMSA.Top = 558 + dy
        cbMSB.Top = 558 + dy
        cbMSC.Top = 558 + dy
        btNormal.Top = 532 + dy
        lblReg.Top = 561 + dy

        ' The construction is redrawn only when all three side boxes and all three angle boxes
        ' hold text. If any is empty, only the controls move.
        If txtSA.Text = "" Or txtSB.Text = "" Or txtSC.Text = "" Or txtWA.Text = "" Or txtWB.Text = "" Or txtWC.Text = "" Then
            Exit Sub 'die Konstruktion wurde noch nicht durchgerechnet
        End If

        btClear_Click(sender, e)
        btStart_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Restores the saved colors before the form is shown. If Dreiecke.ini is missing, the designer
    ''' colors stay. Lines are read strictly by position: each section has one header line, which is
    ''' skipped without checking its text, followed by decimal ARGB values. That means the order
    ''' must match what frmDreiecke_Closed writes. bolFormStart stays True while colors are being
    ''' applied and is reset on both exit paths.
    ''' </summary>
    Private Sub frmDreiecke_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        bolFormStart = True
        'Farben-Datei überprüfen
        Dim strDatei As String
        strDatei = My.Application.Info.DirectoryPath & "\Dreiecke.ini"
        If Not My.Computer.FileSystem.FileExists(strDatei) Then
            bolFormStart = False
            Exit Sub
        End If

        'Farben-Datei lesen
        Dim strStreamReader As System.IO.StreamReader = New System.IO.StreamReader(strDatei)
        Dim strText As String
        strStreamReader.ReadLine() ' kopf überlesen
        strText = strStreamReader.ReadLine() 'Hintergrundfarbe BG 
        ' The drawing background value is also used as the background of lblA, lblB and lblC.
        lblBG.BackColor = Color.FromArgb(strText)
        lblA.BackColor = Color.FromArgb(strText)
        lblB.BackColor = Color.FromArgb(strText)
        lblC.BackColor = Color.FromArgb(strText)
        strStreamReader.ReadLine() ' kopf überlesen
        strText = strStreamReader.ReadLine() 'Variable-Schriftfarbe picheckname 
        lblA.ForeColor = Color.FromArgb(strText)
        lblB.ForeColor = Color.FromArgb(strText)
        lblC.ForeColor = Color.FromArgb(strText)
        strStreamReader.ReadLine() ' kopf überlesen
        ' The sides section is the only one with three value lines, one per textbox. Every other
        ' section has a single value applied to all of its controls.
        strText = strStreamReader.ReadLine() 'txtSA:BG 
        txtSA.BackColor = Color.FromArgb(strText)
        strText = strStreamReader.ReadLine() 'txtSB:BG 
        txtSB.BackColor = Color.FromArgb(strText)
        strText = strStreamReader.ReadLine() 'txtSC:BG 
        txtSC.BackColor = Color.FromArgb(strText)
        strStreamReader.ReadLine() ' kopf überlesen
        ' One stored value colors txtHA, txtHB and txtHC alike. The same holds for the WHA, SHA
        ' and cbMS groups below.
        strText = strStreamReader.ReadLine() 'txtHA-txtHC:BG 
        txtHA.BackColor = Color.FromArgb(strText)
        txtHB.BackColor = Color.FromArgb(strText)
        txtHC.BackColor = Color.FromArgb(strText)
        strStreamReader.ReadLine() ' kopf überlesen
        strText = strStreamReader.ReadLine() 'txtRU:BG 
        txtRU.BackColor = Color.FromArgb(strText)
        strStreamReader.ReadLine() ' kopf überlesen
        strText = strStreamReader.ReadLine() 'txtRI:BG 
        txtRI.BackColor = Color.FromArgb(strText)
        strStreamReader.ReadLine() ' kopf überlesen
        strText = strStreamReader.ReadLine() 'txtWHA-txtWHC:BG 
        txtWHA.BackColor = Color.FromArgb(strText)
        txtWHB.BackColor = Color.FromArgb(strText)
        txtWHC.BackColor = Color.FromArgb(strText)
        strStreamReader.ReadLine() ' kopf überlesen
        strText = strStreamReader.ReadLine() 'txtSHA-txtSHC:BG 
        txtSHA.BackColor = Color.FromArgb(strText)
        txtSHB.BackColor = Color.FromArgb(strText)
        txtSHC.BackColor = Color.FromArgb(strText)
        strStreamReader.ReadLine() 'kopf überlesen
        strText = strStreamReader.ReadLine() 'cbmsa.BackColor 
        cbMSA.BackColor = Color.FromArgb(strText)
        cbMSB.BackColor = Color.FromArgb(strText)
        cbMSC.BackColor = Color.FromArgb(strText)

        strStreamReader.Close()
        bolFormStart = False

    End Sub

    ''' <summary>
    ''' Overwrites Dreiecke.ini with 9 header lines and 11 value lines in exactly the order
    ''' frmDreiecke_Load reads them. For each group that Load fills from one value, only the first
    ''' control's color is saved: txtHA, txtWHA, txtSHA and cbMSA.
    ''' </summary>
    Private Sub frmDreiecke_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Closed

        Dim sFarbe As String
        Dim sDatei As String
        sDatei = My.Application.Info.DirectoryPath & "\Dreiecke.ini"
        Using sWriter As IO.StreamWriter = New IO.StreamWriter(sDatei)
            sWriter.WriteLine("[Farbe des Zeichenhintergrundes]")
            ' ToArgb returns a signed 32-bit value, so opaque colors are written as negative
            ' numbers. For example, &HFF000000 is written as -16777216, which Color.FromArgb in
            ' Load turns back into the same color.
            sFarbe = lblBG.BackColor.ToArgb().ToString()
            sWriter.WriteLine(sFarbe)
            sWriter.WriteLine("[Farbe der Eckpunktbeschriftung]")
            sFarbe = lblA.ForeColor.ToArgb().ToString()
            sWriter.WriteLine(sFarbe)
            sWriter.WriteLine("[Farbe der Seiten a, b, c]")
            sFarbe = txtSA.BackColor.ToArgb().ToString()
            sWriter.WriteLine(sFarbe)
            sFarbe = txtSB.BackColor.ToArgb().ToString()
            sWriter.WriteLine(sFarbe)
            sFarbe = txtSC.BackColor.ToArgb().ToString()
            sWriter.WriteLine(sFarbe)
            sWriter.WriteLine("[Farbe der Höhen ha,hb, hc]")
            sFarbe = txtHA.BackColor.ToArgb().ToString()
            sWriter.WriteLine(sFarbe)
            sWriter.WriteLine("[Farbe des Umkreises ru]")
            sFarbe = txtRU.BackColor.ToArgb().ToString()
            sWriter.WriteLine(sFarbe)
            sWriter.WriteLine("[Farbe des Inkreises ri]")
            sFarbe = txtRI.BackColor.ToArgb().ToString()
            sWriter.WriteLine(sFarbe)
            sWriter.WriteLine("[Farbe der Winkelhalbierenden wha]")
            sFarbe = txtWHA.BackColor.ToArgb().ToString()
            sWriter.WriteLine(sFarbe)
            sWriter.WriteLine("[Farbe der Seitenhalbierenden sha]")
            sFarbe = txtSHA.BackColor.ToArgb().ToString()
            sWriter.WriteLine(sFarbe)
            sWriter.WriteLine("[Farbe der Mittelsenkrechten sha]")
            sFarbe = cbMSA.BackColor.ToArgb().ToString()
            sWriter.WriteLine(sFarbe)

            sWriter.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Acts once: it redraws with the clear-then-start pair and then disables itself, so it does
    ''' not tick again until it is re-enabled.
    ''' </summary>
    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        btClear_Click(sender, e)
        btStart_Click(sender, e)
        Timer.Enabled = False
    End Sub

    ''' <summary>
    ''' Restores the default palette with ARGB literals, each with alpha FF so the color is opaque.
    ''' It then redraws so the new colors appear at once. frmDreiecke_Closed will save these colors
    ''' unless they are changed again.
    ''' </summary>
    Private Sub btColorReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btColorReset.Click

        lblBG.BackColor = Color.FromArgb(&HFF000000)                'bg
        lblA.BackColor = Color.FromArgb(&HFF000000)
        lblB.BackColor = Color.FromArgb(&HFF000000)
        lblC.BackColor = Color.FromArgb(&HFF000000)
        lblA.ForeColor = Color.FromArgb(&HFF696969)
        lblB.ForeColor = Color.FromArgb(&HFF696969)
        lblC.ForeColor = Color.FromArgb(&HFF696969)
        txtSA.BackColor = Color.FromArgb(&HFFFF0000)
        txtSB.BackColor = Color.FromArgb(&HFF00FF00)
        txtSC.BackColor = Color.FromArgb(&HFF48D1CC)
        txtHA.BackColor = Color.FromArgb(&HFF00FFFF)
        txtHB.BackColor = Color.FromArgb(&HFF00FFFF)
        txtHC.BackColor = Color.FromArgb(&HFF00FFFF)
        txtRU.BackColor = Color.FromArgb(&HFFFFFF00)
        txtRI.BackColor = Color.FromArgb(&HFFFF00FF)
        txtWHA.BackColor = Color.FromArgb(&HFFFFB6C1)
        txtWHB.BackColor = Color.FromArgb(&HFFFFB6C1)
        txtWHC.BackColor = Color.FromArgb(&HFFFFB6C1)
        txtSHA.BackColor = Color.FromArgb(&HFFEEE8AA)
        txtSHB.BackColor = Color.FromArgb(&HFFEEE8AA)
        txtSHC.BackColor = Color.FromArgb(&HFFEEE8AA)
        cbMSA.BackColor = Color.FromArgb(&HFFEEE8AA)
        cbMSB.BackColor = Color.FromArgb(&HFFEEE8AA)
        cbMSC.BackColor = Color.FromArgb(&HFFEEE8AA)

        btClear_Click(sender, e)
        btStart_Click(sender, e)


    End Sub

    ''' <summary>
    ''' Sets all the shared d-prefixed values to 0, along with ShiftX, ShiftY, Xi, Yi, Xu and Yu, so
    ''' nothing from the previous calculation carries over.
    ''' </summary>
    Private Sub VarClear()
        dSA = 0
        dSB = 0
        dSC = 0
        dWA = 0
        dWB = 0
        dWC = 0
        dHA = 0
        dHB = 0
        dHC = 0
        dUU = 0
        dFA = 0
        dRU = 0
        dRI = 0
        dWHA = 0
        dWHB = 0
        dWHC = 0
        dSHA = 0
        dSHB = 0
        dSHC = 0
        dWAb = 0
        dWBb = 0
        dWCb = 0
        ShiftX = 0
        ShiftY = 0
        Xi = 0
        Yi = 0
        Xu = 0
        Yu = 0
    End Sub

    ''' <summary>
    ''' Appends one semicolon-separated line for the current input and results to Ergebnisse.txt in
    ''' the application directory. If the file does not exist yet, it first creates it with a header
    ''' line. The header has 31 columns and the data line fills them in the same order. Any runtime
    ''' error jumps to Fehler, which shows a critical message box.
    ''' </summary>
    Private Sub modGutSchlecht()

        'Ergebnisse.txt aufzeichnen
        '--------------------------
        On Error GoTo Fehler
        Dim intAw As Integer
        Dim sDatei As String
        Dim sText As String

        sDatei = My.Application.Info.DirectoryPath & "\Ergebnisse.txt"
        If My.Computer.FileSystem.FileExists(sDatei) Then
            MsgBox("File found.")
        Else
            MsgBox("File not found.")
            sText = "Datum;Zeit;sTyp;G_S;cbSa;Sa;cbSb;Sb;cbSc;sC;cbWA;WA;cbWB;WB;cbWC;WC;HA;HB;HC;Umfang;Fläche;rI;rU;WHA;WHB;WHC;SHa;SHb;SHc;Var1;Var2"
            Using sWriter As IO.StreamWriter = New IO.StreamWriter(sDatei)
                sWriter.WriteLine(sText)
                sWriter.Close()
            End Using
            intAw = MsgBox("Datei Ergebisse.txt wurde neu angelegt.", MsgBoxStyle.Information, "Dreiecke")
        End If
        ' Date and time go into two separate columns, followed by sTYP and varGutSchlecht. Boolean
        ' values are written by concatenation, so they appear as True or False.
        sText = Format(Now, "dd.MM.yyyy") & ";" & Format(Now, "HH:mm:ss") & ";" & sTYP & ";" & varGutSchlecht & ";"
        ' For each side and angle, the checkbox state is written just before its textbox value,
        ' matching header pairs such as cbSa;Sa.
        sText = sText & cbSA.Checked & ";" & txtSA.Text & ";" & cbSB.Checked & ";" & txtSB.Text & ";" & cbSC.Checked & ";" & txtSC.Text & ";"
        sText = sText & cbWA.Checked & ";" & txtWA.Text & ";" & cbWB.Checked & ";" & txtWB.Text & ";" & cbWC.Checked & ";" & txtWC.Text & ";"
        sText = sText & txtHA.Text & ";" & txtHB.Text & ";" & txtHC.Text & ";" & txtUU.Text & ";" & txtFA.Text & ";"
        sText = sText & txtRI.Text & ";" & txtRU.Text & ";" & txtWHA.Text & ";" & txtWHB.Text & ";" & txtWHC.Text & ";"
        sText = sText & txtSHA.Text & ";" & txtSHB.Text & ";" & txtSHC.Text & ";" & ob1.Checked & ";" & ob2.Checked
        ' The second argument True opens the file for appending, so earlier lines and the header
        ' are kept.
        Using sWriter As IO.StreamWriter = New IO.StreamWriter(sDatei, True)
            sWriter.WriteLine(sText)
            sWriter.Close()
        End Using
        intAw = MsgBox("Ergebnis wurde gespeichert.", MsgBoxStyle.Information, "Dreiecke")
        Exit Sub

Fehler:
        intAw = MsgBox("Es ist ein Fehler beim Schreiben in die Datei Ergebnisse.txt aufgetreten.", MsgBoxStyle.Critical, "Fehler beim Schreiben in eine Datei")

    End Sub

    Private Sub Sperren()
        'durch Sperren der Start Prozedur-Aufrufe unterbinden:
        btStart.Enabled = False
    End Sub

    ''' <summary>
    ''' Returns the character code to accept followed by "|", or "|" alone to reject the key. For
    ''' example, '7' (code 55) returns "55|", and 'x' returns "|". Codes 8, 3 and 22 are passed
    ''' through before any other check. A period (46) is turned into a comma (44), so both keys
    ''' produce a decimal comma. Text is passed ByVal, so setting it to "0" does not change the
    ''' caller's box. The KeyPress handlers add the leading "0" themselves.
    ''' </summary>
    Private Function Tastatureingabe(ByVal Taste As Integer, ByVal Text As String) As String

        Dim eintext As String = ""

        Select Case Taste

            Case 8, 3, 22
                'backspace,c,v
                Tastatureingabe = CStr(Taste) + "|"
                Exit Function

            Case 46
                'punkt gleich Komma
                Taste = 44

        End Select

        ' A comma is accepted into an empty box here, before the duplicate test.
        If Text = "" And Taste = 44 Then
            'Eingabe von "," als erstes
            Text = "0"
            Tastatureingabe = "44|"
            Exit Function
        End If

        ' If the box already holds a comma, another comma is rejected. For example, "3,5" followed
        ' by '.' gives 44, which is found in the text, so the result is "|".
        If InStr(Text, Chr(Taste)) > 0 And Taste = 44 Then
            'mehr als 1 Komma
            Tastatureingabe = "|"
            Exit Function
        End If

        If InStr(Text, Chr(Taste)) = 0 And Taste = 44 Then
            'Einfügen des ersten Kommas
            Tastatureingabe = "44|"
            Exit Function
        End If

        ' Only the ASCII digits 0 to 9 are accepted, apart from the cases handled above.
        If Taste >= 48 And Taste <= 57 Then
            Tastatureingabe = CStr(Taste) + "|"
            Exit Function
        End If

        Tastatureingabe = "|"

    End Function

    ''' <summary>
    ''' Filters typing in txtSA. While cbSA is unchecked, every key is rejected, backspace included.
    ''' Otherwise the key goes through Tastatureingabe. Limit is the position of "|", and the digits
    ''' before it replace the typed character, which is how '.' becomes ','. Any runtime error
    ''' rejects the key.
    ''' </summary>
    Private Sub txtSA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSA.KeyPress
        'Eingabe in TextBox
        On Error GoTo Fehler
        Dim Text As String
        Dim eIn As String
        Dim Taste As Integer
        Dim Limit As Integer
        If Not cbSA.Checked Then e.KeyChar = Chr(0) : Exit Sub 'gültige Eingaben nur in aktive Textboxen
        Taste = Asc(e.KeyChar)
        Text = txtSA.Text
        eIn = Tastatureingabe(Taste, Text)
        Limit = InStr(1, eIn, "|")
        ' Setting KeyChar to Chr(0) stops the TextBox from inserting the key.
        If eIn = "|" Then
            e.KeyChar = Chr(0) : Exit Sub
        Else
            ' "|" as the last character means the reply is a plain code such as "44|". That code
            ' is converted with Chr and replaces the typed character.
            If Limit > 1 And Len(eIn) = Limit Then
                e.KeyChar = Chr(Mid(eIn, 1, Limit - 1))
                If e.KeyChar = "," And Text = "" Then
                    ' For a comma typed into an empty box, the text becomes "0," with the caret
                    ' placed at the end, and the key itself is suppressed. For example, '.' typed
                    ' into an empty box leaves "0," in it.
                    txtSA.Text = "0," : txtSA.Select(Len(txtSA.Text), 1) : e.KeyChar = Chr(0) : Exit Sub
                Else
                    e.KeyChar = e.KeyChar : Exit Sub
                End If
            Else
                If Limit = 1 And Len(eIn) > 1 Then e.KeyChar = Chr(0) : txtSA.Text = Mid(eIn, Limit + 1, Len(eIn) - Limit)
            End If
        End If

Exit_txtSA_KeyPress:
        Exit Sub

Fehler:
        e.KeyChar = Chr(0)
        GoTo Exit_txtSA_KeyPress

    End Sub

    ''' <summary>
    ''' Uses the same filter as txtSA_KeyPress, gated by cbSB and editing txtSB.
    ''' </summary>
    Private Sub txtSB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSB.KeyPress
        'Eingabe in TextBox
        On Error GoTo Fehler
        Dim Text As String
        Dim eIn As String
        Dim Taste As Integer
        Dim Limit As Integer
        If Not cbSB.Checked Then e.KeyChar = Chr(0) : Exit Sub 'gültige Eingaben nur in aktive Textboxen
        Taste = Asc(e.KeyChar)
        Text = txtSB.Text
        eIn = Tastatureingabe(Taste, Text)
        Limit = InStr(1, eIn, "|")
        If eIn = "|" Then
            e.KeyChar = Chr(0) : Exit Sub
        Else
            If Limit > 1 And Len(eIn) = Limit Then
                e.KeyChar = Chr(Mid(eIn, 1, Limit - 1))
                If e.KeyChar = "," And Text = "" Then
                    txtSB.Text = "0," : txtSB.Select(Len(txtSB.Text), 1) : e.KeyChar = Chr(0) : Exit Sub
                Else
                    e.KeyChar = e.KeyChar : Exit Sub
                End If
            Else
                If Limit = 1 And Len(eIn) > 1 Then e.KeyChar = Chr(0) : txtSB.Text = Mid(eIn, Limit + 1, Len(eIn) - Limit)
            End If
        End If

Exit_txtSB_KeyPress:
        Exit Sub

Fehler:
        e.KeyChar = Chr(0)
        GoTo Exit_txtSB_KeyPress

    End Sub

    ''' <summary>
    ''' Uses the same filter as txtSA_KeyPress, gated by cbSC and editing txtSC.
    ''' </summary>
    Private Sub txtSC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSC.KeyPress
        'Eingabe in TextBox
        On Error GoTo Fehler
        Dim Text As String
        Dim eIn As String
        Dim Taste As Integer
        Dim Limit As Integer
        If Not cbSC.Checked Then e.KeyChar = Chr(0) : Exit Sub 'gültige Eingaben nur in aktive Textboxen
        Taste = Asc(e.KeyChar)
        Text = txtSC.Text
        eIn = Tastatureingabe(Taste, Text)
        Limit = InStr(1, eIn, "|")
        If eIn = "|" Then
            e.KeyChar = Chr(0) : Exit Sub
        Else
            If Limit > 1 And Len(eIn) = Limit Then
                e.KeyChar = Chr(Mid(eIn, 1, Limit - 1))
                If e.KeyChar = "," And Text = "" Then
                    txtSC.Text = "0," : txtSC.Select(Len(txtSC.Text), 1) : e.KeyChar = Chr(0) : Exit Sub
                Else
                    e.KeyChar = e.KeyChar : Exit Sub
                End If
            Else
                If Limit = 1 And Len(eIn) > 1 Then e.KeyChar = Chr(0) : txtSC.Text = Mid(eIn, Limit + 1, Len(eIn) - Limit)
            End If
        End If

Exit_txtSC_KeyPress:
        Exit Sub

Fehler:
        e.KeyChar = Chr(0)
        GoTo Exit_txtSC_KeyPress

    End Sub

End Class
