' Computes and displays three kinds of component values on one form: a series resistor for a
' string of LEDs, a capacitive dropper with its series resistor, and a general dropping resistor.
' Each calculate handler follows the same path. It checks its text boxes for empty input and
' converts the text implicitly to Single. It computes the exact value, scales it to a mantissa,
' and passes that to the E-series helpers. It then rescales the result, fills the result boxes and
' color bands, and widens the form to reveal a result panel. The LED and resistor calculators
' share one result panel and set of labels, and the capacitor uses the other, so each handler
' hides the panel it does not use.
Imports System.Math

Public Class mainForm
    ''' <summary>
    ''' Starts in the collapsed layout at 368 pixels wide, with both result panels hidden until a
    ''' calculation widens the form.
    ''' </summary>
    Private Sub mainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Width = 368
        LedvoorschakelR.Visible = False
        VoorschakelC.Visible = False
        PicSchemaR.Visible = False
        lblGeenschema.Visible = False
        LedvoorschakelR.Visible = False
        ' Places the capacitor panel at x = 366, at the edge of the collapsed width, so it is only
        ' seen once a calculation sets the width to 666.
        VoorschakelC.Location = New Point(366, 27)
        ' With the maximize box disabled, only the width assignments in this class switch between
        ' the collapsed and expanded layouts.
        Me.MaximizeBox = False

    End Sub
#Region "Menu"
    Private Sub SluitenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBestandSluiten.Click
        Me.Close()
    End Sub
    Private Sub OverToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpInfo.Click

    End Sub
    Private Sub ControlerenOpUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpUpdates.Click
        ' Uses the VB default form instance, so repeated clicks show the same window rather than
        ' creating new ones.
        Updates.Show()

    End Sub
    Private Sub InfoOverDitProgrammaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoOverDitProgrammaToolStripMenuItem.Click
        over.Show()
    End Sub
    Private Sub EreeksenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EreeksenToolStripMenuItem.Click
        ' Opens the encyclopedia page on preferred-number series in the default browser, as a
        ' reference for the E12/E24 choice.
        System.Diagnostics.Process.Start("http://nl.wikipedia.org/wiki/E-reeksen")
    End Sub
    Private Sub KleurcodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KleurcodeToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://nl.wikipedia.org/wiki/Elektronische_kleurcode")
    End Sub

#End Region

