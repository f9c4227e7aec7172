' The interface language: Konfig.Sprache, saved with CAS, relabels the windows from
' My.Resources.Resources_xx (setup_lesen).
Public Class SpracheTests

    ' Chooses a language in the open settings (as the Setup menu shows them) and saves them.
    Private Shared Sub Waehle(sprache As String)
        Ui.F.Konfig.Show()
        Ui.F.Konfig.Sprache.Text = sprache
        Ui.F.Konfig.CAS.PerformClick()
        Ui.Pump(100)
    End Sub

    <Fact>
    Public Sub Sprache_wechselt_die_Texte_und_zurueck()
        Ui.NeuerOrdner()
        Ui.Neu()
        Ui.F.Form1.Show()
        Ui.Pump(200)
        Dim f = Ui.F.Form1
        Waehle("Deutsch")
        Assert.Equal(1, f.MeineSrache)
        Assert.Equal({"Einstellungen", "Wartezeit", "angemeldet", "FREI", "frei", "an-/abmelden", "Agenten"},
                     {f.Setup.Text, f.Label15.Text, f.Label10.Text, f.LD3.Text, f.Label87.Text, f.ToolTip1.GetToolTip(f.StatChange), Ui.F.DashBoard.DAG.Text})
        ' Back to English: the texts the reader sets by name return; labels it finds by their English
        ' text keep the German one until the next start.
        Waehle("English")
        Assert.Equal(0, f.MeineSrache)
        Assert.Equal({"Setup", "IDLE", "agents", "Wartezeit"}, {f.Setup.Text, f.LD3.Text, Ui.F.DashBoard.DAG.Text, f.Label15.Text})
        Assert.Equal("MO TU WE TH FR SA SU", String.Join(" ", Ui.F.DashBoard.WocheML.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)))
    End Sub
End Class
