' The dashboard's statistics: the value lists beside its charts.
Public Class DashDesignerTests

    ''' <summary>
    ''' Fills one quarter hour of the statistics array, then draws the day chart and checks the
    ''' value list built beside it.
    ''' </summary>
    <Fact>
    Public Sub Zeichne_listet_je_Viertelstunde_Anrufe_beantwortet_verloren()
        Ui.Neu()
        Dim d = Ui.F.DashBoard, f = Ui.F.Form1
        f.Quarterfeld = New Double(99, 19) {}
        ' Row 29 is 29 quarters after midnight, 07:15, and the expected line shows 12 in column 4
        ' less 3 in column 5 as 9 answered.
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
