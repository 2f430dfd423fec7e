Imports System.Reflection

''' <summary>
''' Drives the real forms as a user does: the default instance of the main window, its check
''' boxes, buttons and keys, and the message boxes it shows.
''' </summary>
Module Bedienung

    ''' <summary>
    ''' Closes every open window, removes the Dreiecke.ini that closing writes (or writes the given
    ''' lines there), and shows the main window anew as the program starts it: as the default
    ''' instance My.Forms.frmDreiecke.
    ''' </summary>
    Function Hauptfenster(ParamArray ini() As String) As frmDreiecke.frmDreiecke
        Meldungen(Sub()
                      For Each offen As Form In Application.OpenForms.Cast(Of Form)().ToList()
                          offen.Close()
                      Next
                  End Sub)
        IO.File.Delete(Datei("Dreiecke.ini"))
        If ini.Length > 0 Then IO.File.WriteAllLines(Datei("Dreiecke.ini"), ini)
        Dim f = frmDreiecke.My.MyProject.Forms.frmDreiecke
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' The path of a file beside the program, where it keeps Dreiecke.ini and Ergebnisse.txt.
    ''' </summary>
    Function Datei(name As String) As String
        Return IO.Path.Combine(frmDreiecke.My.MyProject.Application.Info.DirectoryPath, name)
    End Function

    ''' <summary>
    ''' Runs the action and closes every message box it shows; returns "caption: text" of each.
    ''' </summary>
    Function Meldungen(aktion As Action) As List(Of String)
        Dim liste As New List(Of String)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick,
            Sub()
                For Each m As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                    Dim text = m.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(m)
                    liste.Add(m.Text & ": " & CStr(text).Replace(vbCrLf, " ").Replace(vbLf, " "))
                    m.Close()
                Next
            End Sub
        t.Start()
        Try
            aktion()
        Finally
            t.Dispose()
        End Try
        Return liste
    End Function

    ''' <summary>
    ''' Ticks the named inputs (a, b, c, α, β, γ), types their values and presses Start; returns
    ''' the messages shown.
    ''' </summary>
    Function Starte(f As frmDreiecke.frmDreiecke, ParamArray eingaben() As String) As List(Of String)
        For i = 0 To eingaben.Length - 1 Step 2
            CType(f.Controls("cb" & Kennung(eingaben(i))), CheckBox).Checked = True
            Feld(f, eingaben(i)).Text = eingaben(i + 1)
        Next
        Return Meldungen(Sub() f.btStart.PerformClick())
    End Function

    ''' <summary>
    ''' The box of side a, b, c or angle α, β, γ.
    ''' </summary>
    Function Feld(f As frmDreiecke.frmDreiecke, name As String) As TextBox
        Return CType(f.Controls("txt" & Kennung(name)), TextBox)
    End Function

    Private Function Kennung(name As String) As String
        Return If(name = "α", "WA", If(name = "β", "WB", If(name = "γ", "WC", "S" & name.ToUpper())))
    End Function

    ''' <summary>
    ''' Raises the control's own event as the user's mouse or keyboard does, e.g. "OnClick",
    ''' "OnDoubleClick", "OnLostFocus" or "OnKeyPress"; returns the messages shown.
    ''' </summary>
    Function Ausloesen(c As Control, ereignis As String, Optional e As EventArgs = Nothing) As List(Of String)
        Dim methode = GetType(Control).GetMethod(ereignis, BindingFlags.NonPublic Or BindingFlags.Instance)
        Return Meldungen(Sub() methode.Invoke(c, {If(e, EventArgs.Empty)}))
    End Function

    ''' <summary>
    ''' Types one key into the box; returns the key the box lets through, Chr(0) when it refuses it.
    ''' </summary>
    Function Taste(txt As TextBox, zeichen As Char) As Char
        Dim e As New KeyPressEventArgs(zeichen)
        Ausloesen(txt, "OnKeyPress", e)
        Return e.KeyChar
    End Function

    ''' <summary>
    ''' The ARGB values of the pixels of the drawing.
    ''' </summary>
    Function Bildpunkte(f As frmDreiecke.frmDreiecke) As Integer()
        Dim bild = CType(f.lblBG.Image, Bitmap)
        Dim daten = bild.LockBits(New Rectangle(Point.Empty, bild.Size), Imaging.ImageLockMode.ReadOnly, Imaging.PixelFormat.Format32bppArgb)
        Dim punkte(bild.Width * bild.Height - 1) As Integer
        Runtime.InteropServices.Marshal.Copy(daten.Scan0, punkte, 0, punkte.Length)
        bild.UnlockBits(daten)
        Return punkte
    End Function

End Module
