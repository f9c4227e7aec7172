' Draws the dashboard's two bar charts from the interval table Form1.Quarterfeld and fills the
' value lists and summary labels beside them. Zeichne first wipes both picture boxes. In week or
' month mode it then folds the per-day table Form1.QuarterWeek into rows 1 onward of Quarterfeld,
' keeping peaks in row 97 and totals in row 98. Next it picks the bar width, spacing and first row
' for the current mode. The upper chart shows column 4 with column 5, and the lower chart shows
' the column chosen by PB2Job; ItemDef writes one list line per bar as each bar is drawn. A
' drawing that completes answers a raised Form1.eStatSend by setting Form1.eStatFinish.
Partial Public Class DashBoard
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Redraws both charts from Form1.Quarterfeld, or with NurClear True only wipes the two picture
    ''' boxes. The Graphics objects come from CreateGraphics, so what is drawn is not stored in the
    ''' controls. The Finally block disposes the pen and both Graphics on every exit, including the
    ''' early Exit Sub.
    ''' </summary>
    Sub Zeichne(ByVal NurClear As Boolean)
        Dim Pic1 As Graphics = Nothing
        Dim Pic2 As Graphics = Nothing
        Dim Pen1 As Drawing.Pen = Nothing
        ' Any exception is only written to the event log in the Catch block and is not rethrown,
        ' so a failed run leaves the charts partly drawn and eStatFinish unset.
        Try
            '' Bei Wochen- oder Monatswert wird hier so lange für die Akkumulation durchlaufen ..

            Dim X As Integer
            Dim Tage As Integer
            Dim xy As Integer
            Dim zax As Integer
            Dim Abstand As Integer
            ' Column of Form1.Quarterfeld being charted: 4 for the upper chart, then reused for
            ' the column chosen by PB2Job on the lower chart.
            Dim maxArry As Integer
            ' Unit divisor for the lower chart: 1 for seconds, 60 for minutes; it scales the peak
            ' label and the grid step.
            Dim xGespAnr As Integer
            ' xGesp24MIN, xGespMin and xGespAn count and sum only upper-chart bars with a positive
            ' column-4 value; xGespDs sums the lower chart's column over all bars.
            Dim xGespMin As Long
            Dim xGespDs As Long
            Dim xGespAn As Long
            Dim xGesp24MIN As Long
            ' 48 or 96 in day mode; it stays 0 in week and month mode, which later selects the 4
            ' px pen until the Woche or Monat override applies.
            Dim ValiD As Integer
            Dim ValiD2 As Integer
            ' Sum and count of positive entries for columns 8, 11, 17 and 18 over the drawn rows,
            ' feeding the mean in xDurchschn; columns 9 and 12 use the form fields dsAgent, dsWait
            ' and dsWc instead.
            Dim ValiD8 As Double
            Dim ValiD8C As Integer
            Dim ValiD9C As Integer
            Dim ValiD11 As Double
            Dim ValiD11C As Integer
            Dim ValiD17 As Double
            Dim ValiD17C As Integer
            Dim ValiD18 As Double
            Dim ValiD18Cnt As Integer

            ' Column 4 is the full height of each upper bar; column 5 (maxArry + 1) is the part
            ' left red above the green bar.
            maxArry = 4
            Pic1 = PB1.CreateGraphics
            Pic2 = PB2.CreateGraphics
            Pen1 = New Drawing.Pen(Color.White)
            ' The pen is made 483 px wide so that one diagonal stroke from (0,0) to (483,200)
            ' paints a broad white band over each box.
            Pen1.Width = 483
            Pic1.DrawLine(Pen1, 0, 0, 483, 200)   ' Löscht die Zeichenflächen
            Pic2.DrawLine(Pen1, 0, 0, 483, 200)

            ' A clear-only call returns here; the Finally block still releases the pen and
            ' Graphics, and eStatFinish is left as it was.
            If NurClear = True Then
                Exit Sub
            End If


            ' Both lists are refilled by ItemDef, one line per bar, while the bars are drawn
            ' below.
            CBval1.Items.Clear()
            CBval2.Items.Clear()

            '' >>>>>>>>> Hier wird zunächst für Tage eine Wochenallokation erstellt
            If Woche = True Then

                ' Only columns 13, 10 and 14 of total row 98 are zeroed before the day loop adds
                ' into row 98; these three totals are what xDurchschn shows for jobs 6, 2 and 5.
                Form1.Quarterfeld(98, 13) = 0
                Form1.Quarterfeld(98, 10) = 0
                Form1.Quarterfeld(98, 14) = 0

                ' Week mode has 5 days when NOwe is checked and 7 otherwise; month mode, reached
                ' only with Woche set, takes one bar per day, TageimMonat.
                If Monat = False Then
                    If NOwe.Checked Then
                        Tage = 5
                    Else
                        Tage = 7
                    End If
                Else
                    Tage = TageimMonat
                End If

                ' Day zax of QuarterWeek (index zax - 1) becomes row zax of Quarterfeld, so rows 1
                ' to Tage hold one day each and row 0 keeps its old value; the bar loops later
                ' read rows x + v with x = 0.
                For zax = 1 To Tage
                    Dim Testday As Date

                    If Monat = True Then
                        ' In month mode with NOwe checked, the slot-0 values of each Saturday and
                        ' Sunday are zeroed in QuarterWeek itself before the copy. Weekends then
                        ' draw as empty bars and add nothing to the peaks or totals.
                        If NOwe.Checked Then
                            ' Fjahr and Fmonat must hold numbers; non-numeric text throws here and
                            ' ends the drawing in the Catch block.
                            Testday = DateSerial(Fjahr.Text, Fmonat.Text, zax)
                            ' Weekday with FirstDayOfWeek.Sunday returns 1 for Sunday and 7 for
                            ' Saturday, so Sunday + 6 matches Saturday.
                            If Weekday(Testday, FirstDayOfWeek.Sunday) = FirstDayOfWeek.Sunday Or Weekday(Testday, FirstDayOfWeek.Sunday) = FirstDayOfWeek.Sunday + 6 Then
                                For xy = 0 To 19
                                    Form1.QuarterWeek((zax - 1), xy, 0) = 0
                                Next
                            End If

                        End If
                    End If

                    ' Columns 0 to 19 are copied. Slot 0 of QuarterWeek holds the day's sum, and
                    ' slot 1 holds, for the averaged columns, how many values went into that sum.
                    For xy = 0 To 19
                        Form1.Quarterfeld(zax, xy) = Form1.QuarterWeek((zax - 1), xy, 0)

                        ' Columns 8, 9, 11, 12 and 18 are turned from day sums into means: sum 300
                        ' with count 4 gives 75, and CInt rounds half to even, so 301 over 2 gives
                        ' 150. With count 0 the sum is kept. Their row-97 peak is taken from the
                        ' mean.
                        If xy = 8 Or xy = 9 Or xy = 11 Or xy = 12 Or xy = 18 Then
                            If Form1.QuarterWeek((zax - 1), xy, 1) > 0 Then
                                Form1.Quarterfeld(zax, xy) = CInt(Form1.Quarterfeld(zax, xy) / Form1.QuarterWeek((zax - 1), xy, 1))             'Mittelwerte der Anrufe pro Min, Dauer Sec, Zeit in Warteschlange ..
                            End If
                            If Form1.Quarterfeld(97, xy) < Form1.Quarterfeld(zax, xy) Then
                                Form1.Quarterfeld(97, xy) = Form1.Quarterfeld(zax, xy)          ' Peak für jeden einzelnen Durchlauf
                            End If
                        Else
                            ' Columns that are not averaged compare the raw day sum for the peak
                            ' in row 97.
                            If Form1.Quarterfeld(97, xy) < Form1.QuarterWeek((zax - 1), xy, 0) Then
                                Form1.Quarterfeld(97, xy) = Form1.QuarterWeek((zax - 1), xy, 0)
                            End If
                        End If

                        ' Row 98 adds the raw slot-0 sums for every column, the averaged ones
                        ' included, so row 98 column 9 over row 98 column 19 later gives the week
                        ' figure for job 0.
                        Form1.Quarterfeld(98, xy) = Form1.Quarterfeld(98, xy) + Form1.QuarterWeek((zax - 1), xy, 0)

                    Next
                Next

                Stun24.Visible = False
                ' Setting QuarterPointer to 7 lets the drawing block below run; day mode does not
                ' set it here, so a value of 0 or less there skips all bars.
                Form1.QuarterPointer = 7


                ' Week bars sit at 4 + v * 60 for each of the Tage days. Month bars sit at v * 15 for each
                ' day, so day 31 is at 465 px, inside the 483 px area.
                If Monat = False Then
                    ' zax is the x offset of bar 0, xy the number of bars, x the row before the
                    ' first bar and Abstand the spacing in pixels; the 48 px week pen leaves 12 px
                    ' gaps between 60 px slots.
                    Pen1.Width = 48
                    zax = 4
                    xy = Tage
                    x = 0
                    Abstand = 60
                    PB1_Label.Text = WocheML
                Else
                    Pen1.Width = 10
                    zax = 0
                    xy = TageimMonat
                    x = 0
                    Abstand = 15
                    PB1_Label.Text = "   1                     7                       14                       21                      28"
                End If

            Else
                Stun24.Visible = True
                ' St24 selects the full day of quarter-hour rows; otherwise the shorter 48-slot
                ' layout is used.
                If St24 = True Then
                    ValiD = 96
                Else
                    ValiD = 48
                End If

                ' The 48 layout draws 47 bars for rows 29 to 75, which ItemDef labels 07:15 to
                ' 18:45, at x = 5 + 10·v, so from 15 to 475 px.
                If ValiD = 48 Then
                    Pen1.Width = 9
                    zax = 5
                    xy = 47
                    x = 28
                    Abstand = 10
                    PB1_Label.Text = "07      08      09      10      11      12      13      14      15      16      17      18      19"
                Else
                    ' The 96 layout draws 95 bars for rows 1 to 95 (00:15 to 23:45) at x = 3 +
                    ' 5·v, from 8 to 478 px; row 0 is not drawn.
                    Pen1.Width = 4
                    zax = 3
                    xy = 95
                    x = 0
                    Abstand = 5
                    PB1_Label.Text = "00      02      04      06      08      10      12      14      16      18      20      22      24"
                End If

            End If

            ' With QuarterPointer at 0 or less no bars are drawn and only the selected job button
            ' is highlighted.
            If Form1.QuarterPointer > 0 Then
                Dim wert As Decimal
                Dim vv As Integer

                ' The upper chart is skipped when the column-4 peak in row 97 is zero, which also
                ' keeps the division below from running with a zero divisor.
                If Form1.Quarterfeld(97, maxArry) > 0 Then

                    PB1_Peak.Text = Form1.Quarterfeld(97, maxArry).ToString

                    ' wert is pixels per unit, so the peak bar is 185 px tall and its top sits at
                    ' 192 - 185 = 7. With a peak of 37, wert is 5, and a value of 10 runs from y
                    ' 142 down to the base at 192.
                    wert = 185 / Form1.Quarterfeld(97, maxArry)
                    Dim Zerbechen As Long
                    Zerbechen = Form1.Quarterfeld(x, maxArry) - (Form1.Quarterfeld(x, maxArry + 1))
                    Pen1.Color = Color.Red
                    Pen1.Color = Color.Green
                    For v = 1 To xy
                        ' ItemDef gets the same xy, v, x and column as the bar, so each list line
                        ' matches its bar; flag True writes to CBval1.
                        ItemDef(xy, v, x, maxArry, True)      '' Alloc Felder
                        Pen1.Color = Color.Red
                        vv = Int(Form1.Quarterfeld(x + v, maxArry))
                        ' The red bar shows the full column-4 value. The green bar drawn over it
                        ' from the same base has height column 4 minus column 5, so only the
                        ' column-5 part stays red at the top.
                        Pic1.DrawLine(Pen1, zax + (v * Abstand), 192 - (vv * wert), zax + (v * Abstand), 192)

                        Pen1.Color = Color.Green
                        Zerbechen = Form1.Quarterfeld(x + v, maxArry) - (Form1.Quarterfeld(x + v, maxArry + 1))

                        Pic1.DrawLine(Pen1, zax + (v * Abstand), 192 - (Zerbechen * wert), zax + (v * Abstand), 192)
                        ' Only rows with a positive column-4 value count toward the means, so
                        ' empty intervals do not pull them down: values 10, 0 and 20 give 15, not
                        ' 10.
                        If Form1.Quarterfeld(x + v, maxArry) > 0 Then
                            xGesp24MIN = xGesp24MIN + 1
                            xGespMin = xGespMin + Form1.Quarterfeld(x + v, maxArry)
                            xGespAn = xGespAn + Zerbechen
                        End If

                    Next

                    If xGesp24MIN > 0 Then
                        GespDS.Text = ((xGespMin / xGesp24MIN)).ToString("#0.0")        '' Mittelwert
                        GespAN.Text = ((xGespAn / xGesp24MIN)).ToString("#0.0")
                        ' xGespMin - xGespAn equals the sum of column 5 over the counted rows, so
                        ' GespVE is the mean of column 5.
                        GespVE.Text = ((xGespMin - xGespAn) / xGesp24MIN).ToString("#0.0")
                    Else
                        GespDS.Text = ""
                        GespAN.Text = ""
                        GespVE.Text = ""
                    End If
                    Pen1.Color = Color.Black

                    Pen1.Width = 1
                    Pen1.DashStyle = Drawing2D.DashStyle.Dot
                    ' wert is scaled by a power of ten into the range above 10 px, so each dotted
                    ' line marks a round number of units. With wert 5 the step is 50 px, one line
                    ' per 10 units, at y 191, 141, 91 and 41. Scales of 0.0001 or less stay
                    ' unscaled and draw no grid.
                    If wert > 10 Then
                    ElseIf wert > 1 Then
                        wert = wert * 10
                    ElseIf wert > 0.1D Then
                        wert = wert * 100
                    ElseIf wert > 0.01D Then
                        wert = wert * 1000
                    ElseIf wert > 0.001D Then
                        wert = wert * 10000
                    ElseIf wert > 0.0001D Then
                        wert = wert * 100000
                    End If
                    If wert > 10 Then
                        For mm = 1 To 195 Step wert         ' Wert 10 Schrittweite
                            Pic1.DrawLine(Pen1, 0, 192 - (mm), 483, 192 - (mm))
                        Next
                    End If
                End If

                ' maxArry is set afresh from PB2Job for the lower chart; xGespAnr starts at 1
                ' (seconds) with SeMi hidden, and only the time columns change them.
                maxArry = -1
                xGespAnr = 1
                SeMi.Visible = False
                Tab2Beschr.Text = ""
                ' PB2Job maps to a column as 0→9, 1→8, 2→10, 3→11, 4→12, 5→14, 6→13, 7→17 and
                ' 8→18; the chosen job's button turns orange and the others turn gray.
                Select Case PB2Job
                    Case 0
                        maxArry = 9
                        PB2unit.Text = ""
                        Job0.BackColor = Color.Orange '''
                        Job1.BackColor = Color.DimGray
                        Job2.BackColor = Color.DimGray
                        Job3.BackColor = Color.DimGray
                        Job4.BackColor = Color.DimGray
                        Job5.BackColor = Color.DimGray
                        Job6.BackColor = Color.DimGray
                        Job7.BackColor = Color.DimGray
                        Job8.BackColor = Color.DimGray
                        Tab2Beschr.Text = Job0.Tag
                    Case 1

                        maxArry = 8
                        ' For the time columns 8, 11, 12 and 18, a peak under 60 forces seconds
                        ' and hides the SeMi toggle; from 60 on the toggle is shown and SekMin
                        ' keeps its current value.
                        If Form1.Quarterfeld(97, maxArry) < 60 Then
                            SekMin = True
                            SeMi.Visible = False
                        Else
                            SeMi.Visible = True
                        End If
                        Job0.BackColor = Color.DimGray
                        Job1.BackColor = Color.Orange '''
                        Job2.BackColor = Color.DimGray
                        Job3.BackColor = Color.DimGray
                        Job4.BackColor = Color.DimGray
                        Job5.BackColor = Color.DimGray
                        Job6.BackColor = Color.DimGray
                        Job7.BackColor = Color.DimGray
                        Job8.BackColor = Color.DimGray
                        If SekMin = True Then
                            xGespAnr = 1
                            PB2unit.Text = "Sec."
                        Else
                            ' xGespAnr 60 divides the peak label by 60 and turns the lower grid
                            ' step into minutes further down.
                            xGespAnr = 60
                            PB2unit.Text = "Min."
                        End If
                        SeMi.Text = PB2unit.Text
                        Tab2Beschr.Text = Job1.Tag
                    Case 2

                        maxArry = 10
                        PB2unit.Text = ""
                        Job0.BackColor = Color.DimGray
                        Job1.BackColor = Color.DimGray
                        Job2.BackColor = Color.Orange '''
                        Job3.BackColor = Color.DimGray
                        Job4.BackColor = Color.DimGray
                        Job5.BackColor = Color.DimGray
                        Job6.BackColor = Color.DimGray
                        Job7.BackColor = Color.DimGray
                        Job8.BackColor = Color.DimGray
                        Tab2Beschr.Text = Job2.Tag
                    Case 3

                        maxArry = 11
                        ' Column 11 follows the same seconds-or-minutes choice as column 8.
                        If Form1.Quarterfeld(97, maxArry) < 60 Then
                            SekMin = True
                            SeMi.Visible = False
                        Else
                            SeMi.Visible = True
                        End If
                        If SekMin = True Then
                            xGespAnr = 1
                            PB2unit.Text = "Sec."
                        Else
                            xGespAnr = 60
                            PB2unit.Text = "Min."
                        End If
                        SeMi.Text = PB2unit.Text
                        Tab2Beschr.Text = Job3.Tag
                        Job0.BackColor = Color.DimGray
                        Job1.BackColor = Color.DimGray
                        Job2.BackColor = Color.DimGray
                        Job3.BackColor = Color.Orange '''
                        Job4.BackColor = Color.DimGray
                        Job5.BackColor = Color.DimGray
                        Job6.BackColor = Color.DimGray
                        Job7.BackColor = Color.DimGray
                        Job8.BackColor = Color.DimGray
                    Case 4
                        maxArry = 12

                        ' Column 12 follows the same seconds-or-minutes choice as column 8.
                        If Form1.Quarterfeld(97, maxArry) < 60 Then
                            SekMin = True
                            SeMi.Visible = False
                        Else
                            SeMi.Visible = True
                        End If
                        If SekMin = True Then
                            xGespAnr = 1
                            PB2unit.Text = "Sec."
                        Else
                            xGespAnr = 60
                            PB2unit.Text = "Min."
                        End If
                        SeMi.Text = PB2unit.Text
                        Tab2Beschr.Text = Job4.Tag
                        Job0.BackColor = Color.DimGray
                        Job1.BackColor = Color.DimGray
                        Job2.BackColor = Color.DimGray
                        Job3.BackColor = Color.DimGray
                        Job4.BackColor = Color.Orange '''
                        Job5.BackColor = Color.DimGray
                        Job6.BackColor = Color.DimGray
                        Job7.BackColor = Color.DimGray
                        Job8.BackColor = Color.DimGray
                    Case 5

                        maxArry = 14
                        PB2unit.Text = ""
                        Job0.BackColor = Color.DimGray
                        Job1.BackColor = Color.DimGray
                        Job2.BackColor = Color.DimGray
                        Job3.BackColor = Color.DimGray
                        Job4.BackColor = Color.DimGray
                        Job5.BackColor = Color.Orange '''
                        Job6.BackColor = Color.DimGray
                        Job7.BackColor = Color.DimGray
                        Job8.BackColor = Color.DimGray
                        Tab2Beschr.Text = Job5.Tag
                    Case 6

                        maxArry = 13
                        PB2unit.Text = ""
                        Job0.BackColor = Color.DimGray
                        Job1.BackColor = Color.DimGray
                        Job2.BackColor = Color.DimGray
                        Job3.BackColor = Color.DimGray
                        Job4.BackColor = Color.DimGray
                        Job5.BackColor = Color.DimGray
                        Job6.BackColor = Color.Orange '''
                        Job7.BackColor = Color.DimGray
                        Job8.BackColor = Color.DimGray
                        Tab2Beschr.Text = Job6.Tag

                    Case 7
                        maxArry = 17
                        PB2unit.Text = ""
                        Job0.BackColor = Color.DimGray
                        Job1.BackColor = Color.DimGray
                        Job2.BackColor = Color.DimGray
                        Job3.BackColor = Color.DimGray
                        Job4.BackColor = Color.DimGray
                        Job5.BackColor = Color.DimGray
                        Job6.BackColor = Color.DimGray
                        Job7.BackColor = Color.Orange '''
                        Job8.BackColor = Color.DimGray
                        Tab2Beschr.Text = Job7.Tag

                    Case 8
                        maxArry = 18
                        PB2unit.Text = ""

                        ' Column 18 follows the same seconds-or-minutes choice; PB2unit is
                        ' overwritten just below.
                        If Form1.Quarterfeld(97, maxArry) < 60 Then
                            SekMin = True
                            SeMi.Visible = False
                        Else
                            SeMi.Visible = True
                        End If
                        If SekMin = True Then
                            xGespAnr = 1
                            PB2unit.Text = "Sec."
                        Else
                            xGespAnr = 60
                            PB2unit.Text = "Min."
                        End If
                        SeMi.Text = PB2unit.Text
                        Job0.BackColor = Color.DimGray
                        Job1.BackColor = Color.DimGray
                        Job2.BackColor = Color.DimGray
                        Job3.BackColor = Color.DimGray
                        Job4.BackColor = Color.DimGray
                        Job5.BackColor = Color.DimGray
                        Job6.BackColor = Color.DimGray
                        Job7.BackColor = Color.DimGray
                        Job8.BackColor = Color.Orange '''
                        Tab2Beschr.Text = Job8.Tag
                    Case Else
                        ' Any other PB2Job value charts column 9 but leaves the button colors
                        ' unchanged and Tab2Beschr empty.
                        maxArry = 9

                End Select

                ' The lower chart draws only when its column has a positive peak in row 97.
                If maxArry > 0 And Form1.Quarterfeld(97, maxArry) > 0 Then
                    ' The pen width follows the bar spacing: 9 px for 48 slots and 4 px for 96
                    ' slots, overridden to 48 px for week bars and 10 px for month bars.
                    If ValiD = 48 Then
                        Pen1.Width = 9
                    Else
                        Pen1.Width = 4
                    End If
                    If Woche = True Then
                        Pen1.Width = 48
                    End If
                    If Monat = True Then
                        Pen1.Width = 10
                    End If
                    Pen1.DashStyle = Drawing2D.DashStyle.Solid
                    ' The lower chart hangs from the top: bars start at y 5 and reach 5 +
                    ' value·wert, so the peak bar ends at 190.
                    wert = 185 / Form1.Quarterfeld(97, maxArry)
                    Pen1.Color = Color.Blue
                    ' These form fields are reset for each drawing before they collect the
                    ' column-9 and column-12 sums and the column-12 count.
                    dsAgent = 0
                    dsWait = 0
                    dsWc = 0

                    For v = 1 To xy

                        ' flag False writes the selected column to CBval2, converted to minutes
                        ' for the time columns when SekMin is False.
                        ItemDef(xy, v, x, maxArry, False)
                        ValiD2 = Int(Form1.Quarterfeld(x + v, maxArry))
                        Pic2.DrawLine(Pen1, zax + (v * Abstand), 5, zax + (v * Abstand), (ValiD2 * wert) + 5)

                        xGespDs = xGespDs + Form1.Quarterfeld(x + v, maxArry)

                        ' Sums and counts of positive entries in columns 8, 9, 12, 11, 17 and 18
                        ' are gathered whatever column is charted, but only the one matching
                        ' maxArry is used in the Select below.
                        If Form1.Quarterfeld(x + v, 8) > 0 Then
                            ValiD8 = Val(Form1.Quarterfeld(x + v, 8)) + ValiD8
                            ValiD8C = ValiD8C + 1
                        End If
                        If Form1.Quarterfeld(x + v, 9) > 0 Then
                            dsAgent = Val(Form1.Quarterfeld(x + v, 9)) + dsAgent
                            ValiD9C = ValiD9C + 1
                        End If
                        If Form1.Quarterfeld(x + v, 12) > 0 Then
                            dsWait = Val(Form1.Quarterfeld(x + v, 12)) + dsWait
                            dsWc = dsWc + 1
                        End If
                        If Form1.Quarterfeld(x + v, 11) > 0 Then
                            ValiD11 = Val(Form1.Quarterfeld(x + v, 11)) + ValiD11
                            ValiD11C = ValiD11C + 1
                        End If
                        If Form1.Quarterfeld(x + v, 17) > 0 Then
                            ValiD17 = Val(Form1.Quarterfeld(x + v, 17)) + ValiD17
                            ValiD17C = ValiD17C + 1
                        End If
                        If Form1.Quarterfeld(x + v, 18) > 0 Then
                            ValiD18 = Val(Form1.Quarterfeld(x + v, 18)) + ValiD18
                            ValiD18Cnt = ValiD18Cnt + 1
                        End If
                    Next

                    Select Case maxArry
                        Case 13
                            ' For columns 13, 10 and 14 the label shows the row-98 total; that row
                            ' is zeroed and summed in this routine only in week and month mode.
                            xDurchschn.Text = Form1.Quarterfeld(98, 13).ToString
                            PBx.Visible = False
                        Case 10
                            xDurchschn.Text = Form1.Quarterfeld(98, 10).ToString
                            PBx.Visible = False
                        Case 14
                            xDurchschn.Text = Form1.Quarterfeld(98, 14).ToString
                            PBx.Visible = False

                        Case 8
                            ' This is the mean of the positive column-8 entries, converted to
                            ' minutes when SekMin is False: entries 60 and 120 give 90 s, shown as
                            ' 1.50 in minute mode.
                            If ValiD8C > 0 Then
                                ValiD8 = ValiD8 / ValiD8C
                            Else
                                ValiD8 = 0
                            End If
                            If SekMin = False Then
                                ValiD8 = ValiD8 / 60
                            End If
                            xDurchschn.Text = ValiD8.ToString(".00")
                            PBx.Visible = True
                            Labx.Visible = True

                        Case 9
                            ' Day mode averages the positive column-9 entries. Week and month mode
                            ' instead divide the row-98 total of column 9 by that of column 19,
                            ' giving 0 when the column-19 total is zero.
                            If Woche = False Then
                                If ValiD9C > 0 Then
                                    dsAgent = dsAgent / ValiD9C
                                Else
                                    dsAgent = 0
                                End If
                            ElseIf Form1.Quarterfeld(98, 19) = 0 Then
                                dsAgent = 0
                            Else
                                dsAgent = Form1.Quarterfeld(98, 9) / Form1.Quarterfeld(98, 19)
                            End If
                            xDurchschn.Text = dsAgent.ToString(".0")
                            PBx.Visible = True
                            Labx.Visible = True
                        Case 12
                            ' This is the mean of positive column-12 entries, counted by dsWc,
                            ' with the same minute conversion as column 8.
                            If dsWc > 0 Then
                                dsWait = dsWait / dsWc
                            Else
                                dsWait = 0
                            End If
                            If SekMin = False Then
                                dsWait = dsWait / 60
                            End If
                            xDurchschn.Text = dsWait.ToString(".00")
                            PBx.Visible = True
                            Labx.Visible = True
                        Case 11
                            ' This is the mean of positive column-11 entries, with the same minute
                            ' conversion.
                            If ValiD11C > 0 Then
                                ValiD11 = ValiD11 / ValiD11C
                            Else
                                ValiD11 = 0
                            End If
                            If SekMin = False Then
                                ValiD11 = ValiD11 / 60
                            End If
                            xDurchschn.Text = ValiD11.ToString(".00")
                            PBx.Visible = True
                            Labx.Visible = True
                        Case 17
                            ' With no positive column-17 entry, ValiD17 is still 0, so the label
                            ' shows a zero mean; column 17 has no seconds-to-minutes step.
                            If ValiD17C > 0 Then
                                ValiD17 = ValiD17 / ValiD17C
                            Else
                                dsAgent = 0
                            End If

                            xDurchschn.Text = ValiD17.ToString(".00")
                            PBx.Visible = True
                            Labx.Visible = True
                        Case 18
                            ' This is the mean of positive column-18 entries, with the same minute
                            ' conversion.
                            If ValiD18Cnt > 0 Then
                                ValiD18 = ValiD18 / ValiD18Cnt
                            Else
                                ValiD18 = 0
                            End If
                            If SekMin = False Then
                                ValiD18 = ValiD18 / 60
                            End If
                            xDurchschn.Text = ValiD18.ToString(".00")
                            PBx.Visible = True
                            Labx.Visible = True
                        Case Else
                            xDurchschn.Text = ""
                            PBx.Visible = False
                            Labx.Visible = False
                    End Select
                    ' The lower grid step uses the same power-of-ten scaling as the upper chart.
                    Select Case wert
                        Case Is > 10
                        Case Is > 1
                            wert = wert * 10
                        Case Is > 0.1D
                            wert = wert * 100
                        Case Is > 0.01D
                            wert = wert * 1000
                        Case Is > 0.001D
                            wert = wert * 10000
                        Case Is > 0.0001D
                            wert = wert * 100000
                    End Select

                    If xGespAnr = 60 Then
                        ' In minute mode wert is pixels per second, so the factor 0.6 turns a 100
                        ' s step into 60 s. A 600 s peak gives wert ≈ 0.308, then ×100 = 30.8 px,
                        ' then ×0.6 ≈ 18.5 px per minute. Results of 10 px or less draw no grid.
                        wert = Convert.ToDouble(wert) * 0.6             ' Bei Minuten-Anzeige die Schrittweite anpassen
                    End If
                    ' The peak is divided by xGespAnr, so the label is in minutes when xGespAnr is
                    ' 60.
                    PB2_Peak.Text = (Form1.Quarterfeld(97, maxArry) / xGespAnr).ToString(".") & " " & PB2unit.Text

                    StundenP.Text = ""
                    ' PB2Summ shows the column total xGespDs for jobs 2, 5 and 8 and stays empty
                    ' for job 1.
                    If PB2Job = 1 Or PB2Job = 2 Or PB2Job = 5 Or PB2Job = 8 Then  ' Nur bei Summenwerten.
                        If PB2Job <> 1 Then
                            PB2Summ.Text = xGespDs.ToString

                        Else
                            PB2Summ.Text = ""
                        End If

                        ' An hours figure appears only in minute mode, so only for jobs 1 and 8
                        ' here, and only when the peak label exceeds 60: a peak of 150 min shows
                        ' 2.5 h.
                        If Val(PB2_Peak.Text) > 60 And xGespAnr = 60 Then
                            StundenP.Text = (Val(PB2_Peak.Text) / 60).ToString(".0") & " h"
                        End If

                    Else
                        PB2Summ.Text = ""
                    End If

                    Pen1.Color = Color.Black
                    Pen1.Width = 1
                    Pen1.DashStyle = Drawing2D.DashStyle.Dot
                    If wert > 10 Then
                        For mm = 1 To 195 Step wert       ' Wert 10 Schrittweite

                            ' Grid lines start near the top at y 5 and run downward, matching the
                            ' hanging bars.
                            Pic2.DrawLine(Pen1, 0, mm + 4, 483, mm + 4)

                        Next
                    End If

                    Pen1.DashStyle = Drawing2D.DashStyle.Solid

                Else
                    ' Without a positive peak for the lower column, the summary labels are
                    ' blanked.
                    PB2Summ.Text = ""
                    xDurchschn.Text = ""
                    PBx.Visible = False
                    Labx.Visible = False
                End If

            Else
                ' Without data only the job buttons are recolored; Tab2Beschr, PB2unit and the
                ' peak labels keep their earlier text.
                Select Case PB2Job
                    Case 0
                        Job0.BackColor = Color.Orange '''
                        Job1.BackColor = Color.DimGray
                        Job2.BackColor = Color.DimGray
                        Job3.BackColor = Color.DimGray
                        Job4.BackColor = Color.DimGray
                        Job5.BackColor = Color.DimGray
                        Job6.BackColor = Color.DimGray
                        Job7.BackColor = Color.DimGray
                        Job8.BackColor = Color.DimGray
                    Case 1
                        Job0.BackColor = Color.DimGray
                        Job1.BackColor = Color.Orange '''
                        Job2.BackColor = Color.DimGray
                        Job3.BackColor = Color.DimGray
                        Job4.BackColor = Color.DimGray
                        Job5.BackColor = Color.DimGray
                        Job6.BackColor = Color.DimGray
                        Job7.BackColor = Color.DimGray
                        Job8.BackColor = Color.DimGray
                    Case 2
                        Job0.BackColor = Color.DimGray
                        Job1.BackColor = Color.DimGray
                        Job2.BackColor = Color.Orange '''
                        Job3.BackColor = Color.DimGray
                        Job4.BackColor = Color.DimGray
                        Job5.BackColor = Color.DimGray
                        Job6.BackColor = Color.DimGray
                        Job7.BackColor = Color.DimGray
                        Job8.BackColor = Color.DimGray
                    Case 3
                        Job0.BackColor = Color.DimGray
                        Job1.BackColor = Color.DimGray
                        Job2.BackColor = Color.DimGray
                        Job3.BackColor = Color.Orange '''
                        Job4.BackColor = Color.DimGray
                        Job5.BackColor = Color.DimGray
                        Job6.BackColor = Color.DimGray
                        Job7.BackColor = Color.DimGray
                        Job8.BackColor = Color.DimGray
                    Case 4
                        Job0.BackColor = Color.DimGray
                        Job1.BackColor = Color.DimGray
                        Job2.BackColor = Color.DimGray
                        Job3.BackColor = Color.DimGray
                        Job4.BackColor = Color.Orange '''
                        Job5.BackColor = Color.DimGray
                        Job6.BackColor = Color.DimGray
                        Job7.BackColor = Color.DimGray
                        Job8.BackColor = Color.DimGray
                    Case 5
                        Job0.BackColor = Color.DimGray
                        Job1.BackColor = Color.DimGray
                        Job2.BackColor = Color.DimGray
                        Job3.BackColor = Color.DimGray
                        Job4.BackColor = Color.DimGray
                        Job5.BackColor = Color.Orange '''
                        Job6.BackColor = Color.DimGray
                        Job7.BackColor = Color.DimGray
                        Job8.BackColor = Color.DimGray
                    Case 6
                        Job0.BackColor = Color.DimGray
                        Job1.BackColor = Color.DimGray
                        Job2.BackColor = Color.DimGray
                        Job3.BackColor = Color.DimGray
                        Job4.BackColor = Color.DimGray
                        Job5.BackColor = Color.DimGray
                        Job6.BackColor = Color.Orange '''
                        Job7.BackColor = Color.DimGray
                        Job8.BackColor = Color.DimGray
                    Case 7
                        Job0.BackColor = Color.DimGray
                        Job1.BackColor = Color.DimGray
                        Job2.BackColor = Color.DimGray
                        Job3.BackColor = Color.DimGray
                        Job4.BackColor = Color.DimGray
                        Job5.BackColor = Color.DimGray
                        Job6.BackColor = Color.DimGray
                        Job7.BackColor = Color.Orange '''
                        Job8.BackColor = Color.DimGray
                    Case 8
                        Job0.BackColor = Color.DimGray
                        Job1.BackColor = Color.DimGray
                        Job2.BackColor = Color.DimGray
                        Job3.BackColor = Color.DimGray
                        Job4.BackColor = Color.DimGray
                        Job5.BackColor = Color.DimGray
                        Job6.BackColor = Color.DimGray
                        Job7.BackColor = Color.DimGray
                        Job8.BackColor = Color.Orange '''
                End Select
            End If
            Pen1.Color = Color.Black
            Pen1.Width = 1
            ' Tick marks are 5 px high at the bottom of the upper box and 2 px high at the top of
            ' the lower one.
            If Not Monat Then              '' Bei Monatswert soll natürlich kein Trenner gezogen werden ;-)

                If Woche Then
                    ' Week ticks sit at x 63 and at 64 + 15·v for v = 4, 8 and on to 24, that is
                    ' 124, 184 and on to 424, one per 60 px day slot.
                    xy = 26
                    zax = 64

                    Pic1.DrawLine(Pen1, 63, 200, 63, 195)       'Trenner Sonntag
                    Pic2.DrawLine(Pen1, 63, 0, 63, 2)       'Trenner Sonntag

                    For v = 4 To xy Step 4

                        Pic1.DrawLine(Pen1, zax + (v * 15), 200, zax + (v * 15), 195)       'Trenner 4 Tage weiter
                        Pic2.DrawLine(Pen1, zax + (v * 15), 0, zax + (v * 15), 2)

                    Next

                Else

                    ' Day ticks start at zax and repeat every 4 slots, one per hour: at 5, 45 and
                    ' on to 445 in the 48 layout, and at 3, 23 and on to 463 in the 96 layout.
                    Pic1.DrawLine(Pen1, zax, 200, zax, 195)       'Trenner Halbe-Std
                    Pic2.DrawLine(Pen1, zax, 0, zax, 2)       'Trenner Halbe-Std
                    For v = 4 To xy Step 4

                        Pic1.DrawLine(Pen1, zax + (v * Abstand), 200, zax + (v * Abstand), 195)       'Trenner 1 Std weiter
                        Pic2.DrawLine(Pen1, zax + (v * Abstand), 0, zax + (v * Abstand), 2)

                    Next
                End If

            End If
            ' This is reached only after a complete drawing; a clear-only call or an exception
            ' skips it, so eStatFinish signals a finished chart.
            If Form1.eStatSend Then
                Form1.eStatSend = False
                Form1.eStatFinish = True
            End If

        Catch EX As Exception
            ' File number 99 is opened in append mode and closed right after; only the time and
            ' Err.Number are written, and the error goes no further.
            FileOpen(99, Form1.Pfad & "telbeZas_Event_Log.txt", OpenMode.Append, OpenAccess.ReadWrite)
            PrintLine(99, Now() & " Error:" & Str(Err.Number) & " <in Display> ")
            FileClose(99)

        Finally
            ' This runs on every exit path, so the pen and both Graphics from CreateGraphics are
            ' released even after NurClear or an exception.
            If Pen1 IsNot Nothing Then Pen1.Dispose()
            If Pic1 IsNot Nothing Then Pic1.Dispose()
            If Pic2 IsNot Nothing Then Pic2.Dispose()
        End Try

    End Sub

    ' Alloc Felder: eine Zeile je Balken in die Werteliste neben dem Diagramm (flag: CBval1 mit Anrufen, beantwortet, verloren; sonst CBval2 mit dem Wert des Jobs)
    Sub ItemDef(ByVal xy As Integer, ByVal v As Integer, ByVal x As Integer, ByVal maxArry As Integer, ByVal flag As Boolean)
        ' The label comes from the bar's position: the day number with Fmonat in month mode, a
        ' short weekday name in week mode, and otherwise the quarter-hour time of row x + v. Wert
        ' comes from the same Quarterfeld cell the bar uses.
        Dim Zeit As String
        Dim Wert As Double = Form1.Quarterfeld(x + v, maxArry)
        If Monat Then
            Zeit = v.ToString("00") & "/" & Fmonat.Text
        ElseIf Woche Then
            ' v = 1 gives Monday's short name, so with 5 days the list runs Monday to Friday.
            Zeit = WeekdayName(v, True, FirstDayOfWeek.Monday)
        Else
            ' Row 29 gives 29 \ 4 = 7 and (29 Mod 4)·15 = 15, so "07:15"; row 95 gives "23:45".
            Zeit = ((x + v) \ 4).ToString("00") & ":" & (((x + v) Mod 4) * 15).ToString("00")     ' Zeile = Stunde * 4 + Viertel
        End If
        If flag Then
            ' The time is padded to 7 characters, followed by the value, the value minus the next
            ' column, and the next column itself, each right-aligned in 6 characters. Wider
            ' numbers are not cut and shift the columns.
            CBval1.Items.Add(Zeit.PadRight(7) & Wert.ToString.PadLeft(6) & (Wert - Form1.Quarterfeld(x + v, maxArry + 1)).ToString.PadLeft(6) & Form1.Quarterfeld(x + v, maxArry + 1).ToString.PadLeft(6))
        Else
            ' Time columns 8, 11, 12 and 18 are shown in minutes when SekMin is False, matching
            ' the lower chart's unit, so 90 becomes 1.5; column 9 is not converted.
            If SekMin = False And (maxArry = 8 Or maxArry = 11 Or maxArry = 12 Or maxArry = 18) Then Wert = Wert / 60
            ' The format "0.##" drops trailing zeros, so 1.5 shows as "1.5" and 2 as "2", padded
            ' to 8 characters.
            CBval2.Items.Add(Zeit.PadRight(7) & Wert.ToString("0.##").PadLeft(8))
        End If
    End Sub

End Class
