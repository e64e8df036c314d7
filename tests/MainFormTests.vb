Imports System.Globalization
Imports System.Reflection
Imports System.Threading
Imports Xunit

''' <summary>
''' Drives mainForm as a user would: fills in the text boxes, picks the radio buttons and clicks,
''' under the Dutch culture that the program runs with.
''' </summary>
Public Class MainFormTests
    Implements IDisposable

    ''' <summary>
    ''' The form under test; xUnit builds a new instance of this class for each test, so each test
    ''' gets a fresh form in its default state.
    ''' </summary>
    Private ReadOnly f As mainForm

    Public Sub New()
        ' Set before the form is built so that inputs such as "2,1" parse, and results such as
        ' "0,198" are written, with the decimal comma.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("nl-BE")
        f = New mainForm()
        ' Shown so that the Visible checks on child controls report their own state; a control on
        ' a hidden form reads as not visible.
        f.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        f.Dispose()
    End Sub

    ' Clicks the button, closes the modal message box that it opens and returns that box's text.
    Private Function KlikMetMelding(knop As Button) As String
        Dim tekst As String = Nothing
        ' A Windows Forms timer ticks on the UI thread. It can still fire while PerformClick is
        ' blocked, because the modal box runs its own message loop.
        Dim klok As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler klok.Tick,
            Sub()
                ' Returns Nothing until the box has opened, in which case the timer simply ticks
                ' again 100 ms later.
                Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(v) v.GetType().Name = "MessageBoxForm")
                If box IsNot Nothing Then
                    ' Stopped before the box is closed so that the handler runs only once per
                    ' click.
                    klok.Stop()
                    tekst = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                    ' Closing the box ends its modal loop, which lets PerformClick return.
                    box.Close()
                End If
            End Sub
        klok.Start()
        Try
            knop.PerformClick()
        Finally
            klok.Dispose()
        End Try
        ' Stays Nothing if the click opened no box, so the caller's text assertion fails instead
        ' of the test hanging.
        Return tekst
    End Function

    ''' <summary>
    ''' LED current and voltage are fixed at 20 and 2,1; only the supply and the LED count vary
    ''' between tests.
    ''' </summary>
    Private Sub Led(spanning As String, aantal As String)
        f.txtSpanning.Text = spanning
        f.txtLedStroom.Text = "20"
        f.txtLedSpanning.Text = "2,1"
        f.txtAantal.Text = aantal
    End Sub

    <Fact>
    Public Sub LedSeriesResistorRoundsOnE12AndE24()
        Led("12", "1")
        f.bntBereken.PerformClick()
        ' (12 − 2,1) / 0,02 A = 495 ohm, and 9,9 V × 0,02 A = 0,198 W, which takes the next rating
        ' up, 0,25 W.
        Assert.Equal("495", f.txtExacteweerstand.Text)
        Assert.Equal("0,198", f.txtVermogen.Text)
        ' 495 rounds up to 560 on E12, which gives green, blue and a brown multiplier; the window
        ' widens to 666 to show the result.
        Assert.Equal("560", f.txtEafgerondeweerstand.Text)
        Assert.Equal("0,25", f.txtBestVermogen.Text)
        Assert.Equal(Color.Green, f.lblRing1.BackColor)
        Assert.Equal(Color.Blue, f.lblRing2.BackColor)
        Assert.Equal(Color.Brown, f.lblRing3.BackColor)
        Assert.Equal(Color.Gold, f.lblRing4.BackColor)
        Assert.Equal("E12", f.lblEWeerst.Text)
        Assert.True(f.LedvoorschakelR.Visible)
        Assert.True(f.PicSchemaR.Visible)
        Assert.Equal(666, f.Width)

        f.rdbE24.Checked = True
        f.bntBereken.PerformClick()
        ' On E24 the same 495 rounds up to 510 instead, and ring four turns red rather than gold.
        Assert.Equal("510", f.txtEafgerondeweerstand.Text)
        Assert.Equal("E24", f.lblEWeerst.Text)
        Assert.Equal(Color.Red, f.lblRing4.BackColor)
    End Sub

    <Fact>
    Public Sub MoreThanFiveLedsHaveNoSchematic()
        ' 6 × 2,1 V still fits under 24 V, so the calculation succeeds; only the schematic is
        ' refused.
        Led("24", "6")
        f.bntBereken.PerformClick()
        Assert.False(f.PicSchemaR.Visible)
        Assert.True(f.lblGeenschema.Visible)
        Assert.Equal("Geen schema mogelijk bij meer dan 5 leds.", f.lblGeenschema.Text)
    End Sub

    <Fact>
    Public Sub LedErrorsShowAMessageAndNoResult()
        Led("4", "2")
        Assert.Equal("Te kleine voedingsspanning", KlikMetMelding(f.bntBereken))
        ' A supply exactly equal to the summed LED voltages (2 × 2,1) is rejected as well.
        Led("4,2", "2")
        Assert.Equal("Te kleine voedingsspanning", KlikMetMelding(f.bntBereken))
        Led("12", "0")
        Assert.Equal("Aantal leds kan niet minder dan 1 zijn", KlikMetMelding(f.bntBereken))
        Led("12", "-1")
        Assert.Equal("Aantal leds kan niet minder dan 1 zijn", KlikMetMelding(f.bntBereken))
        ' The count is still −1 here, yet the current message is the one expected, so the current
        ' is checked before the count.
        f.txtLedStroom.Text = "0"
        Assert.Equal("Te kleine stroom", KlikMetMelding(f.bntBereken))
        Led("", "1")
        Assert.Equal("Vul alle waarden in", KlikMetMelding(f.bntBereken))
        ' After an error the result panel is hidden again and the window is back at its narrow
        ' width of 368.
        Assert.False(f.LedvoorschakelR.Visible)
        Assert.Equal(368, f.Width)
    End Sub

    <Fact>
    Public Sub ResistanceOfTenToTheNinthShowsTheRingThreeError()
        f.txtSpanning.Text = "2000"
        f.txtLedStroom.Text = "0,001"
        f.bntBereken.PerformClick()
        Assert.True(f.lblWeerstandFout.Visible)
        Assert.Contains("Ohm Bestaat niet!", f.lblWeerstandFout.Text)
    End Sub

    <Fact>
    Public Sub CapacitorDropperOnItsDefaults()
        ' The capacitor calculator runs on its default inputs; 325 V is rated up to the next
        ' working voltage, 400 V.
        f.TabControl1.SelectedTab = f.TabPage2
        f.bntCBereken.PerformClick()
        Assert.Equal("2200", f.txtCSerieR.Text)
        Assert.Equal("0,8", f.txtCVermogenR.Text)
        Assert.StartsWith("0,286", f.txtCWaarde.Text)
        Assert.Equal("0,3", f.txtBestCap.Text)
        Assert.Equal("325", f.txtCWerkspanning.Text)
        Assert.Equal("400", f.txtCBEstWerkU.Text)
        Assert.True(f.VoorschakelC.Visible)
        Assert.False(f.LedvoorschakelR.Visible)
        Assert.Equal(666, f.Width)
        f.txtCFrequentie.Text = ""
        Assert.Equal("Vul alle waarden in", KlikMetMelding(f.bntCBereken))
    End Sub

    <Fact>
    Public Sub CapacitorValueTableTakesTheNextValue()
        ' 50 V over 10 V + 20 V leaves 40 V at 0,02 A: 2000 ohm, so the capacitance is 79,58 / F µF.
        f.TabControl1.SelectedTab = f.TabPage2
        f.txtCVSpannng.Text = "50"
        f.txtCGSpanning.Text = "10"
        f.txtCRSpanning.Text = "20"
        For Each geval In {({"50", "2"}), ({"30", "3"}), ({"17", "5"}), ({"100", "0,8"}), ({"90", "1"})}
            ' At 2000 ohm: 50 Hz gives 1,59 µF, which becomes 2; 30 Hz gives 2,65 (3); 17 Hz gives
            ' 4,68 (5); 100 Hz gives 0,796 (0,8); and 90 Hz gives 0,884 (1).
            f.txtCFrequentie.Text = geval(0)
            f.bntCBereken.PerformClick()
            Assert.Equal(geval(1), f.txtBestCap.Text)
        Next
    End Sub

    <Fact>
    Public Sub CapacitorWorkingVoltageTable()
        f.TabControl1.SelectedTab = f.TabPage2
        ' The peak is rounded to whole volts; a peak on a shared boundary takes the lower rating.
        For Each geval In {({"1", "1", "2"}), ({"247,5", "350", "400"}), ({"248", "351", "600"}), ({"4300", "6081", "30000"})}
            ' 247,5 × √2 ≈ 350,02 rounds to 350, which lies on the boundary and gets 400. 248 × √2
            ' ≈ 350,72 rounds to 351 and gets 600. 1 V peaks at 1 and gets 2.
            f.txtCVSpannng.Text = geval(0)
            f.bntCBereken.PerformClick()
            Assert.Equal(geval(1), f.txtCWerkspanning.Text)
            Assert.Equal(geval(2), f.txtCBEstWerkU.Text)
        Next
    End Sub

    <Fact>
    Public Sub ResistorForALoadRoundsUpOrDownOnE12AndE24()
        f.TabControl1.SelectedTab = f.weerstand
        For Each geval In {({f.rdbRBoven, f.rdbRE12, "560", "E12", Color.Green, Color.Blue}), ({f.rdbROnder, f.rdbRE12, "470", "E12", Color.Yellow, Color.Violet}),
                           ({f.rdbRBoven, f.rdbRE24, "510", "E24", Color.Green, Color.Brown}), ({f.rdbROnder, f.rdbRE24, "470", "E24", Color.Yellow, Color.Violet})}
            ' Each row picks a rounding direction (Boven or Onder) and a series. The exact 495
            ' rounds to 560 or 470 on E12, and to 510 or 470 on E24.
            geval(0).Checked = True
            geval(1).Checked = True
            f.Button1.PerformClick()
            Assert.Equal("495", f.txtExacteweerstand.Text)
            Assert.Equal(geval(2), f.txtEafgerondeweerstand.Text)
            Assert.Equal(geval(3), f.lblEWeerst.Text)
            Assert.Equal(geval(4), f.lblRing1.BackColor)
            Assert.Equal(geval(5), f.lblRing2.BackColor)
            Assert.Equal(Color.Brown, f.lblRing3.BackColor)
            Assert.Equal(If(geval(3) = "E12", Color.Gold, Color.Red), f.lblRing4.BackColor)
        Next
        Assert.True(f.LedvoorschakelR.Visible)
        Assert.Equal(666, f.Width)
        ' A supply equal to the load voltage counts as too small.
        f.txtRVSpanning.Text = f.txtRBSpanning.Text
        Assert.Equal("Te kleine voedingsspanning", KlikMetMelding(f.Button1))
        f.txtRBStroom.Text = "0"
        Assert.Equal("Te kleine stroom", KlikMetMelding(f.Button1))
        f.txtRBStroom.Text = ""
        Assert.Equal("Vul alle waarden in", KlikMetMelding(f.Button1))
    End Sub

    <Fact>
    Public Sub OkNarrowsTheWindow()
        f.bntBereken.PerformClick()
        ' bntKleiner returns the window to its narrow width after a calculation has widened it.
        f.bntKleiner.PerformClick()
        Assert.Equal(368, f.Width)
    End Sub

    <Fact>
    Public Sub TextBoxesEmptyThemselvesOnLetters()
        For Each vak In {f.txtSpanning, f.txtLedStroom, f.txtLedSpanning, f.txtAantal, f.txtCVSpannng, f.txtCFrequentie,
                         f.txtCGSpanning, f.txtCGStroom, f.txtCRSpanning, f.txtRVSpanning, f.txtRBStroom, f.txtRBSpanning}
            ' The box is cleared during the assignment itself, so the check can follow at once.
            vak.Text = "abc"
            Assert.Equal("", vak.Text)
        Next
    End Sub

    <Fact>
    Public Sub MenusOpenAndCloseTheWindows()
        f.InfoOverDitProgrammaToolStripMenuItem.PerformClick()
        ' Single also asserts that exactly one info window is open.
        Dim info = Application.OpenForms.OfType(Of over)().Single()
        Assert.True(info.Visible)
        info.vbOK.PerformClick()
        Assert.True(info.IsDisposed)

        f.mnuHelpUpdates.PerformClick()
        Dim updates = Application.OpenForms.OfType(Of Updates)().Single()
        Assert.True(updates.Visible)
        updates.bntClose.PerformClick()
        Assert.True(updates.IsDisposed)

        ' The close menu disposes the main form itself.
        f.mnuBestandSluiten.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub TimerWritesTheTimeOfDayInTheTitle()
        Dim eind = Now.AddSeconds(5)
        ' Pumps messages for up to five seconds so the form's timer can tick and write the clock
        ' into the title.
        Do While Not f.Text.Contains(":") AndAlso Now < eind
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        ' The title is the program name and site followed by spaces and the time as h:mm:ss.
        Assert.Matches("^RC-Calc www\.rc-rekenhulp\.example +\d{1,2}:\d\d:\d\d$", f.Text)
    End Sub
End Class
