Imports System.Reflection

''' <summary>
''' Drives the real forms as a user does: the default instance of the main window, its check
''' boxes and buttons, and the message boxes it shows.
''' </summary>
Module Bedienung

    ''' <summary>
    ''' Closes every open window, removes the Dreiecke.ini that closing writes, and shows the main
    ''' window anew as the program starts it: as the default instance My.Forms.frmDreiecke.
    ''' </summary>
    Function Hauptfenster() As frmDreiecke.frmDreiecke
        For Each offen As Form In Application.OpenForms.Cast(Of Form)().ToList()
            offen.Close()
        Next
        IO.File.Delete(Datei("Dreiecke.ini"))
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
            Dim cb As CheckBox = Nothing, txt As TextBox = Nothing
            Select Case eingaben(i)
                Case "a" : cb = f.cbSA : txt = f.txtSA
                Case "b" : cb = f.cbSB : txt = f.txtSB
                Case "c" : cb = f.cbSC : txt = f.txtSC
                Case "α" : cb = f.cbWA : txt = f.txtWA
                Case "β" : cb = f.cbWB : txt = f.txtWB
                Case "γ" : cb = f.cbWC : txt = f.txtWC
            End Select
            cb.Checked = True
            txt.Text = eingaben(i + 1)
        Next
        Return Meldungen(Sub() f.btStart.PerformClick())
    End Function

End Module
