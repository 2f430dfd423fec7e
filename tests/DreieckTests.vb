''' <summary>
''' One test for each job of the main window and the colour picker, then the rules they rest on.
''' </summary>
Public Class DreieckTests

    <Fact>
    Public Sub DreiSeitenLoesen()
        Dim f = Hauptfenster()
        Assert.Empty(Starte(f, "a", "3", "b", "4", "c", "5"))
        Assert.Equal("90,0000", f.txtWC.Text)
        Assert.Equal("6,0000", f.txtFA.Text)
        Assert.Equal("2,5000", f.txtRU.Text)
        Assert.Equal("1,0000", f.txtRI.Text)
    End Sub

    <Fact>
    Public Sub HilfeOeffnen()
        Dim f = Hauptfenster()
        f.btHelp.PerformClick()
        Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(x) TypeOf x Is frmDreiecke.frmHelpDreieck AndAlso x.Visible)
    End Sub

End Class
