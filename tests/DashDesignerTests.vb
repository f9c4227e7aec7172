' The dashboard window: switched on in the settings, and its statistics value lists.
Public Class DashDesignerTests

    <Fact>
    Public Sub Dashboard_ON_in_Konfig_zeigt_das_Dashboard_mit_seinen_Reitern()
        Ui.NeuerOrdner()
        Ui.F.Form1 = Nothing
        Ui.F.Konfig = Nothing
        Ui.F.DashBoard = Nothing
        Ui.F.Form1.Show()
        Ui.Pump(200)
        Ui.F.Konfig.DashON.Checked = True
        Ui.F.Konfig.CAS.PerformClick()
        Ui.Pump(300)
        Dim d = Ui.F.DashBoard
        Assert.True(d.Visible And d.TabControl1.Visible And d.DAG.Visible And d.InnoUeberschrift.Visible)
        Assert.Same(d, d.TabControl1.FindForm())
        Assert.Equal(3, d.TabControl1.TabPages.Count)
        Assert.False(d.Stat.Visible Or d.Jobtimer.Enabled)
    End Sub

    <Fact>
    Public Sub Zeichne_listet_je_Viertelstunde_Anrufe_beantwortet_verloren()
        Dim d = Ui.F.DashBoard, f = Ui.F.Form1
        f.Quarterfeld = New Double(99, 19) {}
        f.Quarterfeld(29, 4) = 12
        f.Quarterfeld(29, 5) = 3
        f.Quarterfeld(97, 4) = 12
        f.QuarterPointer = 1
        d.Woche = False
        d.St24 = False
        d.Zeichne(False)
        Assert.Equal(47, d.CBval1.Items.Count)
        Assert.Equal("07:15      12     9     3", d.CBval1.Items(0))
    End Sub
End Class