#Region "Led Voorschakelweerstand"

    ''' <summary>
    ''' Uses a supply voltage, a per-LED forward voltage, a current in milliamps and an LED count to
    ''' size the series resistor. It rounds that resistor to an E12 or E24 value, then reports the
    ''' resulting current, dissipation and color bands.
    ''' </summary>
    Public Sub bntBereken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntBereken.Click

        Dim U As Single = 0
        Dim UF As Single = 0
        Dim I As Single = 0
        Dim aantal As Integer = 0
        Dim uw As Byte = 0
        Dim RX As Single = 0
        Dim IX As Single = 0
        Dim PX As Single = 0
        Dim Rexact As Single = 0
        Dim Rich As Single = 0
        Dim Rm As Single = 0
        Dim machtegen As Byte = 0
        Dim afgrondW As Byte = 0
        Dim P2 As Single = 0
        Dim P3 As Single = 0
        Dim eW As Single = 0
        Dim Pw As Single = 0

        ' Hides any earlier out-of-range message, because the message is only shown again when
        ' this run's multiplier is too large.
        lblWeerstandFout.Visible = False
        ' These implicit string-to-Single conversions follow the current culture, and the designer
        ' defaults such as "2,1" assume a comma decimal separator. An empty box, which the
        ' TextChanged handlers leave after rejecting input, would make the conversion throw.
        If txtSpanning.Text = "" Or txtLedSpanning.Text = "" Or txtLedStroom.Text = "" Or txtAantal.Text = "" Then
            MessageBox.Show("Vul alle waarden in", "Fout", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        U = txtSpanning.Text
        UF = txtLedSpanning.Text
        I = txtLedStroom.Text
        ' Rejects a zero or negative current, which would otherwise make the division below
        ' infinite or negative.
        If I <= 0 Then
            MessageBox.Show("Te kleine stroom", "Fout", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' Assigning to an Integer rounds the count; a count below 1 is rejected below.
        aantal = CSng(txtAantal.Text)

        ' A supply equal to the LED voltages leaves no voltage for the resistor.
        If U <= UF * aantal Then
            MessageBox.Show("Te kleine voedingsspanning", "Fout", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else

            If aantal < 1 Then
                MessageBox.Show("Aantal leds kan niet minder dan 1 zijn", "Fout", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else

                ' Works out the exact resistance and its dissipation from the voltage left after
                ' all LEDs in series. The current is given in mA, so it is divided by 1000.
                ' Example: 12 V, three LEDs of 2.1 V and 20 mA leave 5.7 V, giving RX = 285 ohm
                ' and PX = 0.114 W.
                RX = (U - (UF * aantal)) / (I / 1000)
                PX = ((U - (UF * aantal)) * (I / 1000))

                ' Splits RX into a power of ten and a mantissa in [1, 10), then multiplies by 100
                ' so the helper gets a value from 100 to 999. With 285 ohm, P2 = 2, P3 = 2.85 and
                ' Rexact = 285.
                P2 = Floor(Math.Log10(RX))
                P3 = RX / (10 ^ P2)
                Rexact = P3 * 100

                ' The E12 choice sets the fourth band to gold and E24 sets it to red, so the
                ' tolerance band always follows the selected series.
                If rdbE12.Checked = True Then
                    Rich = eWeerstandE12(Rexact)
                    lblRing4.BackColor = Color.Gold
                    lblEWeerst.Text = "E12"
                Else
                    Rich = eWeerstandE24(Rexact)
                    lblRing4.BackColor = Color.Red
                    lblEWeerst.Text = "E24"
                End If

                ' Undoes the scaling above. Dividing by 10 means a returned two-digit value such
                ' as 27 with P2 = 2 gives 27 × 100 / 10 = 270 ohm.
                Rm = ((Rich * 10 ^ P2) / 10)
                ' Recomputes current and power with the rounded resistor, because the real circuit
                ' uses Rm and not the exact RX. This current is in amps, while the input was in
                ' mA.
                IX = ((U - (UF * aantal)) / Rm)
                eW = ((U - (UF * aantal)) * IX)
                Pw = WaardeVermogenWeerstand(eW)

                'Kleurcode Ring
                machtegen = Floor(Rich / 10)
                ' The first two bands are the tens and units digits of the value returned by the
                ' helper; for 27 that is 2 and 7. Floor returns a Double that is implicitly
                ' narrowed into the Byte.
                uw = Rich - machtegen * 10
                ' The third-band index is P2 + 2, so 285 ohm gives 4. Indices above 10 show a
                ' message instead of a band. A resistance below 0.01 ohm makes this negative, and
                ' that cannot be stored in a Byte.
                afgrondW = P2 + 2

                lblRing1.BackColor = kleurcodeRingEen(machtegen)
                lblRing2.BackColor = kleurcodeRingTwee(uw)
                ' When the multiplier is out of range, the third band keeps its previous color,
                ' and only the message signals that the bands are incomplete.
                If afgrondW > 10 Then
                    lblWeerstandFout.Text = "fout" & vbNewLine & "Een weerstand van " & Rm & " Ohm Bestaat niet!" & vbNewLine & "TIP: Probeer meerdere weerstanden in serie of " & vbNewLine & "parallel te zetten."
                    lblWeerstandFout.Visible = True

                Else
                    lblRing3.BackColor = kleurcodeRingDrie(afgrondW)
                End If

                'Checken op hoeveel leds en laadt weerstandschema
                txtExacteweerstand.Text = Math.Round(RX, 3).ToString
                ' Results in this handler are rounded to three decimals, while the resistor
                ' calculator below shows unrounded values.
                txtVermogen.Text = Math.Round(PX, 3).ToString
                txtEafgerondeweerstand.Text = Math.Round(Rm, 3).ToString
                txtEStroom.Text = Math.Round(IX, 3).ToString
                txtEVermogen.Text = Math.Round(eW, 3).ToString
                txtBestVermogen.Text = Pw.ToString

                PicSchemaR.Visible = True
                lblGeenschema.Visible = False

                ' Picks a wiring diagram for one to five LEDs. Larger counts hide the picture and
                ' show a text note instead.
                Select Case aantal
                    Case 1
                        PicSchemaR.Image = My.Resources._1LED
                    Case 2
                        PicSchemaR.Image = My.Resources._2LED
                    Case 3
                        PicSchemaR.Image = My.Resources._3LED
                    Case 4
                        PicSchemaR.Image = My.Resources._4LED
                    Case 5
                        PicSchemaR.Image = My.Resources._5LED
                    Case Else
                        lblGeenschema.Text = "Geen schema mogelijk bij meer dan 5 leds."
                        PicSchemaR.Visible = False
                        lblGeenschema.Visible = True

                End Select

                ' Shows the resistor result panel in place of the capacitor panel and expands the
                ' form to reveal it.
                VoorschakelC.Visible = False
                LedvoorschakelR.Visible = True
                Me.Width = 666

            End If
        End If
    End Sub
#End Region

#Region "Condensator"

    ''' <summary>
    ''' Sizes a capacitive dropper from the supply voltage, frequency, the load's voltage and
    ''' current, and the series resistor's voltage. The current here is used in amps, unlike the LED
    ''' calculator's mA.
    ''' </summary>
    Private Sub bntCBereken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntCBereken.Click

        Dim U As Single = 0
        Dim F As Single = 0
        Dim UG As Single = 0
        Dim IG As Single = 0
        Dim UR As Single = 0
        Dim PR As Single = 0
        Dim UC As Single = 0
        Dim XC As Single = 0
        Dim Cw As Int16 = 0
        Dim Cwaarde As Double = 0
        Dim RA As Single = 0
        Dim macht As Single = 0
        Dim machtW As Single = 0
        Dim Wb As UInt16 = 0
        Dim waarde As Single = 0
        Dim eWeerst As Single = 0
        Dim eMacht As Single = 0
        Dim Cbest As Single = 0
        Dim macht10 As Single = 0
        ' Lookup table of capacitor mantissas. The Select Case below maps ranges of the scaled
        ' value onto it; several neighboring ranges share one entry.
        Dim Etien(0 To 17) As Integer

        Etien(0) = 1
        Etien(1) = 1
        Etien(2) = 2
        Etien(3) = 2
        Etien(4) = 2
        Etien(5) = 2
        Etien(6) = 3
        Etien(7) = 3
        Etien(8) = 4
        Etien(9) = 4
        Etien(10) = 4
        Etien(11) = 5
        Etien(12) = 5
        Etien(13) = 6
        Etien(14) = 7
        Etien(15) = 7
        Etien(16) = 8
        Etien(17) = 10

        ' Only blank boxes are caught here. A supply below UG + UR, or a zero frequency or
        ' current, passes through, and the results show NaN or infinity.
        If txtCVSpannng.Text = "" Or txtCFrequentie.Text = "" Or txtCGSpanning.Text = "" Or txtCGStroom.Text = "" Or txtCRSpanning.Text = "" Then
            MessageBox.Show("Vul alle waarden in", "Fout", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        U = txtCVSpannng.Text
        F = txtCFrequentie.Text
        UG = txtCGSpanning.Text
        IG = txtCGStroom.Text
        UR = txtCRSpanning.Text

        'Serieweerstand
        RA = (UR / IG)
        ' The series resistor is UR / IG, rounded to E12 with the same 100-to-999 scaling and
        ' divide-by-10 rescale as the LED calculator. Only the fourth band is updated; the other
        ' bands keep earlier colors.
        macht = Floor(Math.Log10(RA))
        machtW = RA / (10 ^ macht)
        eMacht = machtW * 100
        eWeerst = eWeerstandE12(eMacht)
        lblRing4.BackColor = Color.Gold

        RA = ((eWeerst * 10 ^ macht) / 10)
        ' PR is assigned again further down with the same formula, so that later assignment does
        ' not change the value.
        PR = (UR * IG)

        'Condensator
        UC = (Math.Sqrt(U * U - (UG + UR) * (UG + UR)))
        ' UC above holds the capacitor voltage, taken as 90 degrees out of phase with the
        ' resistive drops UG + UR. With the defaults, sqrt(230² - 58²) ≈ 222.6 V. If UG + UR
        ' exceeds U, the root is NaN. XC is the capacitor impedance in ohm: 222.6 / 0.02 ≈ 11,130
        ' ohm.
        XC = (UC / IG)
        ' The capacitance is computed from the reactance and multiplied by 1,000,000, so it is in
        ' microfarads. At an example 50 Hz with XC ≈ 11,130 ohm, Cwaarde ≈ 0.286 µF.
        Cwaarde = (1 / (2 * Math.PI * F * XC)) * 1000000

        'waarden condensator
        macht10 = Floor(Math.Log10(Cwaarde))
        ' Scales the capacitance to a mantissa in [1, 10) for the table lookup: 0.286 gives
        ' macht10 = -1 and waarde ≈ 2.86. Select Case takes the first matching range, so a
        ' boundary value such as 3 goes to the lower range. Here 2.86 falls in 2.5 To 3, giving
        ' entry 6 = 3, and Cbest becomes 3 × 10^-1 = 0.3 µF.
        waarde = Cwaarde / (10 ^ macht10)

        'waardenAlgoritme
        Select Case waarde
            Case 0 To 0.8
                Cbest = Etien(0)
            Case 0.8 To 1
                Cbest = Etien(1)
            Case 1 To 1.5
                Cbest = Etien(2)
            Case 1.5 To 2
                Cbest = Etien(3)
            Case 2 To 2.2
                Cbest = Etien(4)
            Case 2.2 To 2.5
                Cbest = Etien(5)
            Case 2.5 To 3
                Cbest = Etien(6)
            Case 3 To 3.3
                Cbest = Etien(7)
            Case 3.3 To 3.5
                Cbest = Etien(8)
            Case 3.5 To 4
                Cbest = Etien(9)
            Case 4 To 4.5
                Cbest = Etien(10)
            Case 4.5 To 4.7
                Cbest = Etien(11)
            Case 4.7 To 5
                Cbest = Etien(12)
            Case 5 To 6
                Cbest = Etien(13)
            Case 6 To 6.8
                Cbest = Etien(14)
            Case 6.8 To 7
                Cbest = Etien(15)
            Case 7 To 8
                Cbest = Etien(16)
            Case 8 To 10
                Cbest = Etien(17)
        End Select

        Cbest = (Cbest * 10 ^ macht10)

        PR = (UR * IG)


        'Werkspanning
        Cw = Math.Sqrt(2) * U

        ' Cw is the peak supply voltage, √2 × U, rounded into an Int16. For 230 V it is 325, which
        ' matches 225 To 350 and suggests a 400 V rating. Because the first match wins, shared
        ' edges such as 16 go to the lower band. Any value above 6000 gets 30000. A supply above
        ' about 23,170 V exceeds the Int16 range.
        Select Case Cw
            Case 0 To 2
                Wb = 2
            Case 2 To 16
                Wb = 16
            Case 16 To 40
                Wb = 50
            Case 40 To 53
                Wb = 63
            Case 53 To 90
                Wb = 100
            Case 90 To 225
                Wb = 250
            Case 225 To 350
                Wb = 400
            Case 350 To 550
                Wb = 600
            Case 550 To 750
                Wb = 800
            Case 750 To 950
                Wb = 1000
            Case 950 To 1150
                Wb = 1200
            Case 1150 To 1500
                Wb = 1600
            Case 1500 To 2400
                Wb = 2500
            Case 2400 To 3900
                Wb = 4000
            Case 3900 To 6000
                Wb = 6000
            Case Else
                Wb = 30000

        End Select

        ' Shows the raw computed values without rounding, then swaps in the capacitor panel and
        ' expands the form.
        txtCSerieR.Text = RA.ToString
        txtCVermogenR.Text = PR.ToString
        txtCSpanning.Text = UC.ToString
        txtCImpedantie.Text = XC.ToString
        txtCWaarde.Text = Cwaarde.ToString
        txtCWerkspanning.Text = Cw.ToString
        txtCBEstWerkU.Text = Wb.ToString

        txtBestCap.Text = Cbest.ToString

        Me.Width = 666
        LedvoorschakelR.Visible = False
        VoorschakelC.Visible = True

    End Sub
#End Region

#Region "Weerstand bereken"
    ''' <summary>
    ''' A general dropping-resistor calculator. It uses the supply and load voltage and a current in
    ''' mA, with a chosen series and rounding direction. It writes into the same result boxes and
    ''' color bands as the LED calculator.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim U As Single = 0
        Dim I As Single = 0
        Dim Up As Single = 0
        Dim RX As Single = 0
        Dim PX As Single = 0
        Dim Et As String = "E12"
        Dim P2 As Single = 0
        Dim Rich As Single = 0
        Dim IX As Single = 0
        Dim Rm As Single = 0
        Dim Pw As Single = 0
        Dim RxX As Single = 0
        Dim eW As Single = 0

        Dim ma As Byte = 0
        Dim uw As Byte = 0
        Dim AF As Byte = 0

        lblWeerstandFout.Visible = False
        If txtRVSpanning.Text = "" Or txtRBSpanning.Text = "" Or txtRBStroom.Text = "" Then
            MessageBox.Show("Vul alle waarden in", "Fout", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        U = txtRVSpanning.Text
        Up = txtRBSpanning.Text
        I = txtRBStroom.Text
        If I <= 0 Then
            MessageBox.Show("Te kleine stroom", "Fout", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' Unlike the LED handler, this exits early, so an equal or lower supply never reaches the
        ' logarithm of a zero or negative resistance.
        If U <= Up Then
            MessageBox.Show("Te kleine voedingsspanning", "Fout", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        RX = (U - Up) / (I / 1000)
        PX = ((U - Up) * (I / 1000))

        ' Et starts as "E12", so the label still shows a series if neither radio button is
        ' checked. The band logic below treats anything other than a checked E12 button as E24.
        If rdbRE12.Checked = True Then
            Et = "E12"
        ElseIf rdbRE24.Checked = True Then
            Et = "E24"
        End If
        lblEWeerst.Text = Et

        P2 = Floor(Math.Log10(RX))
        RxX = (RX / (10 ^ P2)) * 100

        ' The checked option uses eWeerstandE12/E24, as the LED calculator does. Otherwise the
        ' eWeerstandOE12/OE24 helpers are used. Both receive the same 100-to-999 scaled value.
        If rdbRBoven.Checked = True Then
            If rdbRE12.Checked = True Then
                Rich = eWeerstandE12(RxX)
                lblRing4.BackColor = Color.Gold
            Else
                Rich = eWeerstandE24(RxX)
                lblRing4.BackColor = Color.Red
            End If
        Else
            If rdbRE12.Checked = True Then
                Rich = eWeerstandOE12(RxX)
                lblRing4.BackColor = Color.Gold
            Else
                Rich = eWeerstandOE24(RxX)
                lblRing4.BackColor = Color.Red
            End If
        End If

        ' The same rescale, current, power and band derivation as in the LED calculator, so the
        ' worked example there (285 ohm scaled to 285, with 27 returned becoming 270 ohm) applies
        ' here too.
        Rm = ((Rich * 10 ^ P2) / 10)
        IX = ((U - Up) / Rm)
        eW = ((U - Up) * (IX))
        Pw = WaardeVermogenWeerstand(eW)

        ma = Floor(Rich / 10)
        uw = Rich - ma * 10
        AF = P2 + 2

        lblRing1.BackColor = kleurcodeRingEen(ma)
        lblRing2.BackColor = kleurcodeRingTwee(uw)
        ' As in the LED calculator, a band index above 10 leaves the third band unchanged and
        ' shows the message instead.
        If AF > 10 Then
            lblWeerstandFout.Text = "fout" & vbNewLine & "Een weerstand van " & Rm & " Ohm Bestaat niet!" & vbNewLine & "TIP: Probeer meerdere weerstanden in serie of " & vbNewLine & "parallel te zetten."
            lblWeerstandFout.Visible = True
        Else
            lblRing3.BackColor = kleurcodeRingDrie(AF)
        End If


        ' Values go out unrounded, so long fractional parts can appear, unlike the three-decimal
        ' LED output.
        txtExacteweerstand.Text = RX.ToString
        txtVermogen.Text = PX.ToString
        txtEafgerondeweerstand.Text = Rm.ToString
        txtEStroom.Text = IX.ToString
        txtEVermogen.Text = eW.ToString
        txtBestVermogen.Text = Pw.ToString

        VoorschakelC.Visible = False
        LedvoorschakelR.Visible = True
        PicSchemaR.Image = My.Resources.Rdrop 'RV en RB kunnen een grote range hebben daarom verschijnt hier alleen het algemene schema Rdrop.
        PicSchemaR.Visible = True
        lblGeenschema.Visible = False
        Me.Width = 666
    End Sub
#End Region

#Region "Buttons"
    Private Sub bntKleiner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntKleiner.Click
        ' Collapses the form back to the start width, which hides both result panels without
        ' changing their Visible state.
        Me.Width = 368
    End Sub
#End Region

#Region "Click events"
    ''' <summary>
    ''' Selecting all text on click lets a new value replace the old one as it is typed. The
    ''' handlers below repeat this for every input box.
    ''' </summary>
    Private Sub txtAantal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAantal.Click
        txtAantal.SelectAll()
    End Sub
    Private Sub txtLedSpanning_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLedSpanning.Click
        txtLedSpanning.SelectAll()
    End Sub
    Private Sub txtLedStroom_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLedStroom.Click
        txtLedStroom.SelectAll()
    End Sub
    Private Sub txtSpanning_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSpanning.Click
        txtSpanning.SelectAll()
    End Sub
    Private Sub txtCVSpannng_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCVSpannng.Click
        txtCVSpannng.SelectAll()
    End Sub
    Private Sub txtCFrequentie_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCFrequentie.Click
        txtCFrequentie.SelectAll()
    End Sub
    Private Sub txtCGSpanning_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCGSpanning.Click
        txtCGSpanning.SelectAll()
    End Sub
    Private Sub txtCGStroom_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCGStroom.Click
        txtCGStroom.SelectAll()
    End Sub
    Private Sub txtCRSpanning_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCRSpanning.Click
        txtCRSpanning.SelectAll()
    End Sub
    Private Sub txtRVSpanning_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRVSpanning.Click
        txtRVSpanning.SelectAll()
    End Sub
    Private Sub txtRBStroom_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRBStroom.Click
        txtRBStroom.SelectAll()
    End Sub
    Private Sub txtRBSpanning_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRBSpanning.Click
        txtRBSpanning.SelectAll()
    End Sub
#End Region

#Region "Text changed events"
    ''' <summary>
    ''' Clears the box whenever its text is not numeric. A partial entry such as a lone minus sign
    ''' is wiped, and the calculate handlers then see an empty box. The same rule applies to each
    ''' input box below.
    ''' </summary>
    Private Sub txtAantal_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAantal.TextChanged
        If Not IsNumeric(txtAantal.Text) Then
            txtAantal.Clear()
        End If
    End Sub
    Private Sub txtLedSpanning_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLedSpanning.TextChanged
        If Not IsNumeric(txtLedSpanning.Text) Then
            txtLedSpanning.Clear()
        End If
    End Sub
    Private Sub txtLedStroom_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLedStroom.TextChanged
        If Not IsNumeric(txtLedStroom.Text) Then
            txtLedStroom.Clear()
        End If
    End Sub
    Private Sub txtSpanning_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSpanning.TextChanged
        If Not IsNumeric(txtSpanning.Text) Then
            txtSpanning.Clear()
        End If
    End Sub
    Private Sub txtCVSpannng_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCVSpannng.TextChanged
        If Not IsNumeric(txtCVSpannng.Text) Then
            txtCVSpannng.Clear()
        End If
    End Sub
    Private Sub txtCFrequentie_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCFrequentie.TextChanged
        If Not IsNumeric(txtCFrequentie.Text) Then
            txtCFrequentie.Clear()
        End If
    End Sub
    Private Sub txtCGSpanning_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCGSpanning.TextChanged
        If Not IsNumeric(txtCGSpanning.Text) Then
            txtCGSpanning.Clear()
        End If
    End Sub
    Private Sub txtCGStroom_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCGStroom.TextChanged
        If Not IsNumeric(txtCGStroom.Text) Then
            txtCGStroom.Clear()
        End If
    End Sub
    Private Sub txtCRSpanning_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCRSpanning.TextChanged
        If Not IsNumeric(txtCRSpanning.Text) Then
            txtCRSpanning.Clear()
        End If
    End Sub
    Private Sub txtRVSpanning_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRVSpanning.TextChanged
        If Not IsNumeric(txtRVSpanning.Text) Then
            txtRVSpanning.Clear()
        End If
    End Sub
    Private Sub txtRBStroom_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRBStroom.TextChanged
        If Not IsNumeric(txtRBStroom.Text) Then
            txtRBStroom.Clear()
        End If
    End Sub
    Private Sub txtRBSpanning_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRBSpanning.TextChanged
        If Not IsNumeric(txtRBSpanning.Text) Then
            txtRBSpanning.Clear()
        End If
    End Sub
#End Region

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Rewrites the title with the current time of day each time the timer fires. The timer's
        ' interval and start are configured outside this code.
        Me.Text = "RC-Calc www.rc-rekenhulp.example             " & TimeOfDay
    End Sub
End Class
